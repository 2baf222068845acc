Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDao"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsDao
    Inherits Global.System.Data.DataSet
    
    Private tableRALVIRO As RALVIRODataTable
    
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
            If (Not (ds.Tables("RALVIRO")) Is Nothing) Then
                MyBase.Tables.Add(New RALVIRODataTable(ds.Tables("RALVIRO")))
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
    Public ReadOnly Property RALVIRO() As RALVIRODataTable
        Get
            Return Me.tableRALVIRO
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
            If (Not (ds.Tables("RALVIRO")) Is Nothing) Then
                MyBase.Tables.Add(New RALVIRODataTable(ds.Tables("RALVIRO")))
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
        Me.tableRALVIRO = CType(MyBase.Tables("RALVIRO"),RALVIRODataTable)
        If (initTable = true) Then
            If (Not (Me.tableRALVIRO) Is Nothing) Then
                Me.tableRALVIRO.InitVars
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
        Me.tableRALVIRO = New RALVIRODataTable()
        MyBase.Tables.Add(Me.tableRALVIRO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRALVIRO() As Boolean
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
    Public Delegate Sub RALVIRORowChangeEventHandler(ByVal sender As Object, ByVal e As RALVIRORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RALVIRODataTable
        Inherits Global.System.Data.TypedTableBase(Of RALVIRORow)
        
        Private columnH_仕入企業名 As Global.System.Data.DataColumn
        
        Private columnH_仕入企業コード As Global.System.Data.DataColumn
        
        Private columnH_百貨店企業ＧＬＮ As Global.System.Data.DataColumn
        
        Private columnH_納入先ＧＬＮ As Global.System.Data.DataColumn
        
        Private columnH_品別番号 As Global.System.Data.DataColumn
        
        Private columnH_仕入区分名称 As Global.System.Data.DataColumn
        
        Private columnH_税区分 As Global.System.Data.DataColumn
        
        Private columnH_税率 As Global.System.Data.DataColumn
        
        Private columnH_発注日 As Global.System.Data.DataColumn
        
        Private columnH_発注伝票番号 As Global.System.Data.DataColumn
        
        Private columnH_発注伝票発注数量合計 As Global.System.Data.DataColumn
        
        Private columnH_発注伝票原価金額合計 As Global.System.Data.DataColumn
        
        Private columnH_発注伝票売価金額合計 As Global.System.Data.DataColumn
        
        Private columnH_発注伝票原価消費税金額合計 As Global.System.Data.DataColumn
        
        Private columnH_納品予定日 As Global.System.Data.DataColumn
        
        Private columnH_直接納品場所名 As Global.System.Data.DataColumn
        
        Private columnH_店出場所コード As Global.System.Data.DataColumn
        
        Private columnH_店出場所名 As Global.System.Data.DataColumn
        
        Private columnM_発注伝票行番号 As Global.System.Data.DataColumn
        
        Private columnM_商品コード_ＧＴＩＮ As Global.System.Data.DataColumn
        
        Private columnM_取引先型番 As Global.System.Data.DataColumn
        
        Private columnM_メーカーカラーコード As Global.System.Data.DataColumn
        
        Private columnM_メーカーサイズコード As Global.System.Data.DataColumn
        
        Private columnM_百貨店商品コード As Global.System.Data.DataColumn
        
        Private columnM_取引条件コード As Global.System.Data.DataColumn
        
        Private columnM_商品名称 As Global.System.Data.DataColumn
        
        Private columnM_発注数量 As Global.System.Data.DataColumn
        
        Private columnM_原価金額 As Global.System.Data.DataColumn
        
        Private columnM_売価金額 As Global.System.Data.DataColumn
        
        Private columnM_原価率 As Global.System.Data.DataColumn
        
        Private columnT_店舗コード As Global.System.Data.DataColumn
        
        Private columnT_店舗名称 As Global.System.Data.DataColumn
        
        Private columnM_売場名称 As Global.System.Data.DataColumn
        
        Private columnZ_税区分 As Global.System.Data.DataColumn
        
        Private columnF_バーコード As Global.System.Data.DataColumn
        
        Private columnH_百貨店企業コード As Global.System.Data.DataColumn
        
        Private columnH_売価消費税金額合計 As Global.System.Data.DataColumn
        
        Private columnM_仕入伝票番号 As Global.System.Data.DataColumn
        
        Private columnM_原単価 As Global.System.Data.DataColumn
        
        Private columnM_売単価 As Global.System.Data.DataColumn
        
        Private columnH_店出予定日 As Global.System.Data.DataColumn
        
        Private columnH_発注担当者名 As Global.System.Data.DataColumn
        
        Private columnH_発注担当電話番号 As Global.System.Data.DataColumn
        
        Private columnH_発注メモ As Global.System.Data.DataColumn
        
        Private columnX_FLAG As Global.System.Data.DataColumn
        
        Private columnX_INDEX As Global.System.Data.DataColumn
        
        Private columnH_伝票番号 As Global.System.Data.DataColumn
        
        Private columnX_FLAG1 As Global.System.Data.DataColumn
        
        Private columnX_INDEX1 As Global.System.Data.DataColumn
        
        Private columnH_ダラー単品区分 As Global.System.Data.DataColumn
        
        Private columnH_初回作成日 As Global.System.Data.DataColumn
        
        Private columnTOTAL_PAGE As Global.System.Data.DataColumn
        
        Private columnPAGE_NUM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RALVIRO"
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
        Public ReadOnly Property H_仕入企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入企業名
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
        Public ReadOnly Property H_百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_百貨店企業ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_納入先ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_納入先ＧＬＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_品別番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_仕入区分名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入区分名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_税区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_税率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_税率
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
        Public ReadOnly Property H_発注伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注伝票番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注伝票発注数量合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注伝票発注数量合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注伝票原価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注伝票原価金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注伝票売価金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注伝票売価金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注伝票原価消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注伝票原価消費税金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_納品予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_納品予定日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_直接納品場所名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_直接納品場所名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_店出場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_店出場所コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_店出場所名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_店出場所名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_発注伝票行番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_発注伝票行番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_商品コード_ＧＴＩＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_商品コード_ＧＴＩＮ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_取引先型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_取引先型番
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
        Public ReadOnly Property M_メーカーサイズコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_メーカーサイズコード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_百貨店商品コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_取引条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_取引条件コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_商品名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_商品名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_発注数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_発注数量
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_原価金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_原価金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_売価金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_売価金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_原価率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_原価率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property T_店舗コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_店舗コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property T_店舗名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_店舗名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_売場名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_売場名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Z_税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZ_税区分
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
        Public ReadOnly Property H_百貨店企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_百貨店企業コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_売価消費税金額合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_売価消費税金額合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property M_仕入伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_仕入伝票番号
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
        Public ReadOnly Property H_店出予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_店出予定日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注担当者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注担当電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注担当電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_発注メモColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注メモ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property X_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_FLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property X_INDEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_INDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_伝票番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property X_FLAG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_FLAG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property X_INDEX1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnX_INDEX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_ダラー単品区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_ダラー単品区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property H_初回作成日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_初回作成日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTAL_PAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_PAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PAGE_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_NUM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RALVIRORow
            Get
                Return CType(Me.Rows(index),RALVIRORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RALVIRORowChanging As RALVIRORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RALVIRORowChanged As RALVIRORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RALVIRORowDeleting As RALVIRORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RALVIRORowDeleted As RALVIRORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRALVIRORow(ByVal row As RALVIRORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRALVIRORow( _
                    ByVal H_仕入企業名 As String,  _
                    ByVal H_仕入企業コード As String,  _
                    ByVal H_百貨店企業ＧＬＮ As String,  _
                    ByVal H_納入先ＧＬＮ As String,  _
                    ByVal H_品別番号 As String,  _
                    ByVal H_仕入区分名称 As String,  _
                    ByVal H_税区分 As String,  _
                    ByVal H_税率 As Decimal,  _
                    ByVal H_発注日 As Date,  _
                    ByVal H_発注伝票番号 As String,  _
                    ByVal H_発注伝票発注数量合計 As Decimal,  _
                    ByVal H_発注伝票原価金額合計 As Decimal,  _
                    ByVal H_発注伝票売価金額合計 As Decimal,  _
                    ByVal H_発注伝票原価消費税金額合計 As Decimal,  _
                    ByVal H_納品予定日 As Date,  _
                    ByVal H_直接納品場所名 As String,  _
                    ByVal H_店出場所コード As String,  _
                    ByVal H_店出場所名 As String,  _
                    ByVal M_発注伝票行番号 As Short,  _
                    ByVal M_商品コード_ＧＴＩＮ As String,  _
                    ByVal M_取引先型番 As String,  _
                    ByVal M_メーカーカラーコード As String,  _
                    ByVal M_メーカーサイズコード As String,  _
                    ByVal M_百貨店商品コード As String,  _
                    ByVal M_取引条件コード As String,  _
                    ByVal M_商品名称 As String,  _
                    ByVal M_発注数量 As Decimal,  _
                    ByVal M_原価金額 As Double,  _
                    ByVal M_売価金額 As Double,  _
                    ByVal M_原価率 As Double,  _
                    ByVal T_店舗コード As String,  _
                    ByVal T_店舗名称 As String,  _
                    ByVal M_売場名称 As String,  _
                    ByVal Z_税区分 As String,  _
                    ByVal F_バーコード() As Byte,  _
                    ByVal H_百貨店企業コード As String,  _
                    ByVal H_売価消費税金額合計 As Decimal,  _
                    ByVal M_仕入伝票番号 As String,  _
                    ByVal M_原単価 As Decimal,  _
                    ByVal M_売単価 As Decimal,  _
                    ByVal H_店出予定日 As Date,  _
                    ByVal H_発注担当者名 As String,  _
                    ByVal H_発注担当電話番号 As String,  _
                    ByVal H_発注メモ As String,  _
                    ByVal X_FLAG As Short,  _
                    ByVal X_INDEX As Short,  _
                    ByVal H_伝票番号 As String,  _
                    ByVal X_FLAG1() As Byte,  _
                    ByVal X_INDEX1() As Byte,  _
                    ByVal H_ダラー単品区分 As String,  _
                    ByVal H_初回作成日 As Date,  _
                    ByVal TOTAL_PAGE As Integer,  _
                    ByVal PAGE_NUM As Integer) As RALVIRORow
            Dim rowRALVIRORow As RALVIRORow = CType(Me.NewRow,RALVIRORow)
            Dim columnValuesArray() As Object = New Object() {H_仕入企業名, H_仕入企業コード, H_百貨店企業ＧＬＮ, H_納入先ＧＬＮ, H_品別番号, H_仕入区分名称, H_税区分, H_税率, H_発注日, H_発注伝票番号, H_発注伝票発注数量合計, H_発注伝票原価金額合計, H_発注伝票売価金額合計, H_発注伝票原価消費税金額合計, H_納品予定日, H_直接納品場所名, H_店出場所コード, H_店出場所名, M_発注伝票行番号, M_商品コード_ＧＴＩＮ, M_取引先型番, M_メーカーカラーコード, M_メーカーサイズコード, M_百貨店商品コード, M_取引条件コード, M_商品名称, M_発注数量, M_原価金額, M_売価金額, M_原価率, T_店舗コード, T_店舗名称, M_売場名称, Z_税区分, F_バーコード, H_百貨店企業コード, H_売価消費税金額合計, M_仕入伝票番号, M_原単価, M_売単価, H_店出予定日, H_発注担当者名, H_発注担当電話番号, H_発注メモ, X_FLAG, X_INDEX, H_伝票番号, X_FLAG1, X_INDEX1, H_ダラー単品区分, H_初回作成日, TOTAL_PAGE, PAGE_NUM}
            rowRALVIRORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRALVIRORow)
            Return rowRALVIRORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RALVIRODataTable = CType(MyBase.Clone,RALVIRODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RALVIRODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnH_仕入企業名 = MyBase.Columns("H_仕入企業名")
            Me.columnH_仕入企業コード = MyBase.Columns("H_仕入企業コード")
            Me.columnH_百貨店企業ＧＬＮ = MyBase.Columns("H_百貨店企業ＧＬＮ")
            Me.columnH_納入先ＧＬＮ = MyBase.Columns("H_納入先ＧＬＮ")
            Me.columnH_品別番号 = MyBase.Columns("H_品別番号")
            Me.columnH_仕入区分名称 = MyBase.Columns("H_仕入区分名称")
            Me.columnH_税区分 = MyBase.Columns("H_税区分")
            Me.columnH_税率 = MyBase.Columns("H_税率")
            Me.columnH_発注日 = MyBase.Columns("H_発注日")
            Me.columnH_発注伝票番号 = MyBase.Columns("H_発注伝票番号")
            Me.columnH_発注伝票発注数量合計 = MyBase.Columns("H_発注伝票発注数量合計")
            Me.columnH_発注伝票原価金額合計 = MyBase.Columns("H_発注伝票原価金額合計")
            Me.columnH_発注伝票売価金額合計 = MyBase.Columns("H_発注伝票売価金額合計")
            Me.columnH_発注伝票原価消費税金額合計 = MyBase.Columns("H_発注伝票原価消費税金額合計")
            Me.columnH_納品予定日 = MyBase.Columns("H_納品予定日")
            Me.columnH_直接納品場所名 = MyBase.Columns("H_直接納品場所名")
            Me.columnH_店出場所コード = MyBase.Columns("H_店出場所コード")
            Me.columnH_店出場所名 = MyBase.Columns("H_店出場所名")
            Me.columnM_発注伝票行番号 = MyBase.Columns("M_発注伝票行番号")
            Me.columnM_商品コード_ＧＴＩＮ = MyBase.Columns("M_商品コード_ＧＴＩＮ")
            Me.columnM_取引先型番 = MyBase.Columns("M_取引先型番")
            Me.columnM_メーカーカラーコード = MyBase.Columns("M_メーカーカラーコード")
            Me.columnM_メーカーサイズコード = MyBase.Columns("M_メーカーサイズコード")
            Me.columnM_百貨店商品コード = MyBase.Columns("M_百貨店商品コード")
            Me.columnM_取引条件コード = MyBase.Columns("M_取引条件コード")
            Me.columnM_商品名称 = MyBase.Columns("M_商品名称")
            Me.columnM_発注数量 = MyBase.Columns("M_発注数量")
            Me.columnM_原価金額 = MyBase.Columns("M_原価金額")
            Me.columnM_売価金額 = MyBase.Columns("M_売価金額")
            Me.columnM_原価率 = MyBase.Columns("M_原価率")
            Me.columnT_店舗コード = MyBase.Columns("T_店舗コード")
            Me.columnT_店舗名称 = MyBase.Columns("T_店舗名称")
            Me.columnM_売場名称 = MyBase.Columns("M_売場名称")
            Me.columnZ_税区分 = MyBase.Columns("Z_税区分")
            Me.columnF_バーコード = MyBase.Columns("F_バーコード")
            Me.columnH_百貨店企業コード = MyBase.Columns("H_百貨店企業コード")
            Me.columnH_売価消費税金額合計 = MyBase.Columns("H_売価消費税金額合計")
            Me.columnM_仕入伝票番号 = MyBase.Columns("M_仕入伝票番号")
            Me.columnM_原単価 = MyBase.Columns("M_原単価")
            Me.columnM_売単価 = MyBase.Columns("M_売単価")
            Me.columnH_店出予定日 = MyBase.Columns("H_店出予定日")
            Me.columnH_発注担当者名 = MyBase.Columns("H_発注担当者名")
            Me.columnH_発注担当電話番号 = MyBase.Columns("H_発注担当電話番号")
            Me.columnH_発注メモ = MyBase.Columns("H_発注メモ")
            Me.columnX_FLAG = MyBase.Columns("X_FLAG")
            Me.columnX_INDEX = MyBase.Columns("X_INDEX")
            Me.columnH_伝票番号 = MyBase.Columns("H_伝票番号")
            Me.columnX_FLAG1 = MyBase.Columns("X_FLAG1")
            Me.columnX_INDEX1 = MyBase.Columns("X_INDEX1")
            Me.columnH_ダラー単品区分 = MyBase.Columns("H_ダラー単品区分")
            Me.columnH_初回作成日 = MyBase.Columns("H_初回作成日")
            Me.columnTOTAL_PAGE = MyBase.Columns("TOTAL_PAGE")
            Me.columnPAGE_NUM = MyBase.Columns("PAGE_NUM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnH_仕入企業名 = New Global.System.Data.DataColumn("H_仕入企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入企業名)
            Me.columnH_仕入企業コード = New Global.System.Data.DataColumn("H_仕入企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入企業コード)
            Me.columnH_百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("H_百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_百貨店企業ＧＬＮ)
            Me.columnH_納入先ＧＬＮ = New Global.System.Data.DataColumn("H_納入先ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_納入先ＧＬＮ)
            Me.columnH_品別番号 = New Global.System.Data.DataColumn("H_品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_品別番号)
            Me.columnH_仕入区分名称 = New Global.System.Data.DataColumn("H_仕入区分名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入区分名称)
            Me.columnH_税区分 = New Global.System.Data.DataColumn("H_税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_税区分)
            Me.columnH_税率 = New Global.System.Data.DataColumn("H_税率", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_税率)
            Me.columnH_発注日 = New Global.System.Data.DataColumn("H_発注日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注日)
            Me.columnH_発注伝票番号 = New Global.System.Data.DataColumn("H_発注伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注伝票番号)
            Me.columnH_発注伝票発注数量合計 = New Global.System.Data.DataColumn("H_発注伝票発注数量合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注伝票発注数量合計)
            Me.columnH_発注伝票原価金額合計 = New Global.System.Data.DataColumn("H_発注伝票原価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注伝票原価金額合計)
            Me.columnH_発注伝票売価金額合計 = New Global.System.Data.DataColumn("H_発注伝票売価金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注伝票売価金額合計)
            Me.columnH_発注伝票原価消費税金額合計 = New Global.System.Data.DataColumn("H_発注伝票原価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注伝票原価消費税金額合計)
            Me.columnH_納品予定日 = New Global.System.Data.DataColumn("H_納品予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_納品予定日)
            Me.columnH_直接納品場所名 = New Global.System.Data.DataColumn("H_直接納品場所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_直接納品場所名)
            Me.columnH_店出場所コード = New Global.System.Data.DataColumn("H_店出場所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_店出場所コード)
            Me.columnH_店出場所名 = New Global.System.Data.DataColumn("H_店出場所名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_店出場所名)
            Me.columnM_発注伝票行番号 = New Global.System.Data.DataColumn("M_発注伝票行番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_発注伝票行番号)
            Me.columnM_商品コード_ＧＴＩＮ = New Global.System.Data.DataColumn("M_商品コード_ＧＴＩＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_商品コード_ＧＴＩＮ)
            Me.columnM_取引先型番 = New Global.System.Data.DataColumn("M_取引先型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_取引先型番)
            Me.columnM_メーカーカラーコード = New Global.System.Data.DataColumn("M_メーカーカラーコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_メーカーカラーコード)
            Me.columnM_メーカーサイズコード = New Global.System.Data.DataColumn("M_メーカーサイズコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_メーカーサイズコード)
            Me.columnM_百貨店商品コード = New Global.System.Data.DataColumn("M_百貨店商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_百貨店商品コード)
            Me.columnM_取引条件コード = New Global.System.Data.DataColumn("M_取引条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_取引条件コード)
            Me.columnM_商品名称 = New Global.System.Data.DataColumn("M_商品名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_商品名称)
            Me.columnM_発注数量 = New Global.System.Data.DataColumn("M_発注数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_発注数量)
            Me.columnM_原価金額 = New Global.System.Data.DataColumn("M_原価金額", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_原価金額)
            Me.columnM_売価金額 = New Global.System.Data.DataColumn("M_売価金額", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_売価金額)
            Me.columnM_原価率 = New Global.System.Data.DataColumn("M_原価率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_原価率)
            Me.columnT_店舗コード = New Global.System.Data.DataColumn("T_店舗コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_店舗コード)
            Me.columnT_店舗名称 = New Global.System.Data.DataColumn("T_店舗名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_店舗名称)
            Me.columnM_売場名称 = New Global.System.Data.DataColumn("M_売場名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_売場名称)
            Me.columnZ_税区分 = New Global.System.Data.DataColumn("Z_税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZ_税区分)
            Me.columnF_バーコード = New Global.System.Data.DataColumn("F_バーコード", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_バーコード)
            Me.columnH_百貨店企業コード = New Global.System.Data.DataColumn("H_百貨店企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_百貨店企業コード)
            Me.columnH_売価消費税金額合計 = New Global.System.Data.DataColumn("H_売価消費税金額合計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_売価消費税金額合計)
            Me.columnM_仕入伝票番号 = New Global.System.Data.DataColumn("M_仕入伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_仕入伝票番号)
            Me.columnM_原単価 = New Global.System.Data.DataColumn("M_原単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_原単価)
            Me.columnM_売単価 = New Global.System.Data.DataColumn("M_売単価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_売単価)
            Me.columnH_店出予定日 = New Global.System.Data.DataColumn("H_店出予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_店出予定日)
            Me.columnH_発注担当者名 = New Global.System.Data.DataColumn("H_発注担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注担当者名)
            Me.columnH_発注担当電話番号 = New Global.System.Data.DataColumn("H_発注担当電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注担当電話番号)
            Me.columnH_発注メモ = New Global.System.Data.DataColumn("H_発注メモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注メモ)
            Me.columnX_FLAG = New Global.System.Data.DataColumn("X_FLAG", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX_FLAG)
            Me.columnX_INDEX = New Global.System.Data.DataColumn("X_INDEX", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX_INDEX)
            Me.columnH_伝票番号 = New Global.System.Data.DataColumn("H_伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_伝票番号)
            Me.columnX_FLAG1 = New Global.System.Data.DataColumn("X_FLAG1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX_FLAG1)
            Me.columnX_INDEX1 = New Global.System.Data.DataColumn("X_INDEX1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnX_INDEX1)
            Me.columnH_ダラー単品区分 = New Global.System.Data.DataColumn("H_ダラー単品区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_ダラー単品区分)
            Me.columnH_初回作成日 = New Global.System.Data.DataColumn("H_初回作成日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_初回作成日)
            Me.columnTOTAL_PAGE = New Global.System.Data.DataColumn("TOTAL_PAGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_PAGE)
            Me.columnPAGE_NUM = New Global.System.Data.DataColumn("PAGE_NUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_NUM)
            Me.columnH_仕入企業名.MaxLength = 30
            Me.columnH_仕入企業コード.MaxLength = 6
            Me.columnH_百貨店企業ＧＬＮ.MaxLength = 13
            Me.columnH_納入先ＧＬＮ.MaxLength = 13
            Me.columnH_品別番号.MaxLength = 10
            Me.columnH_仕入区分名称.MaxLength = 10
            Me.columnH_税区分.MaxLength = 1
            Me.columnH_発注伝票番号.MaxLength = 13
            Me.columnH_直接納品場所名.MaxLength = 30
            Me.columnH_店出場所コード.MaxLength = 13
            Me.columnH_店出場所名.MaxLength = 30
            Me.columnM_商品コード_ＧＴＩＮ.MaxLength = 14
            Me.columnM_取引先型番.MaxLength = 30
            Me.columnM_メーカーカラーコード.MaxLength = 10
            Me.columnM_メーカーサイズコード.MaxLength = 10
            Me.columnM_百貨店商品コード.MaxLength = 20
            Me.columnM_取引条件コード.MaxLength = 10
            Me.columnM_商品名称.MaxLength = 50
            Me.columnT_店舗コード.MaxLength = 13
            Me.columnT_店舗名称.MaxLength = 30
            Me.columnM_売場名称.MaxLength = 30
            Me.columnZ_税区分.MaxLength = 50
            Me.columnH_百貨店企業コード.MaxLength = 3
            Me.columnM_仕入伝票番号.MaxLength = 13
            Me.columnH_発注担当者名.MaxLength = 15
            Me.columnH_発注担当電話番号.MaxLength = 10
            Me.columnH_発注メモ.MaxLength = 60
            Me.columnH_伝票番号.MaxLength = 13
            Me.columnX_FLAG1.ReadOnly = true
            Me.columnX_FLAG1.Caption = "X_FLAG"
            Me.columnX_INDEX1.ReadOnly = true
            Me.columnX_INDEX1.Caption = "X_INDEX"
            Me.columnH_ダラー単品区分.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRALVIRORow() As RALVIRORow
            Return CType(Me.NewRow,RALVIRORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RALVIRORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RALVIRORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RALVIRORowChangedEvent) Is Nothing) Then
                RaiseEvent RALVIRORowChanged(Me, New RALVIRORowChangeEvent(CType(e.Row,RALVIRORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RALVIRORowChangingEvent) Is Nothing) Then
                RaiseEvent RALVIRORowChanging(Me, New RALVIRORowChangeEvent(CType(e.Row,RALVIRORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RALVIRORowDeletedEvent) Is Nothing) Then
                RaiseEvent RALVIRORowDeleted(Me, New RALVIRORowChangeEvent(CType(e.Row,RALVIRORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RALVIRORowDeletingEvent) Is Nothing) Then
                RaiseEvent RALVIRORowDeleting(Me, New RALVIRORowChangeEvent(CType(e.Row,RALVIRORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRALVIRORow(ByVal row As RALVIRORow)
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
            attribute2.FixedValue = "RALVIRODataTable"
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
        
        Private Sub RALVIRODataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.TOTAL_PAGEColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RALVIRORow
        Inherits Global.System.Data.DataRow
        
        Private tableRALVIRO As RALVIRODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRALVIRO = CType(Me.Table,RALVIRODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_仕入企業名() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_仕入企業名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_仕入企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_仕入企業名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_仕入企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_仕入企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_仕入企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_百貨店企業ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_百貨店企業ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_百貨店企業ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_納入先ＧＬＮ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_納入先ＧＬＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_納入先ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_納入先ＧＬＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_品別番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_品別番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_品別番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_品別番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_仕入区分名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_仕入区分名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_仕入区分名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_仕入区分名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_税区分() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_税区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_税率() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_税率Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_税率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_税率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注伝票発注数量合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注伝票発注数量合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注伝票発注数量合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注伝票発注数量合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注伝票原価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注伝票原価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注伝票原価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注伝票原価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注伝票売価金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注伝票売価金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注伝票売価金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注伝票売価金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注伝票原価消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注伝票原価消費税金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注伝票原価消費税金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注伝票原価消費税金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_納品予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_納品予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_納品予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_納品予定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_直接納品場所名() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_直接納品場所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_直接納品場所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_直接納品場所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_店出場所コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_店出場所コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_店出場所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_店出場所コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_店出場所名() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_店出場所名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_店出場所名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_店出場所名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_発注伝票行番号() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_発注伝票行番号Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_発注伝票行番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_発注伝票行番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_商品コード_ＧＴＩＮ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_商品コード_ＧＴＩＮColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_商品コード_ＧＴＩＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_商品コード_ＧＴＩＮColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_取引先型番() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_取引先型番Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_取引先型番' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_取引先型番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_メーカーカラーコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_メーカーカラーコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_メーカーカラーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_メーカーカラーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_メーカーサイズコード() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_メーカーサイズコードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_メーカーサイズコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_メーカーサイズコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_百貨店商品コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_百貨店商品コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_百貨店商品コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_取引条件コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_取引条件コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_取引条件コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_商品名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_商品名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_商品名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_商品名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_発注数量() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_発注数量Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_発注数量' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_発注数量Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_原価金額() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_原価金額Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_原価金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_原価金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_売価金額() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_売価金額Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_売価金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_売価金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_原価率() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_原価率Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_原価率' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_原価率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T_店舗コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.T_店舗コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'T_店舗コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.T_店舗コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T_店舗名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.T_店舗名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'T_店舗名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.T_店舗名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_売場名称() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_売場名称Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_売場名称' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_売場名称Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Z_税区分() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.Z_税区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'Z_税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.Z_税区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F_バーコード() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.F_バーコードColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'F_バーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.F_バーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_百貨店企業コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_百貨店企業コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_百貨店企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_百貨店企業コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_売価消費税金額合計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_売価消費税金額合計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_売価消費税金額合計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_売価消費税金額合計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_仕入伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_仕入伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_仕入伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_仕入伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_原単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_原単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_原単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_原単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property M_売単価() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.M_売単価Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'M_売単価' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.M_売単価Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_店出予定日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_店出予定日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_店出予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_店出予定日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注担当者名() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注担当者名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注担当者名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注担当者名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注担当電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注担当電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注担当電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注担当電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_発注メモ() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_発注メモColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_発注メモ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_発注メモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property X_FLAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.X_FLAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'X_FLAG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.X_FLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property X_INDEX() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.X_INDEXColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'X_INDEX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.X_INDEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_伝票番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_伝票番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_伝票番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property X_FLAG1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.X_FLAG1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'X_FLAG1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.X_FLAG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property X_INDEX1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.X_INDEX1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'X_INDEX1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.X_INDEX1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_ダラー単品区分() As String
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_ダラー単品区分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_ダラー単品区分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_ダラー単品区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H_初回作成日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.H_初回作成日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'H_初回作成日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.H_初回作成日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTAL_PAGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.TOTAL_PAGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'TOTAL_PAGE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.TOTAL_PAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAGE_NUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRALVIRO.PAGE_NUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'RALVIRO' にある列 'PAGE_NUM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableRALVIRO.PAGE_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_仕入企業名Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_仕入企業名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_仕入企業名Null()
            Me(Me.tableRALVIRO.H_仕入企業名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_仕入企業コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_仕入企業コードNull()
            Me(Me.tableRALVIRO.H_仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_百貨店企業ＧＬＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_百貨店企業ＧＬＮNull()
            Me(Me.tableRALVIRO.H_百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_納入先ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_納入先ＧＬＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_納入先ＧＬＮNull()
            Me(Me.tableRALVIRO.H_納入先ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_品別番号Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_品別番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_品別番号Null()
            Me(Me.tableRALVIRO.H_品別番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_仕入区分名称Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_仕入区分名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_仕入区分名称Null()
            Me(Me.tableRALVIRO.H_仕入区分名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_税区分Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_税区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_税区分Null()
            Me(Me.tableRALVIRO.H_税区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_税率Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_税率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_税率Null()
            Me(Me.tableRALVIRO.H_税率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注日Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注日Null()
            Me(Me.tableRALVIRO.H_発注日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注伝票番号Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注伝票番号Null()
            Me(Me.tableRALVIRO.H_発注伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注伝票発注数量合計Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注伝票発注数量合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注伝票発注数量合計Null()
            Me(Me.tableRALVIRO.H_発注伝票発注数量合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注伝票原価金額合計Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注伝票原価金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注伝票原価金額合計Null()
            Me(Me.tableRALVIRO.H_発注伝票原価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注伝票売価金額合計Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注伝票売価金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注伝票売価金額合計Null()
            Me(Me.tableRALVIRO.H_発注伝票売価金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注伝票原価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注伝票原価消費税金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注伝票原価消費税金額合計Null()
            Me(Me.tableRALVIRO.H_発注伝票原価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_納品予定日Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_納品予定日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_納品予定日Null()
            Me(Me.tableRALVIRO.H_納品予定日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_直接納品場所名Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_直接納品場所名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_直接納品場所名Null()
            Me(Me.tableRALVIRO.H_直接納品場所名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_店出場所コードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_店出場所コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_店出場所コードNull()
            Me(Me.tableRALVIRO.H_店出場所コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_店出場所名Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_店出場所名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_店出場所名Null()
            Me(Me.tableRALVIRO.H_店出場所名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_発注伝票行番号Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_発注伝票行番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_発注伝票行番号Null()
            Me(Me.tableRALVIRO.M_発注伝票行番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_商品コード_ＧＴＩＮNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_商品コード_ＧＴＩＮColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_商品コード_ＧＴＩＮNull()
            Me(Me.tableRALVIRO.M_商品コード_ＧＴＩＮColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_取引先型番Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_取引先型番Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_取引先型番Null()
            Me(Me.tableRALVIRO.M_取引先型番Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_メーカーカラーコードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_メーカーカラーコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_メーカーカラーコードNull()
            Me(Me.tableRALVIRO.M_メーカーカラーコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_メーカーサイズコードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_メーカーサイズコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_メーカーサイズコードNull()
            Me(Me.tableRALVIRO.M_メーカーサイズコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_百貨店商品コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_百貨店商品コードNull()
            Me(Me.tableRALVIRO.M_百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_取引条件コードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_取引条件コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_取引条件コードNull()
            Me(Me.tableRALVIRO.M_取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_商品名称Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_商品名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_商品名称Null()
            Me(Me.tableRALVIRO.M_商品名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_発注数量Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_発注数量Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_発注数量Null()
            Me(Me.tableRALVIRO.M_発注数量Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_原価金額Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_原価金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_原価金額Null()
            Me(Me.tableRALVIRO.M_原価金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_売価金額Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_売価金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_売価金額Null()
            Me(Me.tableRALVIRO.M_売価金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_原価率Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_原価率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_原価率Null()
            Me(Me.tableRALVIRO.M_原価率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsT_店舗コードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.T_店舗コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetT_店舗コードNull()
            Me(Me.tableRALVIRO.T_店舗コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsT_店舗名称Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.T_店舗名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetT_店舗名称Null()
            Me(Me.tableRALVIRO.T_店舗名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_売場名称Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_売場名称Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_売場名称Null()
            Me(Me.tableRALVIRO.M_売場名称Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZ_税区分Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.Z_税区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZ_税区分Null()
            Me(Me.tableRALVIRO.Z_税区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF_バーコードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.F_バーコードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF_バーコードNull()
            Me(Me.tableRALVIRO.F_バーコードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_百貨店企業コードNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_百貨店企業コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_百貨店企業コードNull()
            Me(Me.tableRALVIRO.H_百貨店企業コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_売価消費税金額合計Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_売価消費税金額合計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_売価消費税金額合計Null()
            Me(Me.tableRALVIRO.H_売価消費税金額合計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_仕入伝票番号Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_仕入伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_仕入伝票番号Null()
            Me(Me.tableRALVIRO.M_仕入伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_原単価Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_原単価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_原単価Null()
            Me(Me.tableRALVIRO.M_原単価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsM_売単価Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.M_売単価Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetM_売単価Null()
            Me(Me.tableRALVIRO.M_売単価Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_店出予定日Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_店出予定日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_店出予定日Null()
            Me(Me.tableRALVIRO.H_店出予定日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注担当者名Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注担当者名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注担当者名Null()
            Me(Me.tableRALVIRO.H_発注担当者名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注担当電話番号Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注担当電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注担当電話番号Null()
            Me(Me.tableRALVIRO.H_発注担当電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_発注メモNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_発注メモColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_発注メモNull()
            Me(Me.tableRALVIRO.H_発注メモColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsX_FLAGNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.X_FLAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetX_FLAGNull()
            Me(Me.tableRALVIRO.X_FLAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsX_INDEXNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.X_INDEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetX_INDEXNull()
            Me(Me.tableRALVIRO.X_INDEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_伝票番号Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_伝票番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_伝票番号Null()
            Me(Me.tableRALVIRO.H_伝票番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsX_FLAG1Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.X_FLAG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetX_FLAG1Null()
            Me(Me.tableRALVIRO.X_FLAG1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsX_INDEX1Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.X_INDEX1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetX_INDEX1Null()
            Me(Me.tableRALVIRO.X_INDEX1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_ダラー単品区分Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_ダラー単品区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_ダラー単品区分Null()
            Me(Me.tableRALVIRO.H_ダラー単品区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsH_初回作成日Null() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.H_初回作成日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetH_初回作成日Null()
            Me(Me.tableRALVIRO.H_初回作成日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTOTAL_PAGENull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.TOTAL_PAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTOTAL_PAGENull()
            Me(Me.tableRALVIRO.TOTAL_PAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAGE_NUMNull() As Boolean
            Return Me.IsNull(Me.tableRALVIRO.PAGE_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAGE_NUMNull()
            Me(Me.tableRALVIRO.PAGE_NUMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class RALVIRORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RALVIRORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As RALVIRORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As RALVIRORow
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
