Option Strict Off
Option Explicit On

Namespace dsDaoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class 実績_そごう西武TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        ''' <summary>
        ''' Created on first read of the Adapter property; holds the column mapping and, at fill
        ''' time, whichever select command the most recent Fill assigned.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        ''' <summary>
        ''' Created from the BMSConnectionString setting on first read of Connection, unless a
        ''' caller assigns a connection through that property first.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection

        ''' <summary>
        ''' Only stored here; the Transaction setter copies it onto each command that exists at the
        ''' moment of assignment.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        ''' <summary>
        ''' Holds one design-time select command at index 0, built on first access.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        ''' <summary>
        ''' Read only by the Fill overload that takes just a table; the constructor sets it to True,
        ''' so that overload empties the table before loading.
        ''' </summary>
        Private _clearBeforeFill As Boolean

		''' <summary>
		''' リポートソース
		''' </summary>
		''' <remarks></remarks>
		Private mdtRptSource As New dsDao.実績_そごう西武DataTable()
		''' <summary>
		''' Rows per printed page of one slip; MakeDummyRow pads each slip's row count up to a
		''' multiple of this value.
		''' </summary>
		Private Const mciPageMaxCount As Integer = 20 '１ページの最大行数

		''' <summary>
		'''     明細行　出力項目開始位置(論理位置)
		''' </summary>
		''' <remarks></remarks>
		Public Const H_品番_StartPos As Integer = 1
		''' <summary>
		''' Start positions are 1-based character positions passed straight into the Access MID
		''' function, so H_品番 takes characters 1–4, H_ブランド 5–6 and H_アイテム1 7–8 of 品別番号; a 品別番号 of
		''' "12345678" gives "1234", "56" and "78".
		''' </summary>
		Public Const H_ブランド_StartPos As Integer = 5
		Public Const H_アイテム1_StartPos As Integer = 7
		Public Const M_品名_StartPos As Integer = 1
		''' <summary>
		''' M_品名 and M_規格 both slice 商品名称: characters 1–18 become M_品名, and characters 19–25 become
		''' M_規格 (start 19, length 7).
		''' </summary>
		Public Const M_規格_StartPos As Integer = 19
		Public Const M_アイテム2コード_StartPos As Integer = 1
		''' <summary>
		''' M_アイテム2名 uses the same slice of 商品名称 as M_規格, characters 19–25, while M_アイテム2コード takes
		''' the first two characters of 百貨店商品補助コード.
		''' </summary>
		Public Const M_アイテム2名_StartPos As Integer = 19

		''' <summary>
		'''     明細行　出力項目文字数
		''' </summary>
		''' <remarks></remarks>
		Public Const H_品番_Length As Integer = 4
		''' <summary>
		''' Each length pairs with the start position of the same name; changing one without the
		''' other shifts where each field is cut from 品別番号 or 商品名称.
		''' </summary>
		Public Const H_ブランド_Length As Integer = 2
		Public Const H_アイテム1_Length As Integer = 2
		Public Const M_品名_Length As Integer = 18
		Public Const M_規格_Length As Integer = 7
		Public Const M_アイテム2コード_Length As Integer = 2
		Public Const M_アイテム2名_Length As Integer = 7

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' Makes the generated Fill clear the target table before each load; the Fill overload
            ' that takes the model never reads this flag and only appends.
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' Lazy creation ensures the column mappings exist before any Fill, and before the
                ' Connection and Transaction setters inspect the adapter's commands.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' The first read builds the connection from settings but does not open it;
                ' DataAdapter.Fill opens a closed connection itself and closes it again
                ' afterwards.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
                ' Assigning a connection pushes it to the adapter's insert, delete and update
                ' commands and to the stored command, so all of them run on one connection;
                ' reading Adapter here creates the adapter if it does not exist yet.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the design-time command if absent, and it is
                ' then rebound to the new connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
                ' Copies the transaction onto the stored select command and onto any insert,
                ' delete or update command; commands created after this assignment are not
                ' touched.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' Built once on first access and reused afterwards, so the design-time SQL is
                ' assembled only the first time.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitAdapter()
            ' Maps the provider's default result name "Table" to the typed table, so Fill places
            ' rows into it by column name.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "実績_そごう西武"
            ' Every mapping is name-to-same-name, so a query column must be aliased exactly like
            ' the typed column to land in it.
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業ＧＬＮ", "仕入企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("送受信ステータス", "送受信ステータス")
            tableMapping.ColumnMappings.Add("ダラー単品区分", "ダラー単品区分")
            tableMapping.ColumnMappings.Add("販売場所コード", "販売場所コード")
            tableMapping.ColumnMappings.Add("発注形態", "発注形態")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("商品カテゴリー", "商品カテゴリー")
            tableMapping.ColumnMappings.Add("H_帳票名", "H_帳票名")
            tableMapping.ColumnMappings.Add("H_仕入企業コード", "H_仕入企業コード")
            tableMapping.ColumnMappings.Add("H_仕入企業名", "H_仕入企業名")
            tableMapping.ColumnMappings.Add("H_発注伝票番号", "H_発注伝票番号")
            tableMapping.ColumnMappings.Add("H_仕入伝票番号", "H_仕入伝票番号")
            tableMapping.ColumnMappings.Add("H_SCM番号", "H_SCM番号")
            tableMapping.ColumnMappings.Add("H_御担当", "H_御担当")
            tableMapping.ColumnMappings.Add("H_承認1", "H_承認1")
            tableMapping.ColumnMappings.Add("H_承認2", "H_承認2")
            tableMapping.ColumnMappings.Add("H_承認3", "H_承認3")
            tableMapping.ColumnMappings.Add("H_店舗", "H_店舗")
            tableMapping.ColumnMappings.Add("H_店舗名", "H_店舗名")
            tableMapping.ColumnMappings.Add("H_売場コード", "H_売場コード")
            tableMapping.ColumnMappings.Add("H_品番", "H_品番")
            tableMapping.ColumnMappings.Add("H_ブランド", "H_ブランド")
            tableMapping.ColumnMappings.Add("H_アイテム1", "H_アイテム1")
            tableMapping.ColumnMappings.Add("H_仕入コード", "H_仕入コード")
            tableMapping.ColumnMappings.Add("H_税区分1", "H_税区分1")
            tableMapping.ColumnMappings.Add("H_税区分2", "H_税区分2")
            tableMapping.ColumnMappings.Add("H_税区分3", "H_税区分3")
            tableMapping.ColumnMappings.Add("H_税区分4", "H_税区分4")
            tableMapping.ColumnMappings.Add("H_発注日", "H_発注日")
            tableMapping.ColumnMappings.Add("H_納品日", "H_納品日")
            tableMapping.ColumnMappings.Add("H_計上日", "H_計上日")
            tableMapping.ColumnMappings.Add("H_売場名", "H_売場名")
            tableMapping.ColumnMappings.Add("H_担当者コード", "H_担当者コード")
            tableMapping.ColumnMappings.Add("H_担当者名", "H_担当者名")
            tableMapping.ColumnMappings.Add("M_行", "M_行")
            tableMapping.ColumnMappings.Add("M_JAN", "M_JAN")
            tableMapping.ColumnMappings.Add("M_品名", "M_品名")
            tableMapping.ColumnMappings.Add("M_入数", "M_入数")
            tableMapping.ColumnMappings.Add("M_ケース", "M_ケース")
            tableMapping.ColumnMappings.Add("M_メーカー略称", "M_メーカー略称")
            tableMapping.ColumnMappings.Add("M_規格", "M_規格")
            tableMapping.ColumnMappings.Add("M_メーカーサイズコード", "M_メーカーサイズコード")
            tableMapping.ColumnMappings.Add("M_メーカーサイズ名", "M_メーカーサイズ名")
            tableMapping.ColumnMappings.Add("M_型番", "M_型番")
            tableMapping.ColumnMappings.Add("M_アイテム2コード", "M_アイテム2コード")
            tableMapping.ColumnMappings.Add("M_アイテム2名", "M_アイテム2名")
            tableMapping.ColumnMappings.Add("M_メーカーカラーコード", "M_メーカーカラーコード")
            tableMapping.ColumnMappings.Add("M_メーカーカラー名", "M_メーカーカラー名")
            tableMapping.ColumnMappings.Add("M_数量", "M_数量")
            tableMapping.ColumnMappings.Add("M_原単価", "M_原単価")
            tableMapping.ColumnMappings.Add("M_売単価", "M_売単価")
            tableMapping.ColumnMappings.Add("M_原価", "M_原価")
            tableMapping.ColumnMappings.Add("M_売価", "M_売価")
            tableMapping.ColumnMappings.Add("F_合計数量", "F_合計数量")
            tableMapping.ColumnMappings.Add("F_合計原価", "F_合計原価")
            tableMapping.ColumnMappings.Add("F_合計売価", "F_合計売価")
            tableMapping.ColumnMappings.Add("F_摘要", "F_摘要")
            tableMapping.ColumnMappings.Add("F_バーコード", "F_バーコード")
            tableMapping.ColumnMappings.Add("F_発注担当者コード", "F_発注担当者コード")
            tableMapping.ColumnMappings.Add("F_発注担当者名", "F_発注担当者名")
            tableMapping.ColumnMappings.Add("F_発注承認者コード", "F_発注承認者コード")
            tableMapping.ColumnMappings.Add("H_納入場所", "H_納入場所")
            tableMapping.ColumnMappings.Add("M_数量編集", "M_数量編集")
            tableMapping.ColumnMappings.Add("F_合計数量編集", "F_合計数量編集")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection string comes from application settings, and the connection is created
            ' closed.
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitCommandCollection()
            ' An array with upper bound 0, so index 0 is the only command.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Design-time query with no WHERE clause, so the generated Fill loads every header
            ' joined to its details and masters. Several report columns are constant placeholders
            ' (' ', '' or NULL) that the model-driven Fill computes instead. The left outer joins
            ' keep a header that has no detail rows, with its detail columns null.
            Me._commandCollection(0).CommandText = "SELECT          JH.百貨店企業ＧＬＮ, JH.仕入企業ＧＬＮ, JH.販売場所コード, JH.発注形態, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.税区分, JH.ダラー単品区分, JH.送受信ステータス, SK.商品カテゴリー, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ' ' AS H_帳票名, JH.仕入企業コード AS H_仕入企業コード, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      SK.仕入企業事業所名称 AS H_仕入企業名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注伝票番号 AS H_発注伝票番号, JM.仕入伝票番号 AS H_仕入伝票番号, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.梱包番号 AS H_SCM番号, SK.担当者名 AS H_御担当, NULL " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AS H_承認1, NULL AS H_承認2, JH.発注承認者コード AS H_承認3, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      TM.百貨店店舗コード AS H_店舗, JH.納入先名称 AS H_店舗名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.販売場所コード AS H_売場コード, MID(JH.品別番号, 1, 4) AS H_品番, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      MID(JH.品別番号, 5, 2) AS H_ブランド, MID(JH.品別番号, 7, 2) " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AS H_アイテム1, JM.取引条件コード AS H_仕入コード, ' ' AS H_税区分1, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ' ' AS H_税区分2, ' ' AS H_税区分3, ' ' AS H_税区分4, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注日 AS H_発注日, JH.納入指定日 AS H_納品日, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.納品検品日 AS H_計上日, JH.売場名 AS H_売場名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注担当者コード AS H_担当者コード, JH.発注担当者名 AS H_担当者名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.店出場所名 AS H_納入場所, JM.発注伝票行番号 AS M_行, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.[商品コード_ＧＴＩＮ] AS M_JAN, JM.商品名称 AS M_品名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.発注単位数 AS M_入数, JM.発注単位入数 AS M_ケース, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.取引先型番 AS M_メーカー略称, NULL AS M_メーカー記号, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.商品名称 AS M_規格, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.メーカーサイズコード AS M_メーカーサイズコード, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.サイズ名称 AS M_メーカーサイズ名, JM.取引先型番 AS M_型番, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.百貨店商品補助コード AS M_アイテム2コード, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.商品名称 AS M_アイテム2名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.メーカーカラーコード AS M_メーカーカラーコード, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.カラー名称 AS M_メーカーカラー名, JM.出荷数量 AS M_数量, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      '' AS M_数量編集, JM.原単価税込 AS M_原単価, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.小売指示売単価税込 AS M_売単価, [M_数量] * [M_原単価] AS M_原価, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      [M_数量] * [M_売単価] AS M_売価, JH.出荷伝票発注数量合計 AS F_合計数量," & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       '' AS F_合計数量編集, JH.出荷伝票原価金額合計 AS F_合計原価, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.出荷伝票売価金額合計 AS F_合計売価, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注担当者コード AS F_発注担当者コード, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注担当者名 AS F_発注担当者名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注承認者コード AS F_発注承認者コード, JH.発注メモ AS F_摘要, NULL " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AS F_バーコード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM    " & _
                "        (((実績ヘダー JH LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      実績明細 JM ON JH.百貨店企業ＧＬＮ = JM.百貨店企業ＧＬＮ AND " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.仕入企業ＧＬＮ = JM.仕入企業ＧＬＮ AND JH.伝票番号 = JM.伝票番号) " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      百貨店情報マスタ TM ON JH.百貨店企業ＧＬＮ = TM.百貨店企業ＧＬＮ AND " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.納入先ＧＬＮ = TM.百貨店店舗ＧＬＮ) LEFT OUTER J" & _
                "OIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          仕入企業ＧＬＮ, 仕入企業事業所名称, 担当者名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    商品カテゴリー" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM     " & _
                "        企業情報マスタ) SK ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      SK.仕入企業ＧＬＮ = JH.仕入企業ＧＬＮ)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.実績_そごう西武DataTable) As Integer
            ' Reassigns the stored command on every call, because the model-driven Fill leaves its
            ' own command on the adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows added or refreshed, as reported by DataAdapter.Fill.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

		''' <summary>
		''' Loads the slips chosen in poModel.SearchPrm, pads each slip to full pages with blank
		''' rows, and then fills the barcode image and formatted quantity columns on every row. Rows
		''' are appended to pdtTbl without clearing it, and the same table is returned.
		''' </summary>
		Public Overloads Function Fill(ByVal pdtTbl As dsDao.実績_そごう西武DataTable, ByVal poModel As clsMainModel) As dsDao.実績_そごう西武DataTable

			Dim wDenpyoNoList As String = String.Empty

			wDenpyoNoList = String.Empty
			' Builds one positional placeholder per slip number, so three numbers give "?,?,?" for
			' the IN list; this count must match the parameters added further down.
			For Each wstr As String In poModel.SearchPrm.伝票番号
				If wDenpyoNoList = String.Empty Then
					wDenpyoNoList = "?"
				Else
					wDenpyoNoList = wDenpyoNoList & ",?"
				End If
			Next

			Dim wSql As New System.Text.StringBuilder()
			wSql.Append("SELECT")
			wSql.Append("         JH.百貨店企業ＧＬＮ")
			wSql.Append("       , JH.仕入企業ＧＬＮ")
			wSql.Append("       , JH.販売場所コード")
			wSql.Append("       , JH.発注形態")
			wSql.Append("       , JH.税区分")
			wSql.Append("       , JH.ダラー単品区分")
			wSql.Append("       , JH.送受信ステータス")
			wSql.Append("       , SK.商品カテゴリー")

			' Access SWITCH returns the value paired with the first true condition. Status 3 or 4
			' picks the order-slip title by ダラー単品区分 ('J' or 'D'), status 5 gives '仕入伝票', and
			' anything else falls through to a full-width space.
			wSql.Append("       , SWITCH(JH.送受信ステータス = 3 OR JH.送受信ステータス = 4, SWITCH(JH.ダラー単品区分 = 'J', '商品発注伝票（ＪＡＮ）', JH.ダラー単品区分 = 'D'  , '商品発注伝票（ダラー）' , TRUE ,'　' ),JH.送受信ステータス = 5 ,'仕入伝票', TRUE ,'　' ) AS H_帳票名")

			wSql.Append("       , JH.仕入企業コード AS H_仕入企業コード")
			wSql.Append("       , SK.仕入企業事業所名称 AS H_仕入企業名")
			wSql.Append("       , JH.発注伝票番号 AS H_発注伝票番号")
			wSql.Append("       , JM.仕入伝票番号 AS H_仕入伝票番号")
			wSql.Append("       , JM.梱包番号 AS H_SCM番号")
			wSql.Append("       , SK.担当者名 AS H_御担当")
			wSql.Append("       , NULL AS H_承認1")
			wSql.Append("       , NULL AS H_承認2")
			wSql.Append("       , JH.発注承認者コード AS H_承認3")
			wSql.Append("       , TM.百貨店店舗コード AS H_店舗")
			wSql.Append("       , JH.納入先名称 AS H_店舗名 ")
			wSql.Append("       , JH.販売場所コード AS H_売場コード")
			' Splits 品別番号 into three parts using the position and length constants, which are
			' formatted into the SQL text rather than passed as parameters.
			wSql.AppendFormat(" , MID(JH.品別番号,{0},{1}) AS H_品番", H_品番_StartPos, H_品番_Length)
			wSql.AppendFormat(" , MID(JH.品別番号,{0},{1}) AS H_ブランド", H_ブランド_StartPos, H_ブランド_Length)
			wSql.AppendFormat(" , MID(JH.品別番号,{0},{1}) AS H_アイテム1", H_アイテム1_StartPos, H_アイテム1_Length)
			wSql.Append("       , JM.取引条件コード AS H_仕入コード")

			' Produces four flag columns, each holding '○' only when 税区分 equals its digit and a
			' space otherwise; a 税区分 of '3' marks H_税区分3 alone.
			wSql.AppendFormat(" , SWITCH(JH.税区分 = '{0}','○',TRUE, ' ') AS H_税区分{0}", "1")
			wSql.AppendFormat(" , SWITCH(JH.税区分 = '{0}','○',TRUE, ' ') AS H_税区分{0}", "2")
			wSql.AppendFormat(" , SWITCH(JH.税区分 = '{0}','○',TRUE, ' ') AS H_税区分{0}", "3")
			wSql.AppendFormat(" , SWITCH(JH.税区分 = '{0}','○',TRUE, ' ') AS H_税区分{0}", "4")

			wSql.Append("       , JH.発注日 AS H_発注日 ")
			wSql.Append("       , JH.納入指定日 AS H_納品日")
			wSql.Append("       , JH.納品検品日 AS H_計上日")
			wSql.Append("       , JH.売場名 AS H_売場名")
			wSql.Append("       , JH.発注担当者コード AS H_担当者コード")
			wSql.Append("       , JH.発注担当者名 AS H_担当者名")
			wSql.Append("       , JH.店出場所名 AS H_納入場所")
			' A header with no matching detail row has a null line number. It is replaced with the
			' count of non-null 発注伝票行番号 values in the whole 実績明細 table plus one, so MakeDummyRow
			' can still sort on and read M_行.
			wSql.Append("       , SWITCH(ISNULL(JM.発注伝票行番号), DCOUNT(""発注伝票行番号"",""実績明細"") + 1, TRUE, JM.発注伝票行番号) AS M_行")
			' A 14-character GTIN is cut to its rightmost 13 characters; other lengths pass
			' through unchanged.
			wSql.Append("       , IIf(Len(JM.商品コード_ＧＴＩＮ)=14,Right(JM.商品コード_ＧＴＩＮ,13),JM.商品コード_ＧＴＩＮ) AS M_JAN")
			wSql.AppendFormat(" , MID(JM.商品名称,{0},{1}) AS M_品名", M_品名_StartPos, M_品名_Length)
			wSql.Append("       , JM.発注単位数 AS M_入数")
			wSql.Append("       , JM.発注単位入数 AS M_ケース")
			wSql.Append("       , JM.取引先型番 AS M_メーカー略称")
			wSql.Append("       , JM.取引先型番補助 AS M_メーカー記号")
			wSql.AppendFormat(" , MID(JM.商品名称,{0},{1}) AS M_規格", M_規格_StartPos, M_規格_Length)
			wSql.Append("       , JM.メーカーサイズコード AS M_メーカーサイズコード")
			wSql.Append("       , JM.サイズ名称 AS M_メーカーサイズ名 ")
			wSql.Append("       , JM.取引先型番 AS M_型番")
			wSql.AppendFormat(" , MID(JM.百貨店商品補助コード,{0},{1}) AS M_アイテム2コード ", M_アイテム2コード_StartPos, M_アイテム2コード_Length)
			wSql.AppendFormat(" , MID(JM.商品名称,{0},{1}) AS M_アイテム2名", M_アイテム2名_StartPos, M_アイテム2名_Length)
			wSql.Append("       , JM.メーカーカラーコード AS M_メーカーカラーコード ")
			wSql.Append("       , JM.カラー名称 AS M_メーカーカラー名 ")

			' The quantity source depends on status: 3 or 4 use the ordered quantity, 5 uses the
			' confirmed received quantity, and any other status yields 0. F_合計数量, F_合計原価 and
			' F_合計売価 below follow the same three-way choice at header level.
			wSql.Append("       , SWITCH(JH.送受信ステータス = 3 OR JH.送受信ステータス = 4, JM.発注数量, JH.送受信ステータス = 5, JM.納品受入確定数量, TRUE, 0) AS M_数量")
			' A 税区分 of '2' selects tax-included unit prices; every other value, including null,
			' selects tax-excluded ones.
			wSql.AppendFormat(" , SWITCH(JH.税区分 = '{0}',JM.原単価税込, TRUE, JM.原単価税抜) AS M_原単価", "2")
			wSql.AppendFormat(" , SWITCH(JH.税区分 = '{0}',JM.小売指示売単価税込, TRUE, JM.小売指示売単価税抜) AS M_売単価", "2")
			' Reuses the M_数量 and M_原単価 aliases from this same select list. Int drops the fraction
			' of the cost only, so a quantity of 3 at 105.5 gives 316, while M_売価 keeps its full
			' product.
			wSql.Append("       , Int(M_数量 * M_原単価) AS M_原価")
			wSql.Append("       , M_数量 * M_売単価 AS M_売価")
			wSql.Append("       , SWITCH(JH.送受信ステータス = 3 OR JH.送受信ステータス = 4, JH.発注伝票発注数量合計, JH.送受信ステータス = 5, JH.納品受入確定数量, TRUE, 0) AS F_合計数量")
			wSql.Append("       , SWITCH(JH.送受信ステータス = 3 OR JH.送受信ステータス = 4, JH.発注伝票原価金額合計, JH.送受信ステータス = 5, JH.検品受領伝票原価金額合計, TRUE, 0) AS F_合計原価")
			wSql.Append("       , SWITCH(JH.送受信ステータス = 3 OR JH.送受信ステータス = 4, JH.発注伝票売価金額合計, JH.送受信ステータス = 5, JH.検品受領伝票売価金額合計, TRUE, 0) AS F_合計売価")
			wSql.Append("       , JH.発注担当者コード AS F_発注担当者コード")
			wSql.Append("       , JH.発注担当者名 AS F_発注担当者名")
			wSql.Append("       , JH.発注承認者コード AS F_発注承認者コード")
			wSql.Append("       , JH.発注メモ AS F_摘要")

			wSql.Append("  FROM")
			wSql.Append("      (")
			wSql.Append("        (")
			wSql.Append("          (")
			' Access SQL needs the parenthesised nesting when a query has more than one join. Each
			' LEFT OUTER JOIN keeps the header row even when the details, store master or supplier
			' master have no match.
			wSql.Append("             実績ヘダー JH")
			wSql.Append("             LEFT OUTER JOIN 実績明細 JM")
			wSql.Append("               ON JH.百貨店企業ＧＬＮ = JM.百貨店企業ＧＬＮ")
			wSql.Append("              AND JH.仕入企業ＧＬＮ = JM.仕入企業ＧＬＮ")
			wSql.Append("              AND JH.伝票番号 = JM.伝票番号")
			wSql.Append("          )")
			wSql.Append("          LEFT OUTER JOIN 百貨店情報マスタ TM")
			wSql.Append("            ON JH.百貨店企業ＧＬＮ = TM.百貨店企業ＧＬＮ")
			wSql.Append("           AND JH.納入先ＧＬＮ = TM.百貨店店舗ＧＬＮ")
			wSql.Append("        )")
			wSql.Append("        LEFT OUTER JOIN (SELECT 仕入企業ＧＬＮ, 仕入企業事業所名称, 担当者名, 商品カテゴリー FROM 企業情報マスタ) SK")
			wSql.Append("          ON SK.仕入企業ＧＬＮ = JH.仕入企業ＧＬＮ")
			wSql.Append("      )")
			wSql.Append(" WHERE")
			' OLE DB placeholders are positional, so these two come first and the IN list follows,
			' matching the order in which parameters are added below.
			wSql.Append("     JH.百貨店企業ＧＬＮ = ?")
			wSql.Append(" AND JH.仕入企業ＧＬＮ   = ?")
			wSql.AppendFormat(" AND JH.伝票番号 in  ({0}) ", wDenpyoNoList)
			' Sorting by slip and slip line fixes the fetch order, though MakeDummyRow re-sorts
			' each slip by M_行 on its own.
			wSql.Append(" ORDER BY  ")
			wSql.Append("    JH.伝票番号")
			wSql.Append("   ,JM.伝票行番号")

			' Uses the Connection property, so a connection assigned by the caller is the one
			' queried.
			Dim wCmd As New System.Data.OleDb.OleDbCommand(wSql.ToString, Me.Connection)
			' OLE DB binds by order and ignores these names. Concatenating String.Empty turns a
			' Nothing value into an empty string rather than a null parameter.
			wCmd.Parameters.AddWithValue("@百貨店企業ＧＬＮ", poModel.SearchPrm.百貨店企業ＧＬＮ & String.Empty)
			wCmd.Parameters.AddWithValue("@仕入企業ＧＬＮ", poModel.SearchPrm.仕入企業ＧＬＮ & String.Empty)
			' Walks the same array in the same order as the placeholder loop, so the nth ? in the
			' IN list receives the nth slip number.
			For Each wstr As String In poModel.SearchPrm.伝票番号
				wCmd.Parameters.AddWithValue("@伝票番号", wstr & String.Empty)
			Next
            ' Leaves this command on the adapter; the generated Fill puts its own command back
            ' before running.
            Me.Adapter.SelectCommand = wCmd
            ' There is no ClearBeforeFill check here, so rows already in pdtTbl stay and the
            ' results are appended.
            Me.Adapter.Fill(pdtTbl)

			''------------------------------------------------------------------------
			'' ###再開発### 
			'' ダミー行挿入 追加
			''------------------------------------------------------------------------
			pdtTbl = MakeDummyRow(pdtTbl, poModel.SearchPrm.伝票番号)

			''------------------------------------------------------------------------
			'' バーコードイメージ取得
			''------------------------------------------------------------------------
			Dim obj As New AdvanceSoftware.VBBarCode4.BarCode
			' The barcode object is set up once and reused for every row, including the padding
			' rows MakeDummyRow has just added, so blank lines get the same barcode as the slip
			' they were copied from.
			obj._Type = AdvanceSoftware.VBBarCode4.BarCodeType.CODE39
			obj.CharSize = 5
			obj.CheckCharMode = False
			obj.ShowMessage = False

			For Each wRow As Data.DataRow In pdtTbl.Rows
				' The barcode content is the store code followed directly by the order slip
				' number, with no separator; a null in either becomes an empty string through
				' ToString.
				obj.Value = wRow("H_店舗").ToString & wRow("H_発注伝票番号").ToString
				' Each row gets its own bitmap, which is converted to bytes and then disposed, so
				' image resources are released row by row.
				Dim wBarImage As System.Drawing.Image = obj.GetBarCodeImage(System.Drawing.Imaging.ImageFormat.Bmp)
				wRow.SetField("F_バーコード", ByteArrayChange(wBarImage))
				wBarImage.Dispose()
				If wRow("M_数量") Is System.DBNull.Value Then
					wRow.SetField("M_数量編集", DBNull.Value)
				Else
					' Tests whether the quantity is whole by comparing it with its Int32
					' conversion. 12 formats as "12" and 1234 as "1,234" through "#,0", while 12.5
					' fails the test and formats as "12.5" through "#,0.0". Padding rows have a
					' null M_数量 and keep a null edited value.
					If Convert.ToInt32(CType(wRow("M_数量").ToString, Decimal)) = CType(wRow("M_数量").ToString, Decimal) Then
						wRow("M_数量編集") = CType(wRow("M_数量").ToString, Decimal).ToString("#,0")
					Else
						wRow("M_数量編集") = CType(wRow("M_数量").ToString, Decimal).ToString("#,0.0")
					End If
				End If

				' Applies the same formatting to the slip total. Padding rows copied from a real
				' row keep its total, so every row of a slip shows the same F_合計数量編集.
				If wRow("F_合計数量") Is System.DBNull.Value Then
					wRow.SetField("F_合計数量編集", DBNull.Value)
				Else
					If Convert.ToInt32(CType(wRow("F_合計数量").ToString, Decimal)) = CType(wRow("F_合計数量").ToString, Decimal) Then
						wRow("F_合計数量編集") = CType(wRow("F_合計数量").ToString, Decimal).ToString("#,0")
					Else
						wRow("F_合計数量編集") = CType(wRow("F_合計数量").ToString, Decimal).ToString("#,0.0")
					End If
				End If

			Next
			' Returns the same table instance that was passed in, now padded and filled with the
			' derived columns.
			Return pdtTbl

		End Function
		''' <summary>
		''' バイト配列に変換する関数
		''' </summary>
		''' <param name="barcode">変換したいImageオブジェクト</param>
		''' <returns>変換されたバイト配列</returns>
		''' <remarks></remarks>
		Private Function ByteArrayChange(ByVal barcode As Image) As Byte()
			' Saves the image as BMP into memory, then copies the whole stream into a byte array
			' sized to the stream length.
			Dim ms As New System.IO.MemoryStream()
			barcode.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
			Dim byteBuffer(ms.Length - 1) As Byte
			'読み込み位置を先頭に戻す
			ms.Seek(0, System.IO.SeekOrigin.Begin)
			' Save leaves the position at the end of the stream, so the rewind just above is what
			' lets this read copy the bytes.
			ms.Read(byteBuffer, 0, ms.Length)

			Return byteBuffer
		End Function
		''' <summary>
		''' ダミー行を一覧に挿入する
		''' </summary>
		''' <param name="pdtTblData">挿入対象のデータテーブル</param>
		''' <param name="psDenpyoNoList">伝票番号タプル</param>
		''' <returns></returns>
		''' <remarks></remarks>
		Private Function MakeDummyRow(ByVal pdtTblData As dsDao.実績_そごう西武DataTable _
									, ByVal psDenpyoNoList() As String) As dsDao.実績_そごう西武DataTable
			' Treats each entry of psDenpyoNoList as one slip and pads that slip's rows; an entry
			' with no matching rows produces an empty page table and adds nothing.
			Dim wMaxPageNum As Integer = psDenpyoNoList.Length - 1

			For i As Integer = 0 To wMaxPageNum
				Dim wTblPage As New dsDao.実績_そごう西武DataTable()

				' Filters a copy of the table, so rows imported into pdtTblData later in the loop
				' never change the view being read.
				Dim wRows As Data.DataView = pdtTblData.Copy.DefaultView
				' Matches rows on H_発注伝票番号, with the slip number placed inside single quotes in
				' the filter expression.
				wRows.RowFilter = String.Format("H_発注伝票番号 = '{0}'", psDenpyoNoList(i))
				' Sorting by M_行 puts the highest line number last, which the last-line lookup
				' below relies on.
				wRows.Sort = "H_発注伝票番号, M_行"
				Dim wTblExtract As Data.DataTable = Nothing

				wTblExtract = wRows.ToTable

				'伝票単位のデータテーブルに追加
				For Each wDr As Data.DataRow In wTblExtract.Rows
					wTblPage.ImportRow(wDr)
				Next

				Dim wRecCount As Integer '1伝票のレコード数
				' DivRem leaves the remainder in wRecCount, which is the number of rows on the
				' slip's last, partly filled page; 40 rows give 0 and need no padding.
				System.Math.DivRem(wTblPage.Count, mciPageMaxCount, wRecCount)

				'1伝票のレコード数が20行に満たない場合行追加
				If wRecCount > 0 Then
					' Rounds the row count up to the next multiple of 20: 23 rows leave a
					' remainder of 3, so (23 − 3) / 20 + 1 = 2 pages, or 40 rows in total.
					Dim wPageMaxRecCount As Integer = ((((wTblPage.Count - wRecCount) / mciPageMaxCount) + 1) * mciPageMaxCount)
					' The largest existing line number; padding numbers continue from it.
					Dim wLastPageMaxLineNo As Integer = CType(wTblPage.Rows(wTblPage.Count - 1)("M_行"), Integer)
					Dim wRow As Data.DataRow = Nothing

					' A copy of the slip's first row serves as the template, so header and footer
					' columns such as store, slip numbers and totals repeat on the blank lines
					' while the detail columns are cleared below.
					wRow = wTblPage.Copy.Rows(0)

					'列の値初期化
					wRow.SetField("M_JAN", DBNull.Value)
					' Clearing every detail column leaves the blank line empty apart from its line
					' number and the header and footer values.
					wRow.SetField("M_品名", DBNull.Value)
					wRow.SetField("M_入数", DBNull.Value)
					wRow.SetField("M_ケース", DBNull.Value)
					wRow.SetField("M_メーカー略称", DBNull.Value)
					wRow.SetField("M_メーカー記号", DBNull.Value)
					wRow.SetField("M_規格", DBNull.Value)
					wRow.SetField("M_メーカーサイズコード", DBNull.Value)
					wRow.SetField("M_メーカーサイズ名", DBNull.Value)
					wRow.SetField("M_型番", DBNull.Value)
					wRow.SetField("M_アイテム2コード", DBNull.Value)
					wRow.SetField("M_アイテム2名", DBNull.Value)
					wRow.SetField("M_メーカーカラーコード", DBNull.Value)
					wRow.SetField("M_メーカーカラー名", DBNull.Value)
					wRow.SetField("M_数量", DBNull.Value)
					wRow.SetField("M_数量編集", DBNull.Value)
					wRow.SetField("M_原単価", DBNull.Value)
					wRow.SetField("M_売単価", DBNull.Value)
					wRow.SetField("M_原価", DBNull.Value)
					wRow.SetField("M_売価", DBNull.Value)

					' Adds exactly the missing rows: with 23 rows and a last line number of 23, j
					' runs from 24 to 40 + 23 − 23 = 40, giving 17 padding rows numbered 24 to 40.
					For j As Integer = wLastPageMaxLineNo + 1 To ((wPageMaxRecCount + wLastPageMaxLineNo) - wTblPage.Count)
						wRow.SetField("M_行", j)
						' ImportRow copies the template's current values into pdtTblData, so the
						' same template row can be renumbered and imported again on the next pass.
						pdtTblData.ImportRow(wRow)
					Next

				End If
			Next

			' The padding rows sit after all fetched rows in the table, not next to their slip.
			Return pdtTblData

		End Function
	End Class

End Namespace
