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

    Private table実績 As 実績DataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("実績")) Is Nothing) Then
                MyBase.Tables.Add(New 実績DataTable(ds.Tables("実績")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property 実績() As 実績DataTable
        Get
            Return Me.table実績
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDao = CType(MyBase.Clone, dsDao)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("実績")) Is Nothing) Then
                MyBase.Tables.Add(New 実績DataTable(ds.Tables("実績")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.table実績 = CType(MyBase.Tables("実績"), 実績DataTable)
        If (initTable = True) Then
            If (Not (Me.table実績) Is Nothing) Then
                Me.table実績.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "dsDao"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDao.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table実績 = New 実績DataTable()
        MyBase.Tables.Add(Me.table実績)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Function ShouldSerialize実績() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Delegate Sub 実績RowChangeEventHandler(ByVal sender As Object, ByVal e As 実績RowChangeEvent)

    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class 実績DataTable
        Inherits Global.System.Data.TypedTableBase(Of 実績Row)

        Private column百貨店企業ＧＬＮ As Global.System.Data.DataColumn

        Private column仕入企業ＧＬＮ As Global.System.Data.DataColumn

        Private column販売場所コード As Global.System.Data.DataColumn

        Private column発注形態 As Global.System.Data.DataColumn

        Private column税区分 As Global.System.Data.DataColumn

        Private columnH_タイトル As Global.System.Data.DataColumn

        Private columnH_バーコード As Global.System.Data.DataColumn

        Private columnH_伝票番号 As Global.System.Data.DataColumn

        Private columnH_発注日 As Global.System.Data.DataColumn

        Private columnH_納入日 As Global.System.Data.DataColumn

        Private columnH_出荷予定日 As Global.System.Data.DataColumn

        Private columnH_納品検品日 As Global.System.Data.DataColumn

        Private columnH_小売 As Global.System.Data.DataColumn

        Private columnH_店舗 As Global.System.Data.DataColumn

        Private columnH_品別番号 As Global.System.Data.DataColumn

        Private columnH_発注形態 As Global.System.Data.DataColumn

        Private columnH_発注集約管理番号 As Global.System.Data.DataColumn

        Private columnH_税区分 As Global.System.Data.DataColumn

        Private columnH_仕入区分 As Global.System.Data.DataColumn

        Private columnH_販売場所 As Global.System.Data.DataColumn

        Private columnH_納品場所 As Global.System.Data.DataColumn

        Private columnH_店出場所 As Global.System.Data.DataColumn

        Private columnH_摘要 As Global.System.Data.DataColumn

        Private columnH_担当者名 As Global.System.Data.DataColumn

        Private columnH_電話番号 As Global.System.Data.DataColumn

        Private columnM_型番 As Global.System.Data.DataColumn

        Private columnM_カラーサイズ As Global.System.Data.DataColumn

        Private columnM_商品名 As Global.System.Data.DataColumn

        Private columnM_JAN As Global.System.Data.DataColumn

        Private columnM_百貨店商品コード As Global.System.Data.DataColumn

        Private columnM_取引条件コード As Global.System.Data.DataColumn

        Private columnM_百貨店商品補助コード As Global.System.Data.DataColumn

        Private columnM_数量 As Global.System.Data.DataColumn

        Private columnM_原単価 As Global.System.Data.DataColumn

        Private columnM_売単価 As Global.System.Data.DataColumn

        Private columnM_原価 As Global.System.Data.DataColumn

        Private columnM_売価 As Global.System.Data.DataColumn

        Private columnF_合計数量 As Global.System.Data.DataColumn

        Private columnF_合計原価 As Global.System.Data.DataColumn

        Private columnF_合計売価 As Global.System.Data.DataColumn

        Private columnM_商品コード As Global.System.Data.DataColumn

        Private columnM_型番商品名 As Global.System.Data.DataColumn

        Private columnM_行 As Global.System.Data.DataColumn

        Private columnH_仕入企業名 As Global.System.Data.DataColumn

        Private columnH_仕入企業コード As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "実績"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property 百貨店企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column百貨店企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property 仕入企業ＧＬＮColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column仕入企業ＧＬＮ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property 販売場所コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column販売場所コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property 発注形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column発注形態
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property 税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_タイトルColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_タイトル
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_バーコードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_バーコード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_伝票番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_伝票番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_発注日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_納入日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_納入日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_出荷予定日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_出荷予定日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_納品検品日Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_納品検品日
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_小売Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_小売
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_店舗Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_店舗
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_品別番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_品別番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_発注形態Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注形態
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_発注集約管理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_発注集約管理番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_税区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_税区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_仕入区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_販売場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_販売場所
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_納品場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_納品場所
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_店出場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_店出場所
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_摘要
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_担当者名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_電話番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_型番Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_型番
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_カラーサイズColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_カラーサイズ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_商品名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_JANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_JAN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_百貨店商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_百貨店商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_取引条件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_取引条件コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_百貨店商品補助コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_百貨店商品補助コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_数量
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_原単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_原単価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_売単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_売単価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_原価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_原価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_売価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property F_合計数量Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_合計数量
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property F_合計原価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_合計原価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property F_合計売価Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF_合計売価
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_商品コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_商品コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_型番商品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_型番商品名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property M_行Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_行
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_仕入企業名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入企業名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property H_仕入企業コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH_仕入企業コード
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 実績Row
            Get
                Return CType(Me.Rows(index), 実績Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event 実績RowChanging As 実績RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event 実績RowChanged As 実績RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event 実績RowDeleting As 実績RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event 実績RowDeleted As 実績RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub Add実績Row(ByVal row As 実績Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function Add実績Row(ByVal 百貨店企業ＧＬＮ As String, ByVal 仕入企業ＧＬＮ As String, ByVal 販売場所コード As String, ByVal 発注形態 As String, ByVal 税区分 As String, ByVal H_タイトル As String, ByVal H_バーコード() As Byte, ByVal H_伝票番号 As String, ByVal H_発注日 As Date, ByVal H_納入日 As Date, ByVal H_出荷予定日 As Date, ByVal H_納品検品日 As Date, ByVal H_小売 As String, ByVal H_店舗 As String, ByVal H_品別番号 As String, ByVal H_発注形態 As String, ByVal H_発注集約管理番号 As String, ByVal H_税区分 As String, ByVal H_仕入区分 As String, ByVal H_販売場所 As String, ByVal H_納品場所 As String, ByVal H_店出場所 As String, ByVal H_摘要 As String, ByVal H_担当者名 As String, ByVal H_電話番号 As String, ByVal M_型番 As String, ByVal M_カラーサイズ As String, ByVal M_商品名 As String, ByVal M_JAN As String, ByVal M_百貨店商品コード As String, ByVal M_取引条件コード As String, ByVal M_百貨店商品補助コード As String, ByVal M_数量 As Decimal, ByVal M_原単価 As Decimal, ByVal M_売単価 As Decimal, ByVal M_原価 As Decimal, ByVal M_売価 As Decimal, ByVal F_合計数量 As Decimal, ByVal F_合計原価 As Decimal, ByVal F_合計売価 As Decimal, ByVal M_商品コード As String, ByVal M_型番商品名 As String, ByVal M_行 As Short, ByVal H_仕入企業名 As String, ByVal H_仕入企業コード As String) As 実績Row
            Dim row1 As 実績Row = CType(Me.NewRow, 実績Row)
            Dim columnValuesArray() As Object = New Object() {百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 販売場所コード, 発注形態, 税区分, H_タイトル, H_バーコード, H_伝票番号, H_発注日, H_納入日, H_出荷予定日, H_納品検品日, H_小売, H_店舗, H_品別番号, H_発注形態, H_発注集約管理番号, H_税区分, H_仕入区分, H_販売場所, H_納品場所, H_店出場所, H_摘要, H_担当者名, H_電話番号, M_型番, M_カラーサイズ, M_商品名, M_JAN, M_百貨店商品コード, M_取引条件コード, M_百貨店商品補助コード, M_数量, M_原単価, M_売単価, M_原価, M_売価, F_合計数量, F_合計原価, F_合計売価, M_商品コード, M_型番商品名, M_行, H_仕入企業名, H_仕入企業コード}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 実績DataTable = CType(MyBase.Clone, 実績DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 実績DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.column百貨店企業ＧＬＮ = MyBase.Columns("百貨店企業ＧＬＮ")
            Me.column仕入企業ＧＬＮ = MyBase.Columns("仕入企業ＧＬＮ")
            Me.column販売場所コード = MyBase.Columns("販売場所コード")
            Me.column発注形態 = MyBase.Columns("発注形態")
            Me.column税区分 = MyBase.Columns("税区分")
            Me.columnH_タイトル = MyBase.Columns("H_タイトル")
            Me.columnH_バーコード = MyBase.Columns("H_バーコード")
            Me.columnH_伝票番号 = MyBase.Columns("H_伝票番号")
            Me.columnH_発注日 = MyBase.Columns("H_発注日")
            Me.columnH_納入日 = MyBase.Columns("H_納入日")
            Me.columnH_出荷予定日 = MyBase.Columns("H_出荷予定日")
            Me.columnH_納品検品日 = MyBase.Columns("H_納品検品日")
            Me.columnH_小売 = MyBase.Columns("H_小売")
            Me.columnH_店舗 = MyBase.Columns("H_店舗")
            Me.columnH_品別番号 = MyBase.Columns("H_品別番号")
            Me.columnH_発注形態 = MyBase.Columns("H_発注形態")
            Me.columnH_発注集約管理番号 = MyBase.Columns("H_発注集約管理番号")
            Me.columnH_税区分 = MyBase.Columns("H_税区分")
            Me.columnH_仕入区分 = MyBase.Columns("H_仕入区分")
            Me.columnH_販売場所 = MyBase.Columns("H_販売場所")
            Me.columnH_納品場所 = MyBase.Columns("H_納品場所")
            Me.columnH_店出場所 = MyBase.Columns("H_店出場所")
            Me.columnH_摘要 = MyBase.Columns("H_摘要")
            Me.columnH_担当者名 = MyBase.Columns("H_担当者名")
            Me.columnH_電話番号 = MyBase.Columns("H_電話番号")
            Me.columnM_型番 = MyBase.Columns("M_型番")
            Me.columnM_カラーサイズ = MyBase.Columns("M_カラーサイズ")
            Me.columnM_商品名 = MyBase.Columns("M_商品名")
            Me.columnM_JAN = MyBase.Columns("M_JAN")
            Me.columnM_百貨店商品コード = MyBase.Columns("M_百貨店商品コード")
            Me.columnM_取引条件コード = MyBase.Columns("M_取引条件コード")
            Me.columnM_百貨店商品補助コード = MyBase.Columns("M_百貨店商品補助コード")
            Me.columnM_数量 = MyBase.Columns("M_数量")
            Me.columnM_原単価 = MyBase.Columns("M_原単価")
            Me.columnM_売単価 = MyBase.Columns("M_売単価")
            Me.columnM_原価 = MyBase.Columns("M_原価")
            Me.columnM_売価 = MyBase.Columns("M_売価")
            Me.columnF_合計数量 = MyBase.Columns("F_合計数量")
            Me.columnF_合計原価 = MyBase.Columns("F_合計原価")
            Me.columnF_合計売価 = MyBase.Columns("F_合計売価")
            Me.columnM_商品コード = MyBase.Columns("M_商品コード")
            Me.columnM_型番商品名 = MyBase.Columns("M_型番商品名")
            Me.columnM_行 = MyBase.Columns("M_行")
            Me.columnH_仕入企業名 = MyBase.Columns("H_仕入企業名")
            Me.columnH_仕入企業コード = MyBase.Columns("H_仕入企業コード")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.column百貨店企業ＧＬＮ = New Global.System.Data.DataColumn("百貨店企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column百貨店企業ＧＬＮ)
            Me.column仕入企業ＧＬＮ = New Global.System.Data.DataColumn("仕入企業ＧＬＮ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仕入企業ＧＬＮ)
            Me.column販売場所コード = New Global.System.Data.DataColumn("販売場所コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column販売場所コード)
            Me.column発注形態 = New Global.System.Data.DataColumn("発注形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column発注形態)
            Me.column税区分 = New Global.System.Data.DataColumn("税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税区分)
            Me.columnH_タイトル = New Global.System.Data.DataColumn("H_タイトル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_タイトル)
            Me.columnH_バーコード = New Global.System.Data.DataColumn("H_バーコード", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_バーコード)
            Me.columnH_伝票番号 = New Global.System.Data.DataColumn("H_伝票番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_伝票番号)
            Me.columnH_発注日 = New Global.System.Data.DataColumn("H_発注日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注日)
            Me.columnH_納入日 = New Global.System.Data.DataColumn("H_納入日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_納入日)
            Me.columnH_出荷予定日 = New Global.System.Data.DataColumn("H_出荷予定日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_出荷予定日)
            Me.columnH_納品検品日 = New Global.System.Data.DataColumn("H_納品検品日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_納品検品日)
            Me.columnH_小売 = New Global.System.Data.DataColumn("H_小売", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_小売)
            Me.columnH_店舗 = New Global.System.Data.DataColumn("H_店舗", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_店舗)
            Me.columnH_品別番号 = New Global.System.Data.DataColumn("H_品別番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_品別番号)
            Me.columnH_発注形態 = New Global.System.Data.DataColumn("H_発注形態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注形態)
            Me.columnH_発注集約管理番号 = New Global.System.Data.DataColumn("H_発注集約管理番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_発注集約管理番号)
            Me.columnH_税区分 = New Global.System.Data.DataColumn("H_税区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_税区分)
            Me.columnH_仕入区分 = New Global.System.Data.DataColumn("H_仕入区分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入区分)
            Me.columnH_販売場所 = New Global.System.Data.DataColumn("H_販売場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_販売場所)
            Me.columnH_納品場所 = New Global.System.Data.DataColumn("H_納品場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_納品場所)
            Me.columnH_店出場所 = New Global.System.Data.DataColumn("H_店出場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_店出場所)
            Me.columnH_摘要 = New Global.System.Data.DataColumn("H_摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_摘要)
            Me.columnH_担当者名 = New Global.System.Data.DataColumn("H_担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_担当者名)
            Me.columnH_電話番号 = New Global.System.Data.DataColumn("H_電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_電話番号)
            Me.columnM_型番 = New Global.System.Data.DataColumn("M_型番", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_型番)
            Me.columnM_カラーサイズ = New Global.System.Data.DataColumn("M_カラーサイズ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_カラーサイズ)
            Me.columnM_商品名 = New Global.System.Data.DataColumn("M_商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_商品名)
            Me.columnM_JAN = New Global.System.Data.DataColumn("M_JAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_JAN)
            Me.columnM_百貨店商品コード = New Global.System.Data.DataColumn("M_百貨店商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_百貨店商品コード)
            Me.columnM_取引条件コード = New Global.System.Data.DataColumn("M_取引条件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_取引条件コード)
            Me.columnM_百貨店商品補助コード = New Global.System.Data.DataColumn("M_百貨店商品補助コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_百貨店商品補助コード)
            Me.columnM_数量 = New Global.System.Data.DataColumn("M_数量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_数量)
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
            Me.columnF_合計原価 = New Global.System.Data.DataColumn("F_合計原価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_合計原価)
            Me.columnF_合計売価 = New Global.System.Data.DataColumn("F_合計売価", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF_合計売価)
            Me.columnM_商品コード = New Global.System.Data.DataColumn("M_商品コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_商品コード)
            Me.columnM_型番商品名 = New Global.System.Data.DataColumn("M_型番商品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_型番商品名)
            Me.columnM_行 = New Global.System.Data.DataColumn("M_行", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_行)
            Me.columnH_仕入企業名 = New Global.System.Data.DataColumn("H_仕入企業名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入企業名)
            Me.columnH_仕入企業コード = New Global.System.Data.DataColumn("H_仕入企業コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH_仕入企業コード)
            Me.column百貨店企業ＧＬＮ.MaxLength = 13
            Me.column仕入企業ＧＬＮ.MaxLength = 13
            Me.column販売場所コード.MaxLength = 10
            Me.column発注形態.MaxLength = 2
            Me.column税区分.MaxLength = 1
            Me.columnH_伝票番号.MaxLength = 13
            Me.columnH_小売.ReadOnly = True
            Me.columnH_小売.MaxLength = 255
            Me.columnH_店舗.ReadOnly = True
            Me.columnH_店舗.MaxLength = 255
            Me.columnH_品別番号.ReadOnly = True
            Me.columnH_品別番号.MaxLength = 255
            Me.columnH_発注形態.ReadOnly = True
            Me.columnH_発注形態.MaxLength = 255
            Me.columnH_発注集約管理番号.MaxLength = 13
            Me.columnH_税区分.ReadOnly = True
            Me.columnH_税区分.MaxLength = 255
            Me.columnH_仕入区分.ReadOnly = True
            Me.columnH_仕入区分.MaxLength = 255
            Me.columnH_販売場所.ReadOnly = True
            Me.columnH_販売場所.MaxLength = 255
            Me.columnH_納品場所.ReadOnly = True
            Me.columnH_納品場所.MaxLength = 255
            Me.columnH_店出場所.ReadOnly = True
            Me.columnH_店出場所.MaxLength = 255
            Me.columnH_摘要.MaxLength = 60
            Me.columnH_担当者名.MaxLength = 255
            Me.columnH_電話番号.MaxLength = 255
            Me.columnM_型番.MaxLength = 30
            Me.columnM_カラーサイズ.ReadOnly = True
            Me.columnM_カラーサイズ.MaxLength = 255
            Me.columnM_商品名.MaxLength = 50
            Me.columnM_JAN.MaxLength = 14
            Me.columnM_百貨店商品コード.MaxLength = 20
            Me.columnM_取引条件コード.MaxLength = 10
            Me.columnM_百貨店商品補助コード.MaxLength = 14
            Me.columnM_原価.ReadOnly = True
            Me.columnM_売価.ReadOnly = True
            Me.columnM_型番商品名.ReadOnly = True
            Me.columnH_仕入企業名.MaxLength = 30
            Me.columnH_仕入企業コード.MaxLength = 6
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function New実績Row() As 実績Row
            Return CType(Me.NewRow, 実績Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 実績Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(実績Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.実績RowChangedEvent) Is Nothing) Then
                RaiseEvent 実績RowChanged(Me, New 実績RowChangeEvent(CType(e.Row, 実績Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.実績RowChangingEvent) Is Nothing) Then
                RaiseEvent 実績RowChanging(Me, New 実績RowChangeEvent(CType(e.Row, 実績Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.実績RowDeletedEvent) Is Nothing) Then
                RaiseEvent 実績RowDeleted(Me, New 実績RowChangeEvent(CType(e.Row, 実績Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.実績RowDeletingEvent) Is Nothing) Then
                RaiseEvent 実績RowDeleting(Me, New 実績RowChangeEvent(CType(e.Row, 実績Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Remove実績Row(ByVal row As 実績Row)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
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
            attribute2.FixedValue = "実績DataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Partial Public Class 実績Row
        Inherits Global.System.Data.DataRow

        Private table実績 As 実績DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table実績 = CType(Me.Table, 実績DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 百貨店企業ＧＬＮ() As String
            Get
                Try
                    Return CType(Me(Me.table実績.百貨店企業ＧＬＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 '百貨店企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.百貨店企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 仕入企業ＧＬＮ() As String
            Get
                Try
                    Return CType(Me(Me.table実績.仕入企業ＧＬＮColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 '仕入企業ＧＬＮ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.仕入企業ＧＬＮColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 販売場所コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績.販売場所コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 '販売場所コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.販売場所コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 発注形態() As String
            Get
                Try
                    Return CType(Me(Me.table実績.発注形態Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 '発注形態' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.発注形態Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 税区分() As String
            Get
                Try
                    Return CType(Me(Me.table実績.税区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 '税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.税区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_タイトル() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_タイトルColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_タイトル' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_タイトルColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_バーコード() As Byte()
            Get
                Try
                    Return CType(Me(Me.table実績.H_バーコードColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_バーコード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value() As Byte)
                Me(Me.table実績.H_バーコードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_伝票番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_伝票番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_伝票番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_伝票番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_発注日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績.H_発注日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_発注日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.table実績.H_発注日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_納入日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績.H_納入日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_納入日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.table実績.H_納入日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_出荷予定日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績.H_出荷予定日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_出荷予定日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.table実績.H_出荷予定日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_納品検品日() As Date
            Get
                Try
                    Return CType(Me(Me.table実績.H_納品検品日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_納品検品日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.table実績.H_納品検品日Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_小売() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_小売Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_小売' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_小売Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_店舗() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_店舗Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_店舗' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_店舗Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_品別番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_品別番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_品別番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_品別番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_発注形態() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_発注形態Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_発注形態' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_発注形態Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_発注集約管理番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_発注集約管理番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_発注集約管理番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_発注集約管理番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_税区分() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_税区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_税区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_税区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_仕入区分() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_仕入区分Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_仕入区分' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_仕入区分Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_販売場所() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_販売場所Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_販売場所' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_販売場所Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_納品場所() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_納品場所Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_納品場所' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_納品場所Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_店出場所() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_店出場所Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_店出場所' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_店出場所Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_摘要() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_摘要Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_摘要' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_摘要Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_担当者名() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_担当者名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_担当者名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_担当者名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_電話番号() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_電話番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_電話番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_型番() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_型番Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_型番' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_型番Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_カラーサイズ() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_カラーサイズColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_カラーサイズ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_カラーサイズColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_商品名() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_商品名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_商品名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_JAN() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_JANColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_JAN' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_JANColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_百貨店商品コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_百貨店商品コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_百貨店商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_百貨店商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_取引条件コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_取引条件コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_取引条件コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_取引条件コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_百貨店商品補助コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_百貨店商品補助コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_百貨店商品補助コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_百貨店商品補助コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_数量() As Decimal
            Get
                Try
                    Return CType(Me(Me.table実績.M_数量Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_数量' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績.M_数量Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_原単価() As Decimal
            Get
                Try
                    Return CType(Me(Me.table実績.M_原単価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_原単価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績.M_原単価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_売単価() As Decimal
            Get
                Try
                    Return CType(Me(Me.table実績.M_売単価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_売単価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績.M_売単価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_原価() As Decimal
            Get
                Try
                    Return CType(Me(Me.table実績.M_原価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_原価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績.M_原価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_売価() As Decimal
            Get
                Try
                    Return CType(Me(Me.table実績.M_売価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_売価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績.M_売価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property F_合計数量() As Decimal
            Get
                Try
                    Return CType(Me(Me.table実績.F_合計数量Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'F_合計数量' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績.F_合計数量Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property F_合計原価() As Decimal
            Get
                Try
                    Return CType(Me(Me.table実績.F_合計原価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'F_合計原価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績.F_合計原価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property F_合計売価() As Decimal
            Get
                Try
                    Return CType(Me(Me.table実績.F_合計売価Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'F_合計売価' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.table実績.F_合計売価Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_商品コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_商品コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_商品コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_商品コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_型番商品名() As String
            Get
                Try
                    Return CType(Me(Me.table実績.M_型番商品名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_型番商品名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.M_型番商品名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property M_行() As Short
            Get
                Try
                    Return CType(Me(Me.table実績.M_行Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'M_行' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.table実績.M_行Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_仕入企業名() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_仕入企業名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_仕入企業名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_仕入企業名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property H_仕入企業コード() As String
            Get
                Try
                    Return CType(Me(Me.table実績.H_仕入企業コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル '実績' にある列 'H_仕入企業コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.table実績.H_仕入企業コードColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is百貨店企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績.百貨店企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set百貨店企業ＧＬＮNull()
            Me(Me.table実績.百貨店企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is仕入企業ＧＬＮNull() As Boolean
            Return Me.IsNull(Me.table実績.仕入企業ＧＬＮColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set仕入企業ＧＬＮNull()
            Me(Me.table実績.仕入企業ＧＬＮColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is販売場所コードNull() As Boolean
            Return Me.IsNull(Me.table実績.販売場所コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set販売場所コードNull()
            Me(Me.table実績.販売場所コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is発注形態Null() As Boolean
            Return Me.IsNull(Me.table実績.発注形態Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set発注形態Null()
            Me(Me.table実績.発注形態Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is税区分Null() As Boolean
            Return Me.IsNull(Me.table実績.税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set税区分Null()
            Me(Me.table実績.税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_タイトルNull() As Boolean
            Return Me.IsNull(Me.table実績.H_タイトルColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_タイトルNull()
            Me(Me.table実績.H_タイトルColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_バーコードNull() As Boolean
            Return Me.IsNull(Me.table実績.H_バーコードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_バーコードNull()
            Me(Me.table実績.H_バーコードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_伝票番号Null() As Boolean
            Return Me.IsNull(Me.table実績.H_伝票番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_伝票番号Null()
            Me(Me.table実績.H_伝票番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_発注日Null() As Boolean
            Return Me.IsNull(Me.table実績.H_発注日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_発注日Null()
            Me(Me.table実績.H_発注日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_納入日Null() As Boolean
            Return Me.IsNull(Me.table実績.H_納入日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_納入日Null()
            Me(Me.table実績.H_納入日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_出荷予定日Null() As Boolean
            Return Me.IsNull(Me.table実績.H_出荷予定日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_出荷予定日Null()
            Me(Me.table実績.H_出荷予定日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_納品検品日Null() As Boolean
            Return Me.IsNull(Me.table実績.H_納品検品日Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_納品検品日Null()
            Me(Me.table実績.H_納品検品日Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_小売Null() As Boolean
            Return Me.IsNull(Me.table実績.H_小売Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_小売Null()
            Me(Me.table実績.H_小売Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_店舗Null() As Boolean
            Return Me.IsNull(Me.table実績.H_店舗Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_店舗Null()
            Me(Me.table実績.H_店舗Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_品別番号Null() As Boolean
            Return Me.IsNull(Me.table実績.H_品別番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_品別番号Null()
            Me(Me.table実績.H_品別番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_発注形態Null() As Boolean
            Return Me.IsNull(Me.table実績.H_発注形態Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_発注形態Null()
            Me(Me.table実績.H_発注形態Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_発注集約管理番号Null() As Boolean
            Return Me.IsNull(Me.table実績.H_発注集約管理番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_発注集約管理番号Null()
            Me(Me.table実績.H_発注集約管理番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_税区分Null() As Boolean
            Return Me.IsNull(Me.table実績.H_税区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_税区分Null()
            Me(Me.table実績.H_税区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_仕入区分Null() As Boolean
            Return Me.IsNull(Me.table実績.H_仕入区分Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_仕入区分Null()
            Me(Me.table実績.H_仕入区分Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_販売場所Null() As Boolean
            Return Me.IsNull(Me.table実績.H_販売場所Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_販売場所Null()
            Me(Me.table実績.H_販売場所Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_納品場所Null() As Boolean
            Return Me.IsNull(Me.table実績.H_納品場所Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_納品場所Null()
            Me(Me.table実績.H_納品場所Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_店出場所Null() As Boolean
            Return Me.IsNull(Me.table実績.H_店出場所Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_店出場所Null()
            Me(Me.table実績.H_店出場所Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_摘要Null() As Boolean
            Return Me.IsNull(Me.table実績.H_摘要Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_摘要Null()
            Me(Me.table実績.H_摘要Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_担当者名Null() As Boolean
            Return Me.IsNull(Me.table実績.H_担当者名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_担当者名Null()
            Me(Me.table実績.H_担当者名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_電話番号Null() As Boolean
            Return Me.IsNull(Me.table実績.H_電話番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_電話番号Null()
            Me(Me.table実績.H_電話番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_型番Null() As Boolean
            Return Me.IsNull(Me.table実績.M_型番Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_型番Null()
            Me(Me.table実績.M_型番Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_カラーサイズNull() As Boolean
            Return Me.IsNull(Me.table実績.M_カラーサイズColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_カラーサイズNull()
            Me(Me.table実績.M_カラーサイズColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_商品名Null() As Boolean
            Return Me.IsNull(Me.table実績.M_商品名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_商品名Null()
            Me(Me.table実績.M_商品名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_JANNull() As Boolean
            Return Me.IsNull(Me.table実績.M_JANColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_JANNull()
            Me(Me.table実績.M_JANColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_百貨店商品コードNull() As Boolean
            Return Me.IsNull(Me.table実績.M_百貨店商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_百貨店商品コードNull()
            Me(Me.table実績.M_百貨店商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_取引条件コードNull() As Boolean
            Return Me.IsNull(Me.table実績.M_取引条件コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_取引条件コードNull()
            Me(Me.table実績.M_取引条件コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_百貨店商品補助コードNull() As Boolean
            Return Me.IsNull(Me.table実績.M_百貨店商品補助コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_百貨店商品補助コードNull()
            Me(Me.table実績.M_百貨店商品補助コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_数量Null() As Boolean
            Return Me.IsNull(Me.table実績.M_数量Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_数量Null()
            Me(Me.table実績.M_数量Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_原単価Null() As Boolean
            Return Me.IsNull(Me.table実績.M_原単価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_原単価Null()
            Me(Me.table実績.M_原単価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_売単価Null() As Boolean
            Return Me.IsNull(Me.table実績.M_売単価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_売単価Null()
            Me(Me.table実績.M_売単価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_原価Null() As Boolean
            Return Me.IsNull(Me.table実績.M_原価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_原価Null()
            Me(Me.table実績.M_原価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_売価Null() As Boolean
            Return Me.IsNull(Me.table実績.M_売価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_売価Null()
            Me(Me.table実績.M_売価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsF_合計数量Null() As Boolean
            Return Me.IsNull(Me.table実績.F_合計数量Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetF_合計数量Null()
            Me(Me.table実績.F_合計数量Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsF_合計原価Null() As Boolean
            Return Me.IsNull(Me.table実績.F_合計原価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetF_合計原価Null()
            Me(Me.table実績.F_合計原価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsF_合計売価Null() As Boolean
            Return Me.IsNull(Me.table実績.F_合計売価Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetF_合計売価Null()
            Me(Me.table実績.F_合計売価Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_商品コードNull() As Boolean
            Return Me.IsNull(Me.table実績.M_商品コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_商品コードNull()
            Me(Me.table実績.M_商品コードColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_型番商品名Null() As Boolean
            Return Me.IsNull(Me.table実績.M_型番商品名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_型番商品名Null()
            Me(Me.table実績.M_型番商品名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsM_行Null() As Boolean
            Return Me.IsNull(Me.table実績.M_行Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetM_行Null()
            Me(Me.table実績.M_行Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_仕入企業名Null() As Boolean
            Return Me.IsNull(Me.table実績.H_仕入企業名Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_仕入企業名Null()
            Me(Me.table実績.H_仕入企業名Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsH_仕入企業コードNull() As Boolean
            Return Me.IsNull(Me.table実績.H_仕入企業コードColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetH_仕入企業コードNull()
            Me(Me.table実績.H_仕入企業コードColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Class 実績RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As 実績Row

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New(ByVal row As 実績Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Row() As 実績Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
End Class
