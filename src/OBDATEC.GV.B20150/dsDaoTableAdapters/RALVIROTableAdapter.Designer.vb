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
    Partial Public Class RALVIROTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "RALVIRO"
            tableMapping.ColumnMappings.Add("H_仕入企業名", "H_仕入企業名")
            tableMapping.ColumnMappings.Add("H_仕入企業コード", "H_仕入企業コード")
            tableMapping.ColumnMappings.Add("H_百貨店企業ＧＬＮ", "H_百貨店企業ＧＬＮ")
            tableMapping.ColumnMappings.Add("H_納入先ＧＬＮ", "H_納入先ＧＬＮ")
            tableMapping.ColumnMappings.Add("H_品別番号", "H_品別番号")
            tableMapping.ColumnMappings.Add("H_仕入区分名称", "H_仕入区分名称")
            tableMapping.ColumnMappings.Add("H_税区分", "H_税区分")
            tableMapping.ColumnMappings.Add("H_税率", "H_税率")
            tableMapping.ColumnMappings.Add("H_発注日", "H_発注日")
            tableMapping.ColumnMappings.Add("H_発注伝票番号", "H_発注伝票番号")
            tableMapping.ColumnMappings.Add("H_発注伝票発注数量合計", "H_発注伝票発注数量合計")
            tableMapping.ColumnMappings.Add("H_発注伝票原価金額合計", "H_発注伝票原価金額合計")
            tableMapping.ColumnMappings.Add("H_発注伝票売価金額合計", "H_発注伝票売価金額合計")
            tableMapping.ColumnMappings.Add("H_発注伝票原価消費税金額合計", "H_発注伝票原価消費税金額合計")
            tableMapping.ColumnMappings.Add("H_納品予定日", "H_納品予定日")
            tableMapping.ColumnMappings.Add("H_直接納品場所名", "H_直接納品場所名")
            tableMapping.ColumnMappings.Add("H_店出場所コード", "H_店出場所コード")
            tableMapping.ColumnMappings.Add("H_店出場所名", "H_店出場所名")
            tableMapping.ColumnMappings.Add("M_発注伝票行番号", "M_発注伝票行番号")
            tableMapping.ColumnMappings.Add("M_商品コード_ＧＴＩＮ", "M_商品コード_ＧＴＩＮ")
            tableMapping.ColumnMappings.Add("M_取引先型番", "M_取引先型番")
            tableMapping.ColumnMappings.Add("M_メーカーカラーコード", "M_メーカーカラーコード")
            tableMapping.ColumnMappings.Add("M_メーカーサイズコード", "M_メーカーサイズコード")
            tableMapping.ColumnMappings.Add("M_百貨店商品コード", "M_百貨店商品コード")
            tableMapping.ColumnMappings.Add("M_取引条件コード", "M_取引条件コード")
            tableMapping.ColumnMappings.Add("M_商品名称", "M_商品名称")
            tableMapping.ColumnMappings.Add("M_発注数量", "M_発注数量")
            tableMapping.ColumnMappings.Add("M_原価金額", "M_原価金額")
            tableMapping.ColumnMappings.Add("M_売価金額", "M_売価金額")
            tableMapping.ColumnMappings.Add("M_原価率", "M_原価率")
            tableMapping.ColumnMappings.Add("T_店舗コード", "T_店舗コード")
            tableMapping.ColumnMappings.Add("T_店舗名称", "T_店舗名称")
            tableMapping.ColumnMappings.Add("M_売場名称", "M_売場名称")
            tableMapping.ColumnMappings.Add("Z_税区分", "Z_税区分")
            tableMapping.ColumnMappings.Add("F_バーコード", "F_バーコード")
            tableMapping.ColumnMappings.Add("H_百貨店企業コード", "H_百貨店企業コード")
            tableMapping.ColumnMappings.Add("H_売価消費税金額合計", "H_売価消費税金額合計")
            tableMapping.ColumnMappings.Add("M_仕入伝票番号", "M_仕入伝票番号")
            tableMapping.ColumnMappings.Add("M_原単価", "M_原単価")
            tableMapping.ColumnMappings.Add("M_売単価", "M_売単価")
            tableMapping.ColumnMappings.Add("H_店出予定日", "H_店出予定日")
            tableMapping.ColumnMappings.Add("H_発注担当者名", "H_発注担当者名")
            tableMapping.ColumnMappings.Add("H_発注担当電話番号", "H_発注担当電話番号")
            tableMapping.ColumnMappings.Add("H_発注メモ", "H_発注メモ")
            tableMapping.ColumnMappings.Add("H_伝票番号", "H_伝票番号")
            tableMapping.ColumnMappings.Add("X_FLAG", "X_FLAG1")
            tableMapping.ColumnMappings.Add("X_INDEX", "X_INDEX1")
            tableMapping.ColumnMappings.Add("H_ダラー単品区分", "H_ダラー単品区分")
            tableMapping.ColumnMappings.Add("H_初回作成日", "H_初回作成日")
            tableMapping.ColumnMappings.Add("TOTAL_PAGE", "TOTAL_PAGE")
            tableMapping.ColumnMappings.Add("PAGE_NUM", "PAGE_NUM")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.BMSConnectionString2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.仕入企業名 AS H_仕入企業名, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.仕入企業コード AS H_仕入企業コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.百貨店企業コード AS H_百貨店企業コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.百貨店企業ＧＬＮ AS H_百貨店企業ＧＬＮ, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.納入先ＧＬＮ AS H_納入先ＧＬＮ, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.伝票番号 AS H_伝票番号, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.品別番号 AS H_品別番号, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.ダラー単品区分 AS H_ダラー単品区分, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.仕入区分名称 AS H_仕入区分名称, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.税区分 AS H_税区分, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.税率 AS H_税率, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注日 AS H_発注日, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注伝票番号 AS H_発注伝票番号, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注伝票発注数量合計 AS H_発注伝票発注数量合計, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注伝票原価金額合計 AS H_発注伝票原価金額合計, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注伝票売価金額合計 AS H_発注伝票売価金額合計, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注伝票原価消費税金額合計 AS H_発注伝票原価消費税金額合計, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注伝票原価消費税金額合計 AS H_売価消費税金額合計, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.納品予定日 AS H_納品予定日, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.直接納品場所名 AS H_直接納品場所名, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.店出場所コード AS H_店出場所コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.店出場所名 AS H_店出場所名, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.店出予定日 AS H_店出予定日, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注担当者名 AS H_発注担当者名, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注担当電話番号 AS H_発注担当電話番号, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.発注メモ AS H_発注メモ, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JH.初回作成日 AS H_初回作成日, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.発注伝票行番号 AS M_発注伝票行番号, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.仕入伝票番号 AS M_仕入伝票番号, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.商品コード_ＧＴＩＮ AS M_商品コード_ＧＴＩＮ, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.取引先型番 AS M_取引先型番, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.メーカーカラーコード AS M_メーカーカラーコード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.メーカーサイズコード AS M_メーカーサイズコード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.百貨店商品コード AS M_百貨店商品コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.取引条件コード AS M_取引条件コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.商品名称 AS M_商品名称, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.発注数量 AS M_発注数量, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.原単価税抜 AS M_原単価, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      JM.小売指示売単価税抜 AS M_売単価, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      Int((M_発注数量 * M_原単価) + 0.5) AS M_原価金額, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      Int((M_発注数量 * M_売単価) + 0.5) AS M_売価金額, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      Int((M_原単価 / M_売単価 * 10000) + 0.5) * 0.01 AS M_原価率, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      TM.百貨店店舗コード AS T_店舗コード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      TM.百貨店店舗名 AS T_店舗名称, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      HM.売場名称 AS M_売場名称, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      ZK.内容 AS Z_税区分, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      NULL AS F_バーコード, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      NULL AS X_FLAG, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      NULL AS X_INDEX, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      NULL AS TOTAL_PAGE, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "      NULL AS PAGE_NUM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "( "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    ( "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "        ( "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "          実績ヘダー AS JH "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "          LEFT OUTER JOIN 実績明細 AS JM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "              ON   JH.百貨店企業ＧＬＮ = JM.百貨店企業ＧＬＮ AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                   JH.仕入企業ＧＬＮ   = JM.仕入企業ＧＬＮ AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                   JH.伝票番号         = JM.伝票番号  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "        ) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "        LEFT OUTER JOIN 百貨店情報マスタ AS TM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "            ON  JH.百貨店企業ＧＬＮ = TM.百貨店企業ＧＬＮ AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                JH.納入先ＧＬＮ = TM.百貨店店舗ＧＬＮ "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    ) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    LEFT OUTER JOIN 品別番号マスタ AS HM "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "    ON  JH.百貨店企業ＧＬＮ = HM.百貨店企業ＧＬＮ AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "        JH.品別番号   = HM.品別番号 "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                ") "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "LEFT OUTER JOIN (SELECT コード,内容 FROM コードリスト WHERE 区分 = 0 AND 番号 = 19) AS ZK "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "ON  JH.税区分 = ZK.コード"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDao.RALVIRODataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsDao.RALVIRODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsDao.RALVIRODataTable = New dsDao.RALVIRODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
