' Reads 実績 records (the 実績ヘダー header table joined to the 実績明細 detail table and to lookup tables)
' from an OLE DB database into the typed 実績 table of dsDao. In the model-driven path it also
' stamps each row with a CODE39 barcode image of its slip number. The adapter, connection and
' command array are created lazily by their property getters. The Connection and Transaction
' setters copy their values onto the existing commands so that queries share one connection. The
' parameterless Fill runs a fixed query over every header. The model-driven Fill builds Access SQL
' at run time, picks journal columns from the send status, binds GLN and slip-number parameters by
' position, and then post-processes the filled rows.
Namespace dsDaoTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class 実績TableAdapter
        Inherits OBDATEC.FW.DataAccess.BaseTableAdapter

        ''' <summary>
        ''' Created on first use by InitAdapter through the Adapter property. It carries only the
        ''' table mapping, and each Fill overload assigns its SelectCommand before filling.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        ''' <summary>
        ''' Built lazily from My.Settings.BMSConnectionString by InitConnection. Replacing it
        ''' through the Connection property re-points the adapter's commands and the command
        ''' collection.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection

        ''' <summary>
        ''' Stored so the Transaction setter can copy it onto commands. The getter returns whatever
        ''' was last set, which is Nothing until a caller assigns one.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction

        ''' <summary>
        ''' A one-element array built by InitCommandCollection. Index 0 holds the fixed query used
        ''' by the parameterless Fill.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        ''' <summary>
        ''' When True, the parameterless Fill empties the target table first, so rows from an
        ''' earlier call do not remain. The model-driven Fill never reads this flag.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        '最大確保量(LEN)
        Public Const VK_小売 As String = "11"
        ''' <summary>
        ''' Each of these values is substituted as the length argument of an Access LEFT() in the
        ''' model-driven query. For example, VK_小売 "11" turns code "1234" and name "ABCDEFGHIJ" into
        ''' LEFT('1234 ABCDEFGHIJ', 11) = '1234 ABCDEF'.
        ''' </summary>
        Public Const VK_店舗 As String = "18"
        Public Const VK_発注形態 As String = "8"
        Public Const VK_税区分 As String = "8"
        Public Const VK_仕入区分 As String = "11"
        Public Const VK_販売場所 As String = "21"
        Public Const VK_納品場所 As String = "19"
        Public Const VK_店出場所 As String = "19"
        Public Const VK_商品コード As String = "40"
        Public Const VK_型番商品名 As String = "34"

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' Clearing is on by default; callers that want rows to accumulate across calls must
            ' set ClearBeforeFill to False.
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The first read of Adapter also registers the table mapping, and the getter never
                ' hands back Nothing.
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
                ' Reading Connection before any assignment builds a default connection from
                ' settings, so commands receive a connection object even if the caller never sets
                ' one.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.OleDb.OleDbConnection)
                ' The new connection is stored first and then copied onto the adapter's commands
                ' and the command collection. Reading CommandCollection here may build the
                ' collection, and its command then picks up the connection just stored.
                Me._connection = value
                ' InitAdapter attaches no insert, delete or update command, so these checks only
                ' act once such commands have been assigned to the adapter.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
            Set(value As Global.System.Data.OleDb.OleDbTransaction)
                ' The transaction is copied onto every command in the collection and onto any
                ' insert, delete or update command. Commands created afterwards, such as the one
                ' the model-driven Fill builds, are not touched by this setter.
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
                ' Built on first access. Both the Connection and Transaction setters read this
                ' property, so setting either one creates the command array as a side effect.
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
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitAdapter()
            ' Only the table mapping is set up here and no command is attached, so the adapter
            ' cannot fill until a SelectCommand is assigned, which both Fill overloads do.
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the default source name DbDataAdapter gives the first result set. This
            ' mapping sends query results to the 実績 DataTable, and each column is mapped to the
            ' same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "実績"
            tableMapping.ColumnMappings.Add("百貨店企業ＧＬＮ", "百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("仕入企業ＧＬＮ", "仕入企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("販売場所コード", "販売場所コード")
            tableMapping.ColumnMappings.Add("発注形態", "発注形態")
            tableMapping.ColumnMappings.Add("税区分", "税区分")
            tableMapping.ColumnMappings.Add("H_伝票番号", "H_伝票番号")
            tableMapping.ColumnMappings.Add("H_発注日", "H_発注日")
            tableMapping.ColumnMappings.Add("H_出荷予定日", "H_出荷予定日")
            tableMapping.ColumnMappings.Add("H_納品検品日", "H_納品検品日")
            tableMapping.ColumnMappings.Add("H_小売", "H_小売")
            tableMapping.ColumnMappings.Add("H_店舗", "H_店舗")
            tableMapping.ColumnMappings.Add("H_品別番号", "H_品別番号")
            tableMapping.ColumnMappings.Add("H_発注形態", "H_発注形態")
            tableMapping.ColumnMappings.Add("H_発注集約管理番号", "H_発注集約管理番号")
            tableMapping.ColumnMappings.Add("H_税区分", "H_税区分")
            tableMapping.ColumnMappings.Add("H_仕入区分", "H_仕入区分")
            tableMapping.ColumnMappings.Add("H_販売場所", "H_販売場所")
            tableMapping.ColumnMappings.Add("H_納品場所", "H_納品場所")
            tableMapping.ColumnMappings.Add("H_店出場所", "H_店出場所")
            tableMapping.ColumnMappings.Add("H_摘要", "H_摘要")
            tableMapping.ColumnMappings.Add("H_担当者名", "H_担当者名")
            tableMapping.ColumnMappings.Add("H_電話番号", "H_電話番号")
            tableMapping.ColumnMappings.Add("M_型番", "M_型番")
            tableMapping.ColumnMappings.Add("M_カラーサイズ", "M_カラーサイズ")
            tableMapping.ColumnMappings.Add("M_商品名", "M_商品名")
            tableMapping.ColumnMappings.Add("M_JAN", "M_JAN")
            tableMapping.ColumnMappings.Add("M_百貨店商品コード", "M_百貨店商品コード")
            tableMapping.ColumnMappings.Add("M_取引条件コード", "M_取引条件コード")
            tableMapping.ColumnMappings.Add("M_百貨店商品補助コード", "M_百貨店商品補助コード")
            tableMapping.ColumnMappings.Add("M_型番/単品", "M_型番/単品")
            tableMapping.ColumnMappings.Add("M_数量", "M_数量")
            tableMapping.ColumnMappings.Add("M_原単価", "M_原単価")
            tableMapping.ColumnMappings.Add("M_売単価", "M_売単価")
            tableMapping.ColumnMappings.Add("M_原価", "M_原価")
            tableMapping.ColumnMappings.Add("M_売価", "M_売価")
            tableMapping.ColumnMappings.Add("F_合計数量", "F_合計数量")
            tableMapping.ColumnMappings.Add("F_合計原価", "F_合計原価")
            tableMapping.ColumnMappings.Add("F_合計売価", "F_合計売価")
            tableMapping.ColumnMappings.Add("H_納入日", "H_納入日")
            tableMapping.ColumnMappings.Add("M_商品コード", "M_商品コード")
            tableMapping.ColumnMappings.Add("M_型番商品名", "M_型番商品名")
            tableMapping.ColumnMappings.Add("H_タイトル", "H_タイトル")
            tableMapping.ColumnMappings.Add("M_行", "M_行")
            tableMapping.ColumnMappings.Add("H_バーコード", "H_バーコード")
            tableMapping.ColumnMappings.Add("H_仕入企業名", "H_仕入企業名")
            tableMapping.ColumnMappings.Add("H_仕入企業コード", "H_仕入企業コード")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            ' The connection is created closed. DbDataAdapter.Fill opens and closes it around the
            ' query when it is not already open.
            Me._connection.ConnectionString = My.Settings.BMSConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitCommandCollection()
            ' An upper bound of 0 means the array holds exactly one command.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Fixed query with no WHERE clause, so every header is read. Headers are left-joined
            ' to details and to store, sales-place, code-list and company lookups, and each
            ' code/name pair is joined with a space into a display column. H_タイトル is an empty
            ' string and H_バーコード is Null. Unlike the model-driven query, it uses tax-inclusive
            ' prices, proposal-number columns, colour and size names, and no LEFT trimming.
            Me._commandCollection(0).CommandText = "SELECT          JH.百貨店企業ＧＬＮ, JH.仕入企業ＧＬＮ, JH.販売場所コード, JH.発注形態, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.税区分, JH.納品提案番号 AS H_伝票番号, '' AS H_タイトル, NULL " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      AS H_バーコード, JH.発注希望日 AS H_発注日, JH.納入提案日 AS H_納入日," & _
                " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       JH.出荷予定日 AS H_出荷予定日, JH.納品検品日 AS H_納品検品日, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.百貨店企業コード & ' ' & JH.百貨店企業名 AS H_小売, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      TM.百貨店店舗コード & ' ' & TM.百貨店店舗略称名 AS H_店舗, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.品別番号 & ' ' & JH.売場名 AS H_品別番号, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注形態 & ' ' & HK.内容 AS H_発注形態, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注集約管理番号 AS H_発注集約管理番号, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.税区分 & ' ' & ZK.内容 AS H_税区分, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.仕入区分 & ' ' & JH.仕入区分名称 AS H_仕入区分, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.販売場所コード & ' ' & HB.販売場所名称 AS H_販売場所, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.直接納品先ＧＬＮ & ' ' & JH.直接納品場所名 AS H_納品場所, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.店出場所コード & ' ' & JH.店出場所名 AS H_店出場所, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注メモ AS H_摘要, SK.担当者名 AS H_担当者名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      SK.電話番号 AS H_電話番号, JM.伝票行番号 AS M_行, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.取引先型番 AS M_型番, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.カラー名称 & '/' & JM.サイズ名称 AS M_カラーサイズ, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.商品名称 AS M_商品名, JM.[商品コード_ＧＴＩＮ] AS M_JAN, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.百貨店商品コード AS M_百貨店商品コード, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.取引条件コード AS M_取引条件コード, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.百貨店商品補助コード AS M_百貨店商品補助コード, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      [M_型番] AS M_商品コード, [M_型番] AS M_型番商品名, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.納品提案数量 AS M_数量, JM.原単価税込 AS M_原単価, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JM.小売指示売単価税込 AS M_売単価, [M_数量] * [M_原単価] AS M_原価, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      [M_数量] * [M_売単価] AS M_売価, JH.納品提案発注数量合計 AS F_合計数量," & _
                " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       JH.納品提案原価金額合計 AS F_合計原価, " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.納品提案売価金額合計 AS F_合計売価," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.仕入企業名 AS H_仕入企業名," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.仕入企業コード AS H_仕入企業コード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            " & _
                "(((((("
            ' The SQL is appended in pieces. The six opening brackets emitted just before this
            ' line nest the six joins as Access requires, and each join's ON clause closes one
            ' bracket.
            Me._commandCollection(0).CommandText = (Me._commandCollection(0).CommandText & "実績ヘダー JH LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      " & _
                "実績明細 JM ON JH.百貨店企業ＧＬＮ = JM.百貨店企業ＧＬＮ AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.仕入企業ＧＬＮ = JM.仕入企業ＧＬＮ AND JH.伝票番号 = JM.伝票番号) " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      百貨店情報マスタ TM ON JH.百貨店企業ＧＬＮ = TM.百貨店企業ＧＬＮ AND " & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.納入先ＧＬＮ = TM.百貨店店舗ＧＬＮ) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      販売場所マ" & _
                "スタ HB ON JH.百貨店企業ＧＬＮ = HB.百貨店企業ＧＬＮ AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.販売場所コード = HB.販売場所コード) LEFT OUTER" & _
                " JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          コード, 内容")
            ' HK and SK-style lookups come from the same code list filtered by 区分 = 0. The list
            ' with 番号 = 42 is joined on 発注形態 and the one with 番号 = 19 on 税区分, and their 内容 text
            ' feeds the H_発注形態 and H_税区分 display columns.
            Me._commandCollection(0).CommandText = (Me._commandCollection(0).CommandText & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             コードリスト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (区分 = 0) AND (番号 = 42)) HK ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH.発注形態 = HK.コード) LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _
                "        (SELECT          コード, 内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             コードリスト [コードリスト_1]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             WHERE            (区分 " & _
                "= 0) AND (番号 = 19)) ZK ON JH.税区分 = ZK.コード) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                          (SELECT          仕入企業ＧＬＮ, 担当者名, 電話" & _
                "番号" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             FROM             企業情報マスタ) SK ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      JH" & _
                ".仕入企業ＧＬＮ = SK.仕入企業ＧＬＮ)")
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.実績DataTable) As Integer
            ' SelectCommand is reassigned on every call because the model-driven Fill replaces it
            ' with a command of its own, so the two overloads can be called in any order.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows added to the table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Builds and runs a filtered query from poModel.SearchPrm. 送信ステータス picks which header and
        ''' detail columns supply slip numbers, dates, quantities and totals, and the
        ''' department-store GLN switches some display formats. The GLN pair and the slip-number
        ''' list become positional parameters. Rows are added to pdtTbl without clearing it, each
        ''' row then gets a barcode image, and the same table instance is returned.
        ''' </summary>
        Public Overloads Function Fill(ByVal pdtTbl As dsDao.実績DataTable, _
                             ByVal poModel As clsMainModel) As dsDao.実績DataTable

            Dim strSEQ As String = String.Empty
            Dim strHeadSEQ As String = String.Empty
            Dim strDetailSEQ As String = String.Empty
            ' These hold column names, not values. They are formatted straight into the SQL text,
            ' so they must only ever receive the fixed names assigned below.
            Dim strSCMジャーナル日_検品 As String = String.Empty
            Dim strSCMジャーナル日_発注 As String = String.Empty
            Dim strSCMジャーナル通番 As String = String.Empty
            Dim strSCMジャーナル数量 As String = String.Empty
            Dim strSCMジャーナル原価 As String = String.Empty
            Dim strSCMジャーナル売価 As String = String.Empty

            '伝票番号・行番号の項目名取得
            Select Case poModel.SearchPrm.送信ステータス
                ' Statuses 1 and 2 both take slip numbers from 納品提案番号 but differ in the detail
                ' line column, while 3, 4 and 5 share the order-slip columns. Any other status
                ' leaves both names empty.
                Case 1

                    strHeadSEQ = "納品提案番号"            'SCMジャーナル見出(伝票番号)項目名(1:納品提案/2:受注)
                    strDetailSEQ = "伝票行番号"          'SCMジャーナル明細(行番号)項目名(1:納品提案/2:受注)

                Case 2

                    strHeadSEQ = "納品提案番号"
                    strDetailSEQ = "納品提案行番号"

                Case 3

                    strHeadSEQ = "発注伝票番号"
                    strDetailSEQ = "発注伝票行番号"

                Case 4

                    strHeadSEQ = "発注伝票番号"
                    strDetailSEQ = "発注伝票行番号"

                Case 5

                    strHeadSEQ = "発注伝票番号"
                    strDetailSEQ = "発注伝票行番号"

            End Select

            'SCMジャーナル項目名を取得
            If poModel.SearchPrm.送信ステータス = 1 Or poModel.SearchPrm.送信ステータス = 2 Then
                ' Statuses 1 and 2 read proposal columns, 3 and 4 read shipment columns, and every
                ' other status, 5 included, falls to the Else branch, which reads
                ' receipt-confirmation columns.
                strSCMジャーナル日_検品 = "納入提案日"
                strSCMジャーナル日_発注 = "発注希望日"
                strSCMジャーナル通番 = "納品提案数量"
                strSCMジャーナル数量 = "納品提案発注数量合計"
                strSCMジャーナル原価 = "納品提案原価金額合計"
                strSCMジャーナル売価 = "納品提案売価金額合計"

            ElseIf poModel.SearchPrm.送信ステータス = 3 Or poModel.SearchPrm.送信ステータス = 4 Then

                strSCMジャーナル日_検品 = "納入指定日"
                strSCMジャーナル日_発注 = "発注日"
                strSCMジャーナル通番 = "出荷数量"
                strSCMジャーナル数量 = "出荷伝票発注数量合計"
                strSCMジャーナル原価 = "出荷伝票原価金額合計"
                strSCMジャーナル売価 = "出荷伝票売価金額合計"

            Else

                strSCMジャーナル日_検品 = "納入指定日"
                strSCMジャーナル日_発注 = "発注日"
                ' In this branch the detail quantity and the header total quantity both come from
                ' a column named 納品受入確定数量, read from JM for M_数量 and from JH for F_合計数量.
                strSCMジャーナル通番 = "納品受入確定数量"
                strSCMジャーナル数量 = "納品受入確定数量"
                strSCMジャーナル原価 = "検品受領伝票原価金額合計"
                strSCMジャーナル売価 = "検品受領伝票売価金額合計"

            End If

            '伝票番号
            strSEQ = String.Empty

            ' One "?" is produced per slip number, so three numbers give "?,?,?". The parameter
            ' loop further down must enumerate the same list in the same order so the values line
            ' up with these markers.
            For Each denpyoNo As String In poModel.SearchPrm.伝票番号

                If strSEQ = String.Empty Then
                    strSEQ = "?"
                Else
                    strSEQ = strSEQ & ",?"
                End If
            Next

            ' The SELECT list reuses its own aliases, such as M_数量, M_原単価, M_型番 and M_JAN, inside
            ' later expressions, which relies on Access resolving those names within the same
            ' query.
            Dim sb As New System.Text.StringBuilder

            sb.Append(" SELECT  ")
            sb.Append("       JH.百貨店企業ＧＬＮ, ")
            sb.Append("       JH.仕入企業ＧＬＮ, ")
            sb.Append("       JH.販売場所コード, ")
            sb.Append("       JH.発注形態, ")
            sb.Append("       JH.税区分, ")
            sb.Append("       JH.ダラー単品区分, ")
            ' The outer SWITCH tests each row's JH.送受信ステータス, not the search status, and the inner
            ' SWITCH tests 仕入区分. If the status is outside 1 to 5, or 仕入区分 is not '01' to '05', no
            ' branch matches and Access SWITCH yields a Null title.
            If poModel.SearchPrm.百貨店企業ＧＬＮ = "4918710600006" Then
                '特定百貨店向けタイトル
                sb.AppendFormat(" SWITCH( JH.送受信ステータス=1 OR JH.送受信ステータス=2, switch(JH.仕入区分='01' OR JH.仕入区分='02', '◆ 仕入明細(納品提案) ◆', JH.仕入区分='03' OR JH.仕入区分='04' OR JH.仕入区分='05', '◆ 搬入提案明細 ◆'),JH.送受信ステータス=3, switch(JH.仕入区分='01' OR JH.仕入区分='02', '◆ 仕入明細(受注) ◆', JH.仕入区分='03' OR JH.仕入区分='04' OR JH.仕入区分='05', '◆ 搬入依頼明細 ◆'),JH.送受信ステータス=4, switch(JH.仕入区分='01' OR JH.仕入区分='02', '◆ 仕入明細(事前出荷) ◆', JH.仕入区分='03' OR JH.仕入区分='04' OR JH.仕入区分='05', '◆ 搬入予定明細 ◆'),JH.送受信ステータス=5, switch(JH.仕入区分='01' OR JH.仕入区分='02', '◆ 検品受領明細 ◆', JH.仕入区分='03' OR JH.仕入区分='04' OR JH.仕入区分='05', '◆ 搬入確認明細 ◆')) AS H_タイトル, ")
            Else
                ' Compared with the hard-coded GLN branch, only the '01'/'02' titles for statuses
                ' 1 to 4 differ; the '03' to '05' titles and all status 5 titles are identical.
                sb.AppendFormat(" SWITCH( JH.送受信ステータス=1 OR JH.送受信ステータス=2, switch(JH.仕入区分='01' OR JH.仕入区分='02', '◆ 納品提案明細 ◆', JH.仕入区分='03' OR JH.仕入区分='04' OR JH.仕入区分='05', '◆ 搬入提案明細 ◆'),JH.送受信ステータス=3, switch(JH.仕入区分='01' OR JH.仕入区分='02', '◆ 発注明細 ◆', JH.仕入区分='03' OR JH.仕入区分='04' OR JH.仕入区分='05', '◆ 搬入依頼明細 ◆'),JH.送受信ステータス=4, switch(JH.仕入区分='01' OR JH.仕入区分='02', '◆ 出荷明細 ◆', JH.仕入区分='03' OR JH.仕入区分='04' OR JH.仕入区分='05', '◆ 搬入予定明細 ◆'),JH.送受信ステータス=5, switch(JH.仕入区分='01' OR JH.仕入区分='02', '◆ 検品受領明細 ◆', JH.仕入区分='03' OR JH.仕入区分='04' OR JH.仕入区分='05', '◆ 搬入確認明細 ◆')) AS H_タイトル, ")
            End If
            ' The column names chosen above are spliced in here. For example, status 3 produces
            ' "JH.発注伝票番号 AS H_伝票番号" and "JH.発注日 AS H_発注日".
            sb.AppendFormat(" JH.{0}                                                      AS H_伝票番号, ", strHeadSEQ)
            sb.AppendFormat(" JH.{0}                                                      AS H_発注日, ", strSCMジャーナル日_発注)
            sb.AppendFormat(" JH.{0}                                                      AS H_納入日, ", strSCMジャーナル日_検品)
            sb.Append("       JH.出荷予定日                                               AS H_出荷予定日, ")
            sb.Append("       JH.納品検品日                                               AS H_納品検品日, ")
            ' LEFT trims the combined code, space and name to the VK_ length. With VK_店舗 "18",
            ' only the first 18 characters of store code, space and short name are kept.
            sb.AppendFormat(" LEFT(JH.百貨店企業コード  & ' ' & JH.百貨店企業名, {0})     AS H_小売, ", VK_小売)
            sb.AppendFormat(" LEFT(TM.百貨店店舗コード  & ' ' & TM.百貨店店舗略称名, {0}) AS H_店舗, ", VK_店舗)
            ' For the hard-coded GLN the section number is shown alone; otherwise the sales-floor
            ' name follows it after a space.
            If poModel.SearchPrm.百貨店企業ＧＬＮ = "4918710600006" Then
                '品別番号
                sb.Append("       JH.品別番号                                                 AS H_品別番号,  ")
            Else
                sb.Append("       JH.品別番号               & ' ' & JH.売場名                 AS H_品別番号,  ")
            End If
            sb.AppendFormat(" LEFT(JH.発注形態          & ' ' & HK.内容, {0})             AS H_発注形態,  ", VK_発注形態)
            sb.Append("       JH.発注集約管理番号                                         AS H_発注集約管理番号,  ")
            sb.AppendFormat(" LEFT(JH.税区分            & ' ' & ZK.内容, {0})             AS H_税区分,  ", VK_税区分)
            sb.AppendFormat(" LEFT(JH.仕入区分          & ' ' & JH.仕入区分名称, {0})     AS H_仕入区分,  ", VK_仕入区分)
            '販売場所
            If poModel.SearchPrm.百貨店企業ＧＬＮ = "4918710600006" Then
                '特定百貨店向け
                sb.AppendFormat(" LEFT(JH.売場名, {0})                                        AS H_販売場所,  ", 17)
            Else
                '特定百貨店向け以外
                sb.AppendFormat(" LEFT(JH.販売場所コード    & ' ' & HB.販売場所名称, {0})     AS H_販売場所,  ", VK_販売場所)
            End If
            ' In the sales-place branch just above, the hard-coded GLN trims 売場名 alone to 17
            ' characters, while other GLNs trim code plus name to VK_販売場所 (21). Delivery and
            ' shop-out places use their own VK_ lengths.
            sb.AppendFormat(" LEFT(JH.直接納品先ＧＬＮ  & ' ' & JH.直接納品場所名, {0})   AS H_納品場所,  ", VK_納品場所)
            sb.AppendFormat(" LEFT(JH.店出場所コード    & ' ' & JH.店出場所名, {0})       AS H_店出場所,  ", VK_店出場所)
            sb.Append("       JH.発注メモ                                                 AS H_摘要, ")
            sb.Append("       SK.担当者名                                                 AS H_担当者名, ")
            sb.Append("       SK.電話番号                                                 AS H_電話番号, ")
            ' strDetailSEQ picks the detail line column, for example 納品提案行番号 for status 2 or 伝票行番号
            ' for status 1.
            sb.AppendFormat(" JM.{0}                                                      AS M_行, ", strDetailSEQ)
            sb.Append("       JM.取引先型番                                               AS M_型番, ")
            ' This query uses maker colour and size codes, whereas the fixed query uses colour and
            ' size names.
            sb.Append("       JM.メーカーカラーコード   & '/' & JM.メーカーサイズコード   AS M_カラーサイズ,  ")
            sb.Append("       JM.商品名称                                                 AS M_商品名, ")
            sb.Append("       JM.商品コード_ＧＴＩＮ                                      AS M_JAN, ")
            sb.Append("       JM.百貨店商品コード                                         AS M_百貨店商品コード, ")
            sb.Append("       JM.取引条件コード                                           AS M_取引条件コード, ")
            sb.Append("       JM.百貨店商品補助コード                                     AS M_百貨店商品補助コード, ")
            ' Both variants build on earlier aliases. For the hard-coded GLN it is terms code and
            ' product name; otherwise it is department-store product code, terms code and product
            ' name, each separated by a space.
            If poModel.SearchPrm.百貨店企業ＧＬＮ = "4918710600006" Then
                '商品コード　特定百貨店向け
                sb.Append("       M_取引条件コード        & ' ' &  M_商品名                             AS M_商品コード, ")
            Else
                '商品コード　特定百貨店向け以外
                sb.Append("       M_百貨店商品コード & ' ' &  M_取引条件コード        & ' ' &  M_商品名                             AS M_商品コード, ")

            End If
            ' Combines model number, maker colour code '/' size code and the JAN alias, separated
            ' by spaces.
            sb.Append("       M_型番             & ' ' & JM.メーカーカラーコード  & '/' & JM.メーカーサイズコード & ' ' & M_JAN AS M_型番商品名, ")
            ' The detail quantity comes from 納品提案数量 for statuses 1 and 2, 出荷数量 for 3 and 4, and
            ' 納品受入確定数量 otherwise.
            sb.AppendFormat(" JM.{0}                                           AS M_数量, ", strSCMジャーナル通番)
            ' Int drops the fraction from cost, so 3 × 33.5 = 100.5 becomes 100, while 売価 is left
            ' unrounded. Both products use the unit-price aliases defined two lines below.
            sb.Append("       Int(M_数量 * M_原単価)                           AS M_原価, ")
            sb.Append("       M_数量 * M_売単価                                AS M_売価, ")
            ' Tax category '2' selects the tax-inclusive price. Any other value, Null included,
            ' fails the first test and reaches the TRUE catch-all, which takes the tax-exclusive
            ' price.
            sb.AppendFormat(" SWITCH(JH.税区分 = '{0}',JM.原単価税込,        TRUE,JM.原単価税抜)         AS M_原単価, ", "2")
            sb.AppendFormat(" SWITCH(JH.税区分 = '{0}',JM.小売指示売単価税込,TRUE,JM.小売指示売単価税抜) AS M_売単価, ", "2")
            ' Header totals follow the same status choice: proposal totals for statuses 1 and 2,
            ' shipment-slip totals for 3 and 4, and receipt-slip totals otherwise.
            sb.AppendFormat(" JH.{0}                                           AS F_合計数量, ", strSCMジャーナル数量)
            sb.AppendFormat(" JH.{0}                                           AS F_合計原価, ", strSCMジャーナル原価)
            sb.AppendFormat(" JH.{0}                                           AS F_合計売価, ", strSCMジャーナル売価)
            sb.Append("       JH.仕入企業名                                    AS H_仕入企業名, ")
            sb.Append("       JH.仕入企業コード                                AS H_仕入企業コード ")

            sb.Append(" FROM  ")

            ' Access needs each joined pair wrapped before the next LEFT OUTER JOIN, so these five
            ' brackets close one per join, with the final join to SK left unwrapped. Because all
            ' joins are left joins, a header without detail rows still yields one row with Null
            ' detail columns.
            sb.Append(" ( ")
            sb.Append("     ( ")
            sb.Append("         ( ")
            sb.Append("             ( ")
            sb.Append("                 ( ")
            sb.Append("                   実績ヘダー AS JH ")
            sb.Append("                   LEFT OUTER JOIN 実績明細 AS JM ")
            sb.Append("                       ON   JH.百貨店企業ＧＬＮ = JM.百貨店企業ＧＬＮ AND ")
            sb.Append("                            JH.仕入企業ＧＬＮ   = JM.仕入企業ＧＬＮ AND ")
            sb.Append("                            JH.伝票番号         = JM.伝票番号  ")
            sb.Append("                 ) ")
            sb.Append("                 LEFT OUTER JOIN 百貨店情報マスタ AS TM ")
            sb.Append("                     ON  JH.百貨店企業ＧＬＮ = TM.百貨店企業ＧＬＮ AND ")
            sb.Append("                         JH.納入先ＧＬＮ = TM.百貨店店舗ＧＬＮ ")
            sb.Append("             ) ")
            sb.Append("             LEFT OUTER JOIN 販売場所マスタ AS HB ")
            sb.Append("             ON  JH.百貨店企業ＧＬＮ = HB.百貨店企業ＧＬＮ AND ")
            sb.Append("                 JH.販売場所コード   = HB.販売場所コード ")
            sb.Append("         ) ")
            sb.Append("         LEFT OUTER JOIN (SELECT コード,内容 FROM コードリスト WHERE 区分 = 0 AND 番号 = 42) AS HK ")
            sb.Append("         ON  JH.発注形態 = HK.コード ")
            sb.Append("     ) ")
            sb.Append("     LEFT OUTER JOIN (SELECT コード,内容 FROM コードリスト WHERE 区分 = 0 AND 番号 = 19) AS ZK ")
            sb.Append("     ON  JH.税区分 = ZK.コード ")
            sb.Append(" ) ")
            ' SK matches on the supplier GLN alone, so each detail row is repeated once for every
            ' 企業情報マスタ row sharing that GLN.
            sb.Append(" LEFT OUTER JOIN (SELECT 仕入企業ＧＬＮ, 担当者名, 電話番号 FROM 企業情報マスタ) AS SK ")
            sb.Append(" ON  SK.仕入企業ＧＬＮ = JH.仕入企業ＧＬＮ ")
            ' Only the two GLNs and the slip-number list filter the rows; the search status only
            ' picks columns.
            sb.Append(" WHERE ")
            sb.Append(" JH.百貨店企業ＧＬＮ = ? AND ")
            sb.Append(" JH.仕入企業ＧＬＮ   = ? AND ")
            ' strSEQ supplies the comma-separated "?" list built earlier.
            sb.AppendFormat(" JH.伝票番号 in  ({0}) ", strSEQ)

            ' Rows come out in slip-number order and, within a slip, by JM.伝票行番号, whichever column
            ' supplied M_行.
            sb.Append(" ORDER BY  ")
            sb.Append("    JH.伝票番号,  ")
            sb.Append("    JM.伝票行番号  ")

            '実行時点のローカルコネクション使用
            Adapter.SelectCommand = New OleDb.OleDbCommand(sb.ToString, Connection)
            ' OLE DB binds "?" markers by position, not by name, so these calls must follow the
            ' SQL order: department-store GLN, supplier GLN, then the slip numbers. A Nothing
            ' value is sent as an empty string. This new command uses the current Connection but
            ' is not given the Transaction.
            Adapter.SelectCommand.Parameters.AddWithValue("?", If(poModel.SearchPrm.百貨店企業ＧＬＮ, String.Empty))
            Adapter.SelectCommand.Parameters.AddWithValue("?", If(poModel.SearchPrm.仕入企業ＧＬＮ, String.Empty))
            For Each denpyoNo As String In poModel.SearchPrm.伝票番号
                Adapter.SelectCommand.Parameters.AddWithValue("?", If(denpyoNo, String.Empty))
            Next
            ' Rows are added to pdtTbl without clearing it first, and the returned count is
            ' ignored.
            Adapter.Fill(pdtTbl)

            'バーコードヘッダー部
            Dim bcImage As AdvanceSoftware.VBBarCode4.BarCode = New AdvanceSoftware.VBBarCode4.BarCode
            Dim Image As System.Drawing.Image

            Dim pRow As DataRow

            ' One CODE39 generator is reused for every row, and its type, height, text size and
            ' check-digit settings are set once before the loop.
            bcImage._Type = AdvanceSoftware.VBBarCode4.BarCodeType.CODE39
            '高さ
            bcImage.BarHeight = 40.0   '固定
            'バーコードの下部に印字する文字の大きさ
            bcImage.CharSize = 3.5
            'CheckDigit(チェックデジット:CD)の印字
            bcImage.CheckCharMode = False


            ' Every result row gets its own image from its H_伝票番号, so a slip with five detail rows
            ' renders the same barcode five times.
            For Each pRow In pdtTbl.Rows
                'バーコード更新
                bcImage.Value = pRow.Item("H_伝票番号").ToString
                ' The image is rendered as BMP, converted to bytes for the H_バーコード column, and
                ' disposed straight away, so only one bitmap is held at a time.
                Image = bcImage.GetBarCodeImage(System.Drawing.Imaging.ImageFormat.Bmp)
                pRow.SetField(Of Byte())("H_バーコード", バイト配列変換(Image))
                Image.Dispose()

            Next

            ' The caller's table instance is returned, now carrying both the query rows and their
            ' barcode bytes.
            Return pdtTbl


        End Function

        ''' <summary>
        ''' Serialises an Image to a BMP byte array through a MemoryStream. The array holds the
        ''' complete BMP file, header included.
        ''' </summary>
        Private Function バイト配列変換(ByVal barcode As System.Drawing.Image) As Byte()

            Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()
            barcode.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            ' VB array bounds are inclusive, so Length − 1 as the upper bound gives exactly Length
            ' elements; 1,078 bytes gives indices 0 to 1077.
            Dim bytes(CInt(ms.Length) - 1) As Byte
            ' Save leaves the stream position at the end. Without this rewind, Read would copy
            ' nothing and the array would keep its default zero bytes.
            ms.Seek(0, IO.SeekOrigin.Begin)
            ' A single Read fills the whole array, because MemoryStream returns all requested
            ' bytes still in its buffer in one call.
            ms.Read(bytes, 0, CInt(ms.Length))
            ' The ms could now be written to the database as a Byte array
            Return bytes

        End Function

    End Class

End Namespace
