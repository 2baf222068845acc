'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDao"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Private table実績_talrotro As 実績_そごう西武DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("実績_talrotro")) Is Nothing) Then
                MyBase.Tables.Add(New 実績_そごう西武DataTable(ds.Tables("実績_talrotro")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property 実績_talrotro() As 実績_そごう西武DataTable
        Get
            Return Me.table実績_talrotro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDao = CType(MyBase.Clone,dsDao)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("実績_talrotro")) Is Nothing) Then
                MyBase.Tables.Add(New 実績_そごう西武DataTable(ds.Tables("実績_talrotro")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table実績_talrotro = CType(MyBase.Tables("実績_talrotro"),実績_そごう西武DataTable)
        If (initTable = true) Then
            If (Not (Me.table実績_talrotro) Is Nothing) Then
                Me.table実績_talrotro.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table実績_talrotro = New 実績_そごう西武DataTable()
        MyBase.Tables.Add(Me.table実績_talrotro)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerialize実績_talrotro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsDao = New dsDao()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub 実績_そごう西武RowChangeEventHandler(ByVal sender As Object, ByVal e As 実績_そごう西武RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class 実績_そごう西武DataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績_そごう西武Row)
        
        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private column送受信ステータス As Global.System.Data.DataColumn
        
        Private columnダラー単品区分 As Global.System.Data.DataColumn
        
        Private column販売場所コード As Global.System.Data.DataColumn
        
        Private column発注形態 As Global.System.Data.DataColumn
        
        Private column税区分 As Global.System.Data.DataColumn
        
        Private column商品カテゴリー As Global.System.Data.DataColumn
        
        Private columnH_帳票名 As Global.System.Data.DataColumn
        
        Private columnH_仕入企業コード As Global.System.Data.DataColumn
        
        Private columnH_仕入企業名 As Global.System.Data.DataColumn
        
        Private columnH_発注伝票番号 As Global.System.Data.DataColumn
        
        Private columnH_仕入伝票番号 As Global.System.Data.DataColumn
        
        Private columnH_SCM番号 As Global.System.Data.DataColumn
        
        Private columnH_御担当 As Global.System.Data.DataColumn
        
        Private columnH_承認1 As Global.System.Data.DataColumn
        
        Private columnH_承認2 As Global.System.Data.DataColumn
        
        Private columnH_承認3 As Global.System.Data.DataColumn
        
        Private columnH_店舗 As Global.System.Data.DataColumn
        
        Private columnH_店舗名 As Global.System.Data.DataColumn
        
        Private columnH_売場コード As Global.System.Data.DataColumn
        
        Private columnH_品番 As Global.System.Data.DataColumn
        
        Private columnH_ブランド As Global.System.Data.DataColumn
        
        Private columnH_アイテム1 As Global.System.Data.DataColumn
        
        Private columnH_仕入コード As Global.System.Data.DataColumn
        
        Private columnH_税区分1 As Global.System.Data.DataColumn
        
        Private columnH_税区分2 As Global.System.Data.DataColumn
        
        Private columnH_税区分3 As Global.System.Data.DataColumn
        
        Private columnH_税区分4 As Global.System.Data.DataColumn
        
        Private columnH_発注日 As Global.System.Data.DataColumn
        
        Private columnH_納品日 As Global.System.Data.DataColumn
        
        Private columnH_計上日 As Global.System.Data.DataColumn
        
        Private columnH_売場名 As Global.System.Data.DataColumn
        
        Private columnH_担当者コード As Global.System.Data.DataColumn
        
        Private columnH_担当者名 As Global.System.Data.DataColumn
        
        Private columnM_行 As Global.System.Data.DataColumn
        
        Private columnM_JAN As Global.System.Data.DataColumn
        
        Private columnM_品名 As Global.System.Data.DataColumn
        
        Private columnM_入数 As Global.System.Data.DataColumn
        
        Private columnM_ケース As Global.System.Data.DataColumn
        
        Private columnM_メーカー略称 As Global.System.Data.DataColumn
        
        Private columnM_メーカー記号 As Global.System.Data.DataColumn
        
        Private columnM_規格 As Global.System.Data.DataColumn
        
        Private columnM_メーカーサイズコード As Global.System.Data.DataColumn
        
        Private columnM_メーカーサイズ名 As Global.System.Data.DataColumn
        
        Private columnM_型番 As Global.System.Data.DataColumn
        
        Private columnM_アイテム2コード As Global.System.Data.DataColumn
        
        Private columnM_アイテム2名 As Global.System.Data.DataColumn
        
        Private columnM_メーカーカラーコード As Global.System.Data.DataColumn
        
        Private columnM_メーカーカラー名 As Global.System.Data.DataColumn
        
        Private columnM_数量 As Global.System.Data.DataColumn
        
        Private columnM_数量編集 As Global.System.Data.DataColumn
        
        Private columnM_原単価 As Global.System.Data.DataColumn
        
        Private columnM_売単価 As Global.System.Data.DataColumn
        
        Private columnM_原価 As Global.System.Data.DataColumn
        
        Private columnM_売価 As Global.System.Data.DataColumn
        
        Private columnF_合計数量 As Global.System.Data.DataColumn
        
        Private columnF_合計数量編集 As Global.System.Data.DataColumn
        
        Private columnF_合計原価 As Global.System.Data.DataColumn
        
        Private columnF_合計売価 As Global.System.Data.DataColumn
        
        Private columnF_摘要 As Global.System.Data.DataColumn
        
        Private columnF_バーコード As Global.System.Data.DataColumn
        
        Private columnF_発注担当者コード As Global.System.Data.DataColumn
        
        Private columnF_発注担当者名 As Global.System.Data.DataColumn
        
        Private columnF_発注承認者コード As Global.System.Data.DataColumn
        
        Private columnH_納入場所 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "実績_talrotro"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 送受信ステータスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column送受信ステータス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ダラー単品区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnダラー単品区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 発注形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注形態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 商品カテゴリーColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column商品カテゴリー
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_帳票名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_帳票名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_仕入企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入企業コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_仕入企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入企業名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注伝票番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_仕入伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入伝票番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_SCM番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_SCM番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_御担当Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_御担当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_承認1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_承認1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_承認2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_承認2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_承認3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_承認3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_店舗Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_店舗
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_店舗名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_店舗名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_売場コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_売場コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_品番Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_品番
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_ブランドColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_ブランド
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_アイテム1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_アイテム1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_仕入コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_税区分1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_税区分1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_税区分2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_税区分2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_税区分3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_税区分3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_税区分4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_税区分4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_納品日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_納品日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_計上日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_計上日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_売場名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_売場名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_担当者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_担当者コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_担当者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_行Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_行
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_JANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_JAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_入数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_入数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_ケースColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_ケース
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_メーカー略称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_メーカー略称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_メーカー記号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_メーカー記号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_規格Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_規格
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_メーカーサイズコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_メーカーサイズ名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_メーカーサイズ名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_型番
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_アイテム2コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_アイテム2コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_アイテム2名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_アイテム2名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_メーカーカラーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_メーカーカラーコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_メーカーカラー名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_メーカーカラー名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_数量編集Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_数量編集
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_原単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_原単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_売単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_売単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_原価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_原価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_売価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_合計数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_合計数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_合計数量編集Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_合計数量編集
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_合計原価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_合計原価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_合計売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_合計売価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_バーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_バーコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_発注担当者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_発注担当者コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_発注担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_発注担当者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F_発注承認者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_発注承認者コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_納入場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_納入場所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 実績_そごう西武Row
            Get
                Return CType(Me.Rows(index),実績_そごう西武Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event 実績_そごう西武RowChanging As 実績_そごう西武RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event 実績_そごう西武RowChanged As 実績_そごう西武RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event 実績_そごう西武RowDeleting As 実績_そごう西武RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event 実績_そごう西武RowDeleted As 実績_そごう西武RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add実績_そごう西武Row(ByVal row As 実績_そごう西武Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add実績_そごう西武Row(ByVal 百貨店企業ＧＬＮ As String, ByVal 仕入企業ＧＬＮ As String, ByVal 送受信ステータス As Short, ByVal ダラー単品区分 As String, ByVal 販売場所コード As String, ByVal 発注形態 As String, ByVal 税区分 As String, ByVal 商品カテゴリー As String, ByVal H_帳票名 As String, ByVal H_仕入企業コード As String, ByVal H_仕入企業名 As String, ByVal H_発注伝票番号 As String, ByVal H_仕入伝票番号 As String, ByVal H_SCM番号 As String, ByVal H_御担当 As String, ByVal H_承認1() As Byte, ByVal H_承認2() As Byte, ByVal H_承認3 As String, ByVal H_店舗 As String, ByVal H_店舗名 As String, ByVal H_売場コード As String, ByVal H_品番 As String, ByVal H_ブランド As String, ByVal H_アイテム1 As String, ByVal H_仕入コード As String, ByVal H_税区分1 As String, ByVal H_税区分2 As String, ByVal H_税区分3 As String, ByVal H_税区分4 As String, ByVal H_発注日 As Date, ByVal H_納品日 As Date, ByVal H_計上日 As Date, ByVal H_売場名 As String, ByVal H_担当者コード As String, ByVal H_担当者名 As String, ByVal M_行 As Short, ByVal M_JAN As String, ByVal M_品名 As String, ByVal M_入数 As Integer, ByVal M_ケース As Short, ByVal M_メーカー略称 As String, ByVal M_メーカー記号 As String, ByVal M_規格 As String, ByVal M_メーカーサイズコード As String, ByVal M_メーカーサイズ名 As String, ByVal M_型番 As String, ByVal M_アイテム2コード As String, ByVal M_アイテム2名 As String, ByVal M_メーカーカラーコード As String, ByVal M_メーカーカラー名 As String, ByVal M_数量 As Decimal, ByVal M_数量編集 As String, ByVal M_原単価 As Decimal, ByVal M_売単価 As Decimal, ByVal M_原価 As Decimal, ByVal M_売価 As Decimal, ByVal F_合計数量 As Decimal, ByVal F_合計数量編集 As String, ByVal F_合計原価 As Decimal, ByVal F_合計売価 As Decimal, ByVal F_摘要 As String, ByVal F_バーコード() As Byte, ByVal F_発注担当者コード As String, ByVal F_発注担当者名 As String, ByVal F_発注承認者コード As String, ByVal H_納入場所 As String) As 実績_そごう西武Row
            Dim row実績_そごう西武Row As 実績_そごう西武Row = CType(Me.NewRow,実績_そごう西武Row)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 送受信ステータス, ダラー単品区分, 販売場所コード, 発注形態, 税区分, 商品カテゴリー, H_帳票名, H_仕入企業コード, H_仕入企業名, H_発注伝票番号, H_仕入伝票番号, H_SCM番号, H_御担当, H_承認1, H_承認2, H_承認3, H_店舗, H_店舗名, H_売場コード, H_品番, H_ブランド, H_アイテム1, H_仕入コード, H_税区分1, H_税区分2, H_税区分3, H_税区分4, H_発注日, H_納品日, H_計上日, H_売場名, H_担当者コード, H_担当者名, M_行, M_JAN, M_品名, M_入数, M_ケース, M_メーカー略称, M_メーカー記号, M_規格, M_メーカーサイズコード, M_メーカーサイズ名, M_型番, M_アイテム2コード, M_アイテム2名, M_メーカーカラーコード, M_メーカーカラー名, M_数量, M_数量編集, M_原単価, M_売単価, M_原価, M_売価, F_合計数量, F_合計数量編集, F_合計原価, F_合計売価, F_摘要, F_バーコード, F_発注担当者コード, F_発注担当者名, F_発注承認者コード, H_納入場所}
            row実績_そごう西武Row.ItemArray = columnValuesArray
            Me.Rows.Add(row実績_そごう西武Row)
            Return row実績_そごう西武Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 実績_そごう西武DataTable = CType(MyBase.Clone,実績_そごう西武DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 実績_そごう西武DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column送受信ステータス = MyBase.Columns("送受信ステータス")
            Me.columnダラー単品区分 = MyBase.Columns("ダラー単品区分")
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column発注形態 = MyBase.Columns("発注形態")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.column商品カテゴリー = MyBase.Columns("商品カテゴリー")
            Me.columnH_帳票名 = MyBase.Columns("H_帳票名")
            Me.columnH_仕入企業コード = MyBase.Columns("H_仕入企業コード")
            Me.columnH_仕入企業名 = MyBase.Columns("H_仕入企業名")
            Me.columnH_発注伝票番号 = MyBase.Columns("H_発注伝票番号")
            Me.columnH_仕入伝票番号 = MyBase.Columns("H_仕入伝票番号")
            Me.columnH_SCM番号 = MyBase.Columns("H_SCM番号")
            Me.columnH_御担当 = MyBase.Columns("H_御担当")
            Me.columnH_承認1 = MyBase.Columns("H_承認1")
            Me.columnH_承認2 = MyBase.Columns("H_承認2")
            Me.columnH_承認3 = MyBase.Columns("H_承認3")
            Me.columnH_店舗 = MyBase.Columns("H_店舗")
            Me.columnH_店舗名 = MyBase.Columns("H_店舗名")
            Me.columnH_売場コード = MyBase.Columns("H_売場コード")
            Me.columnH_品番 = MyBase.Columns("H_品番")
            Me.columnH_ブランド = MyBase.Columns("H_ブランド")
            Me.columnH_アイテム1 = MyBase.Columns("H_アイテム1")
            Me.columnH_仕入コード = MyBase.Columns("H_仕入コード")
            Me.columnH_税区分1 = MyBase.Columns("H_税区分1")
            Me.columnH_税区分2 = MyBase.Columns("H_税区分2")
            Me.columnH_税区分3 = MyBase.Columns("H_税区分3")
            Me.columnH_税区分4 = MyBase.Columns("H_税区分4")
            Me.columnH_発注日 = MyBase.Columns("H_発注日")
            Me.columnH_納品日 = MyBase.Columns("H_納品日")
            Me.columnH_計上日 = MyBase.Columns("H_計上日")
            Me.columnH_売場名 = MyBase.Columns("H_売場名")
            Me.columnH_担当者コード = MyBase.Columns("H_担当者コード")
            Me.columnH_担当者名 = MyBase.Columns("H_担当者名")
            Me.columnM_行 = MyBase.Columns("M_行")
            Me.columnM_JAN = MyBase.Columns("M_JAN")
            Me.columnM_品名 = MyBase.Columns("M_品名")
            Me.columnM_入数 = MyBase.Columns("M_入数")
            Me.columnM_ケース = MyBase.Columns("M_ケース")
            Me.columnM_メーカー略称 = MyBase.Columns("M_メーカー略称")
            Me.columnM_メーカー記号 = MyBase.Columns("M_メーカー記号")
            Me.columnM_規格 = MyBase.Columns("M_規格")
            Me.columnM_メーカーサイズコード = MyBase.Columns("M_メーカーサイズコード")
            Me.columnM_メーカーサイズ名 = MyBase.Columns("M_メーカーサイズ名")
            Me.columnM_型番 = MyBase.Columns("M_型番")
            Me.columnM_アイテム2コード = MyBase.Columns("M_アイテム2コード")
            Me.columnM_アイテム2名 = MyBase.Columns("M_アイテム2名")
            Me.columnM_メーカーカラーコード = MyBase.Columns("M_メーカーカラーコード")
            Me.columnM_メーカーカラー名 = MyBase.Columns("M_メーカーカラー名")
            Me.columnM_数量 = MyBase.Columns("M_数量")
            Me.columnM_数量編集 = MyBase.Columns("M_数量編集")
            Me.columnM_原単価 = MyBase.Columns("M_原単価")
            Me.columnM_売単価 = MyBase.Columns("M_売単価")
            Me.columnM_原価 = MyBase.Columns("M_原価")
            Me.columnM_売価 = MyBase.Columns("M_売価")
            Me.columnF_合計数量 = MyBase.Columns("F_合計数量")
            Me.columnF_合計数量編集 = MyBase.Columns("F_合計数量編集")
            Me.columnF_合計原価 = MyBase.Columns("F_合計原価")
            Me.columnF_合計売価 = MyBase.Columns("F_合計売価")
            Me.columnF_摘要 = MyBase.Columns("F_摘要")
            Me.columnF_バーコード = MyBase.Columns("F_バーコード")
            Me.columnF_発注担当者コード = MyBase.Columns("F_発注担当者コード")
            Me.columnF_発注担当者名 = MyBase.Columns("F_発注担当者名")
            Me.columnF_発注承認者コード = MyBase.Columns("F_発注承認者コード")
            Me.columnH_納入場所 = MyBase.Columns("H_納入場所")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column送受信ステータス = New Global.System.Data.DataColumn("送受信ステータス", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column送受信ステータス)
            Me.columnダラー単品区分 = New Global.System.Data.DataColumn("ダラー単品区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnダラー単品区分)
            Me.column販売場所コード = New Global.System.Data.DataColumn("販売場所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所コード)
            Me.column発注形態 = New Global.System.Data.DataColumn("発注形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注形態)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.column商品カテゴリー = New Global.System.Data.DataColumn("商品カテゴリー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column商品カテゴリー)
            Me.columnH_帳票名 = New Global.System.Data.DataColumn("H_帳票名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_帳票名)
            Me.columnH_仕入企業コード = New Global.System.Data.DataColumn("H_仕入企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入企業コード)
            Me.columnH_仕入企業名 = New Global.System.Data.DataColumn("H_仕入企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入企業名)
            Me.columnH_発注伝票番号 = New Global.System.Data.DataColumn("H_発注伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注伝票番号)
            Me.columnH_仕入伝票番号 = New Global.System.Data.DataColumn("H_仕入伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入伝票番号)
            Me.columnH_SCM番号 = New Global.System.Data.DataColumn("H_SCM番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_SCM番号)
            Me.columnH_御担当 = New Global.System.Data.DataColumn("H_御担当", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_御担当)
            Me.columnH_承認1 = New Global.System.Data.DataColumn("H_承認1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_承認1)
            Me.columnH_承認2 = New Global.System.Data.DataColumn("H_承認2", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_承認2)
            Me.columnH_承認3 = New Global.System.Data.DataColumn("H_承認3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_承認3)
            Me.columnH_店舗 = New Global.System.Data.DataColumn("H_店舗", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_店舗)
            Me.columnH_店舗名 = New Global.System.Data.DataColumn("H_店舗名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_店舗名)
            Me.columnH_売場コード = New Global.System.Data.DataColumn("H_売場コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_売場コード)
            Me.columnH_品番 = New Global.System.Data.DataColumn("H_品番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_品番)
            Me.columnH_ブランド = New Global.System.Data.DataColumn("H_ブランド", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_ブランド)
            Me.columnH_アイテム1 = New Global.System.Data.DataColumn("H_アイテム1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_アイテム1)
            Me.columnH_仕入コード = New Global.System.Data.DataColumn("H_仕入コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入コード)
            Me.columnH_税区分1 = New Global.System.Data.DataColumn("H_税区分1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_税区分1)
            Me.columnH_税区分2 = New Global.System.Data.DataColumn("H_税区分2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_税区分2)
            Me.columnH_税区分3 = New Global.System.Data.DataColumn("H_税区分3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_税区分3)
            Me.columnH_税区分4 = New Global.System.Data.DataColumn("H_税区分4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_税区分4)
            Me.columnH_発注日 = New Global.System.Data.DataColumn("H_発注日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注日)
            Me.columnH_納品日 = New Global.System.Data.DataColumn("H_納品日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_納品日)
            Me.columnH_計上日 = New Global.System.Data.DataColumn("H_計上日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_計上日)
            Me.columnH_売場名 = New Global.System.Data.DataColumn("H_売場名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_売場名)
            Me.columnH_担当者コード = New Global.System.Data.DataColumn("H_担当者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_担当者コード)
            Me.columnH_担当者名 = New Global.System.Data.DataColumn("H_担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_担当者名)
            Me.columnM_行 = New Global.System.Data.DataColumn("M_行", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_行)
            Me.columnM_JAN = New Global.System.Data.DataColumn("M_JAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_JAN)
            Me.columnM_品名 = New Global.System.Data.DataColumn("M_品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_品名)
            Me.columnM_入数 = New Global.System.Data.DataColumn("M_入数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_入数)
            Me.columnM_ケース = New Global.System.Data.DataColumn("M_ケース", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_ケース)
            Me.columnM_メーカー略称 = New Global.System.Data.DataColumn("M_メーカー略称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_メーカー略称)
            Me.columnM_メーカー記号 = New Global.System.Data.DataColumn("M_メーカー記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_メーカー記号)
            Me.columnM_規格 = New Global.System.Data.DataColumn("M_規格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_規格)
            Me.columnM_メーカーサイズコード = New Global.System.Data.DataColumn("M_メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_メーカーサイズコード)
            Me.columnM_メーカーサイズ名 = New Global.System.Data.DataColumn("M_メーカーサイズ名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_メーカーサイズ名)
            Me.columnM_型番 = New Global.System.Data.DataColumn("M_型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_型番)
            Me.columnM_アイテム2コード = New Global.System.Data.DataColumn("M_アイテム2コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_アイテム2コード)
            Me.columnM_アイテム2名 = New Global.System.Data.DataColumn("M_アイテム2名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_アイテム2名)
            Me.columnM_メーカーカラーコード = New Global.System.Data.DataColumn("M_メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_メーカーカラーコード)
            Me.columnM_メーカーカラー名 = New Global.System.Data.DataColumn("M_メーカーカラー名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_メーカーカラー名)
            Me.columnM_数量 = New Global.System.Data.DataColumn("M_数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_数量)
            Me.columnM_数量編集 = New Global.System.Data.DataColumn("M_数量編集", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_数量編集)
            Me.columnM_原単価 = New Global.System.Data.DataColumn("M_原単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_原単価)
            Me.columnM_売単価 = New Global.System.Data.DataColumn("M_売単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_売単価)
            Me.columnM_原価 = New Global.System.Data.DataColumn("M_原価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_原価)
            Me.columnM_売価 = New Global.System.Data.DataColumn("M_売価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_売価)
            Me.columnF_合計数量 = New Global.System.Data.DataColumn("F_合計数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_合計数量)
            Me.columnF_合計数量編集 = New Global.System.Data.DataColumn("F_合計数量編集", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_合計数量編集)
            Me.columnF_合計原価 = New Global.System.Data.DataColumn("F_合計原価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_合計原価)
            Me.columnF_合計売価 = New Global.System.Data.DataColumn("F_合計売価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_合計売価)
            Me.columnF_摘要 = New Global.System.Data.DataColumn("F_摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_摘要)
            Me.columnF_バーコード = New Global.System.Data.DataColumn("F_バーコード", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_バーコード)
            Me.columnF_発注担当者コード = New Global.System.Data.DataColumn("F_発注担当者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_発注担当者コード)
            Me.columnF_発注担当者名 = New Global.System.Data.DataColumn("F_発注担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_発注担当者名)
            Me.columnF_発注承認者コード = New Global.System.Data.DataColumn("F_発注承認者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_発注承認者コード)
            Me.columnH_納入場所 = New Global.System.Data.DataColumn("H_納入場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_納入場所)
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.columnダラー単品区分.MaxLength = 10
            Me.column販売場所コード.MaxLength = 10
            Me.column発注形態.MaxLength = 2
            Me.column税区分.MaxLength = 1
            Me.column商品カテゴリー.MaxLength = 1
            Me.columnH_帳票名.ReadOnly = true
            Me.columnH_帳票名.MaxLength = 255
            Me.columnH_仕入企業コード.MaxLength = 6
            Me.columnH_仕入企業名.MaxLength = 30
            Me.columnH_発注伝票番号.MaxLength = 13
            Me.columnH_仕入伝票番号.MaxLength = 13
            Me.columnH_SCM番号.MaxLength = 36
            Me.columnH_御担当.MaxLength = 20
            Me.columnH_承認1.ReadOnly = true
            Me.columnH_承認2.ReadOnly = true
            Me.columnH_承認3.MaxLength = 13
            Me.columnH_店舗.MaxLength = 13
            Me.columnH_店舗名.MaxLength = 30
            Me.columnH_売場コード.MaxLength = 10
            Me.columnH_品番.MaxLength = 20
            Me.columnH_ブランド.MaxLength = 20
            Me.columnH_アイテム1.MaxLength = 20
            Me.columnH_仕入コード.MaxLength = 10
            Me.columnH_税区分1.ReadOnly = true
            Me.columnH_税区分1.MaxLength = 255
            Me.columnH_税区分2.ReadOnly = true
            Me.columnH_税区分2.MaxLength = 255
            Me.columnH_税区分3.ReadOnly = true
            Me.columnH_税区分3.MaxLength = 255
            Me.columnH_税区分4.ReadOnly = true
            Me.columnH_税区分4.MaxLength = 255
            Me.columnH_売場名.MaxLength = 30
            Me.columnH_担当者コード.MaxLength = 13
            Me.columnH_担当者名.MaxLength = 15
            Me.columnM_JAN.MaxLength = 14
            Me.columnM_品名.MaxLength = 50
            Me.columnM_メーカー略称.MaxLength = 30
            Me.columnM_規格.MaxLength = 50
            Me.columnM_メーカーサイズコード.MaxLength = 10
            Me.columnM_メーカーサイズ名.MaxLength = 30
            Me.columnM_型番.MaxLength = 30
            Me.columnM_アイテム2コード.MaxLength = 14
            Me.columnM_アイテム2名.MaxLength = 50
            Me.columnM_メーカーカラーコード.MaxLength = 10
            Me.columnM_メーカーカラー名.MaxLength = 20
            Me.columnF_摘要.MaxLength = 60
            Me.columnF_発注担当者コード.MaxLength = 13
            Me.columnF_発注担当者名.MaxLength = 15
            Me.columnF_発注承認者コード.MaxLength = 13
            Me.columnH_納入場所.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function New実績_そごう西武Row() As 実績_そごう西武Row
            Return CType(Me.NewRow,実績_そごう西武Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 実績_そごう西武Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(実績_そごう西武Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 実績_そごう西武RowChanged(Me, New 実績_そごう西武RowChangeEvent(CType(e.Row,実績_そごう西武Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 実績_そごう西武RowChanging(Me, New 実績_そごう西武RowChangeEvent(CType(e.Row,実績_そごう西武Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 実績_そごう西武RowDeleted(Me, New 実績_そごう西武RowChangeEvent(CType(e.Row,実績_そごう西武Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 実績_そごう西武RowDeleting(Me, New 実績_そごう西武RowChangeEvent(CType(e.Row,実績_そごう西武Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Remove実績_そごう西武Row(ByVal row As 実績_そごう西武Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDao = New dsDao()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "実績_そごう西武DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class 実績_そごう西武Row
        Inherits Global.System.Data.DataRow
        
        Private table実績_talrotro As 実績_そごう西武DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table実績_talrotro = CType(Me.Table,実績_そごう西武DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.百貨店企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 '百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.仕入企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 '仕入企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.仕入企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 送受信ステータス() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.送受信ステータスColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 '送受信ステータス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.送受信ステータスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ダラー単品区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.ダラー単品区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'ダラー単品区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.ダラー単品区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 販売場所コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.販売場所コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 '販売場所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.販売場所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 発注形態() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.発注形態Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 '発注形態' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.発注形態Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 税区分() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.税区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 商品カテゴリー() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.商品カテゴリーColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 '商品カテゴリー' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.商品カテゴリーColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_帳票名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_帳票名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_帳票名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_帳票名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_仕入企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_仕入企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_仕入企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_仕入企業名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_仕入企業名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_仕入企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_仕入企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_発注伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_発注伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_発注伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_仕入伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_仕入伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_仕入伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_仕入伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_SCM番号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_SCM番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_SCM番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_SCM番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_御担当() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_御担当Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_御担当' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_御担当Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_承認1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_承認1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_承認1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_承認1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_承認2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_承認2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_承認2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_承認2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_承認3() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_承認3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_承認3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_承認3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_店舗() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_店舗Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_店舗' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_店舗Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_店舗名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_店舗名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_店舗名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_店舗名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_売場コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_売場コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_売場コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_売場コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_品番() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_品番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_品番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_品番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_ブランド() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_ブランドColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_ブランド' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_ブランドColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_アイテム1() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_アイテム1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_アイテム1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_アイテム1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_仕入コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_仕入コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_仕入コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_仕入コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_税区分1() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_税区分1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_税区分1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_税区分1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_税区分2() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_税区分2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_税区分2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_税区分2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_税区分3() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_税区分3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_税区分3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_税区分3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_税区分4() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_税区分4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_税区分4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_税区分4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_発注日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_発注日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_発注日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_納品日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_納品日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_納品日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_納品日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_計上日() As Date
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_計上日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_計上日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_計上日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_売場名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_売場名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_売場名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_売場名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_担当者コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_担当者コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_担当者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_担当者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_担当者名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_担当者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_担当者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_担当者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_行() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_行Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_行' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_行Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_JAN() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_JANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_JAN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_JANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_品名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_品名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_品名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_入数() As Integer
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_入数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_入数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_入数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_ケース() As Short
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_ケースColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_ケース' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_ケースColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_メーカー略称() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_メーカー略称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_メーカー略称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_メーカー略称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_メーカー記号() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_メーカー記号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_メーカー記号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_メーカー記号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_規格() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_規格Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_規格' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_規格Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_メーカーサイズコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_メーカーサイズ名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_メーカーサイズ名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_メーカーサイズ名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_メーカーサイズ名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_型番() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_型番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_型番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_アイテム2コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_アイテム2コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_アイテム2コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_アイテム2コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_アイテム2名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_アイテム2名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_アイテム2名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_アイテム2名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_メーカーカラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_メーカーカラー名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_メーカーカラー名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_メーカーカラー名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_メーカーカラー名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_数量編集() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_数量編集Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_数量編集' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_数量編集Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_原単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_原単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_原単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_原単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_売単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_売単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_売単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_売単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_原価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_原価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_原価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_原価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_売価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.M_売価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'M_売価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.M_売価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_合計数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_合計数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_合計数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_合計数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_合計数量編集() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_合計数量編集Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_合計数量編集' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_合計数量編集Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_合計原価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_合計原価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_合計原価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_合計原価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_合計売価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_合計売価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_合計売価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_合計売価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_摘要() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_摘要Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_摘要' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_摘要Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_バーコード() As Byte()
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_バーコードColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_バーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_バーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_発注担当者コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_発注担当者コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_発注担当者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_発注担当者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_発注担当者名() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_発注担当者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_発注担当者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_発注担当者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_発注承認者コード() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.F_発注承認者コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'F_発注承認者コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.F_発注承認者コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_納入場所() As String
            Get
                Try 
                    Return CType(Me(Me.table実績_talrotro.H_納入場所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績_talrotro' にある列 'H_納入場所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.table実績_talrotro.H_納入場所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.百貨店企業ＧＬＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table実績_talrotro.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.仕入企業ＧＬＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table実績_talrotro.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is送受信ステータスNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.送受信ステータスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set送受信ステータスNull()
            Me(Me.table実績_talrotro.送受信ステータスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isダラー単品区分Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.ダラー単品区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setダラー単品区分Null()
            Me(Me.table実績_talrotro.ダラー単品区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is販売場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.販売場所コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set販売場所コードNull()
            Me(Me.table実績_talrotro.販売場所コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is発注形態Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.発注形態Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set発注形態Null()
            Me(Me.table実績_talrotro.発注形態Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.税区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set税区分Null()
            Me(Me.table実績_talrotro.税区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is商品カテゴリーNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.商品カテゴリーColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set商品カテゴリーNull()
            Me(Me.table実績_talrotro.商品カテゴリーColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_帳票名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_帳票名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_帳票名Null()
            Me(Me.table実績_talrotro.H_帳票名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_仕入企業コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_仕入企業コードNull()
            Me(Me.table実績_talrotro.H_仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_仕入企業名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_仕入企業名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_仕入企業名Null()
            Me(Me.table実績_talrotro.H_仕入企業名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_発注伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注伝票番号Null()
            Me(Me.table実績_talrotro.H_発注伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_仕入伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_仕入伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_仕入伝票番号Null()
            Me(Me.table実績_talrotro.H_仕入伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_SCM番号Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_SCM番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_SCM番号Null()
            Me(Me.table実績_talrotro.H_SCM番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_御担当Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_御担当Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_御担当Null()
            Me(Me.table実績_talrotro.H_御担当Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_承認1Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_承認1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_承認1Null()
            Me(Me.table実績_talrotro.H_承認1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_承認2Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_承認2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_承認2Null()
            Me(Me.table実績_talrotro.H_承認2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_承認3Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_承認3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_承認3Null()
            Me(Me.table実績_talrotro.H_承認3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_店舗Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_店舗Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_店舗Null()
            Me(Me.table実績_talrotro.H_店舗Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_店舗名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_店舗名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_店舗名Null()
            Me(Me.table実績_talrotro.H_店舗名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_売場コードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_売場コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_売場コードNull()
            Me(Me.table実績_talrotro.H_売場コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_品番Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_品番Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_品番Null()
            Me(Me.table実績_talrotro.H_品番Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_ブランドNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_ブランドColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_ブランドNull()
            Me(Me.table実績_talrotro.H_ブランドColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_アイテム1Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_アイテム1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_アイテム1Null()
            Me(Me.table実績_talrotro.H_アイテム1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_仕入コードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_仕入コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_仕入コードNull()
            Me(Me.table実績_talrotro.H_仕入コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_税区分1Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_税区分1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_税区分1Null()
            Me(Me.table実績_talrotro.H_税区分1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_税区分2Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_税区分2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_税区分2Null()
            Me(Me.table実績_talrotro.H_税区分2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_税区分3Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_税区分3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_税区分3Null()
            Me(Me.table実績_talrotro.H_税区分3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_税区分4Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_税区分4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_税区分4Null()
            Me(Me.table実績_talrotro.H_税区分4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注日Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_発注日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注日Null()
            Me(Me.table実績_talrotro.H_発注日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_納品日Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_納品日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_納品日Null()
            Me(Me.table実績_talrotro.H_納品日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_計上日Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_計上日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_計上日Null()
            Me(Me.table実績_talrotro.H_計上日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_売場名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_売場名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_売場名Null()
            Me(Me.table実績_talrotro.H_売場名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_担当者コードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_担当者コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_担当者コードNull()
            Me(Me.table実績_talrotro.H_担当者コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_担当者名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_担当者名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_担当者名Null()
            Me(Me.table実績_talrotro.H_担当者名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_行Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_行Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_行Null()
            Me(Me.table実績_talrotro.M_行Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_JANNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_JANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_JANNull()
            Me(Me.table実績_talrotro.M_JANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_品名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_品名Null()
            Me(Me.table実績_talrotro.M_品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_入数Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_入数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_入数Null()
            Me(Me.table実績_talrotro.M_入数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_ケースNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_ケースColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_ケースNull()
            Me(Me.table実績_talrotro.M_ケースColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_メーカー略称Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_メーカー略称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_メーカー略称Null()
            Me(Me.table実績_talrotro.M_メーカー略称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_メーカー記号Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_メーカー記号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_メーカー記号Null()
            Me(Me.table実績_talrotro.M_メーカー記号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_規格Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_規格Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_規格Null()
            Me(Me.table実績_talrotro.M_規格Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_メーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_メーカーサイズコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_メーカーサイズコードNull()
            Me(Me.table実績_talrotro.M_メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_メーカーサイズ名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_メーカーサイズ名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_メーカーサイズ名Null()
            Me(Me.table実績_talrotro.M_メーカーサイズ名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_型番Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_型番Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_型番Null()
            Me(Me.table実績_talrotro.M_型番Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_アイテム2コードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_アイテム2コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_アイテム2コードNull()
            Me(Me.table実績_talrotro.M_アイテム2コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_アイテム2名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_アイテム2名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_アイテム2名Null()
            Me(Me.table実績_talrotro.M_アイテム2名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_メーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_メーカーカラーコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_メーカーカラーコードNull()
            Me(Me.table実績_talrotro.M_メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_メーカーカラー名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_メーカーカラー名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_メーカーカラー名Null()
            Me(Me.table実績_talrotro.M_メーカーカラー名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_数量Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_数量Null()
            Me(Me.table実績_talrotro.M_数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_数量編集Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_数量編集Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_数量編集Null()
            Me(Me.table実績_talrotro.M_数量編集Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_原単価Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_原単価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_原単価Null()
            Me(Me.table実績_talrotro.M_原単価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_売単価Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_売単価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_売単価Null()
            Me(Me.table実績_talrotro.M_売単価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_原価Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_原価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_原価Null()
            Me(Me.table実績_talrotro.M_原価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_売価Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.M_売価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_売価Null()
            Me(Me.table実績_talrotro.M_売価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_合計数量Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_合計数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_合計数量Null()
            Me(Me.table実績_talrotro.F_合計数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_合計数量編集Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_合計数量編集Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_合計数量編集Null()
            Me(Me.table実績_talrotro.F_合計数量編集Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_合計原価Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_合計原価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_合計原価Null()
            Me(Me.table実績_talrotro.F_合計原価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_合計売価Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_合計売価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_合計売価Null()
            Me(Me.table実績_talrotro.F_合計売価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_摘要Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_摘要Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_摘要Null()
            Me(Me.table実績_talrotro.F_摘要Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_バーコードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_バーコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_バーコードNull()
            Me(Me.table実績_talrotro.F_バーコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_発注担当者コードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_発注担当者コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_発注担当者コードNull()
            Me(Me.table実績_talrotro.F_発注担当者コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_発注担当者名Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_発注担当者名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_発注担当者名Null()
            Me(Me.table実績_talrotro.F_発注担当者名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_発注承認者コードNull() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.F_発注承認者コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_発注承認者コードNull()
            Me(Me.table実績_talrotro.F_発注承認者コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_納入場所Null() As Boolean
            Return Me.IsNull(Me.table実績_talrotro.H_納入場所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_納入場所Null()
            Me(Me.table実績_talrotro.H_納入場所Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class 実績_そごう西武RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As 実績_そごう西武Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As 実績_そごう西武Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As 実績_そごう西武Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
