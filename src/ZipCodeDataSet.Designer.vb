'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZipCodeDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class ZipCodeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableZipCode As ZipCodeDataTable
    
    Private tableKen As KenDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("ZipCode")) Is Nothing) Then
                MyBase.Tables.Add(New ZipCodeDataTable(ds.Tables("ZipCode")))
            End If
            If (Not (ds.Tables("Ken")) Is Nothing) Then
                MyBase.Tables.Add(New KenDataTable(ds.Tables("Ken")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ZipCode() As ZipCodeDataTable
        Get
            Return Me.tableZipCode
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ken() As KenDataTable
        Get
            Return Me.tableKen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ZipCodeDataSet = CType(MyBase.Clone,ZipCodeDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ZipCode")) Is Nothing) Then
                MyBase.Tables.Add(New ZipCodeDataTable(ds.Tables("ZipCode")))
            End If
            If (Not (ds.Tables("Ken")) Is Nothing) Then
                MyBase.Tables.Add(New KenDataTable(ds.Tables("Ken")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableZipCode = CType(MyBase.Tables("ZipCode"),ZipCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZipCode) Is Nothing) Then
                Me.tableZipCode.InitVars
            End If
        End If
        Me.tableKen = CType(MyBase.Tables("Ken"),KenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKen) Is Nothing) Then
                Me.tableKen.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ZipCodeDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ZipCodeDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableZipCode = New ZipCodeDataTable()
        MyBase.Tables.Add(Me.tableZipCode)
        Me.tableKen = New KenDataTable()
        MyBase.Tables.Add(Me.tableKen)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeZipCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ZipCodeDataSet = New ZipCodeDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub ZipCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As ZipCodeRowChangeEvent)
    
    Public Delegate Sub KenRowChangeEventHandler(ByVal sender As Object, ByVal e As KenRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ZipCodeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column全国地方公共団体コード As Global.System.Data.DataColumn
        
        Private column旧郵便番号 As Global.System.Data.DataColumn
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column都道府県名カナ As Global.System.Data.DataColumn
        
        Private column市区町村名カナ As Global.System.Data.DataColumn
        
        Private column町域名カナ As Global.System.Data.DataColumn
        
        Private column都道府県名 As Global.System.Data.DataColumn
        
        Private column市区町村名 As Global.System.Data.DataColumn
        
        Private column町域名 As Global.System.Data.DataColumn
        
        Private column一町域が二以上の郵便番号で表される場合の表示 As Global.System.Data.DataColumn
        
        Private column小字毎に番地が起番されている町域の表示 As Global.System.Data.DataColumn
        
        Private column丁目を有する町域の場合の表示 As Global.System.Data.DataColumn
        
        Private column一つの郵便番号で二以上の町域を表す場合の表示 As Global.System.Data.DataColumn
        
        Private column更新の表示 As Global.System.Data.DataColumn
        
        Private column変更理由 As Global.System.Data.DataColumn
        
        Private column住所カナ As Global.System.Data.DataColumn
        
        Private column住所 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ZipCode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 全国地方公共団体コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column全国地方公共団体コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 旧郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column旧郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 都道府県名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 市区町村名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column市区町村名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 町域名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column町域名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 都道府県名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 市区町村名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column市区町村名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 町域名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column町域名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 一町域が二以上の郵便番号で表される場合の表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一町域が二以上の郵便番号で表される場合の表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 小字毎に番地が起番されている町域の表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column小字毎に番地が起番されている町域の表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 丁目を有する町域の場合の表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column丁目を有する町域の場合の表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 一つの郵便番号で二以上の町域を表す場合の表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column一つの郵便番号で二以上の町域を表す場合の表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 更新の表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column更新の表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 変更理由Column() As Global.System.Data.DataColumn
            Get
                Return Me.column変更理由
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 住所カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column住所カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 住所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ZipCodeRow
            Get
                Return CType(Me.Rows(index),ZipCodeRow)
            End Get
        End Property
        
        Public Event ZipCodeRowChanging As ZipCodeRowChangeEventHandler
        
        Public Event ZipCodeRowChanged As ZipCodeRowChangeEventHandler
        
        Public Event ZipCodeRowDeleting As ZipCodeRowChangeEventHandler
        
        Public Event ZipCodeRowDeleted As ZipCodeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddZipCodeRow(ByVal row As ZipCodeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddZipCodeRow(ByVal 全国地方公共団体コード As String, ByVal 旧郵便番号 As String, ByVal 郵便番号 As String, ByVal 都道府県名カナ As String, ByVal 市区町村名カナ As String, ByVal 町域名カナ As String, ByVal 都道府県名 As String, ByVal 市区町村名 As String, ByVal 町域名 As String, ByVal 一町域が二以上の郵便番号で表される場合の表示 As String, ByVal 小字毎に番地が起番されている町域の表示 As String, ByVal 丁目を有する町域の場合の表示 As String, ByVal 一つの郵便番号で二以上の町域を表す場合の表示 As String, ByVal 更新の表示 As String, ByVal 変更理由 As String, ByVal 住所カナ As String, ByVal 住所 As String) As ZipCodeRow
            Dim rowZipCodeRow As ZipCodeRow = CType(Me.NewRow,ZipCodeRow)
            Dim columnValuesArray() As Object = New Object() {全国地方公共団体コード, 旧郵便番号, 郵便番号, 都道府県名カナ, 市区町村名カナ, 町域名カナ, 都道府県名, 市区町村名, 町域名, 一町域が二以上の郵便番号で表される場合の表示, 小字毎に番地が起番されている町域の表示, 丁目を有する町域の場合の表示, 一つの郵便番号で二以上の町域を表す場合の表示, 更新の表示, 変更理由, 住所カナ, 住所}
            rowZipCodeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowZipCodeRow)
            Return rowZipCodeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ZipCodeDataTable = CType(MyBase.Clone,ZipCodeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ZipCodeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column全国地方公共団体コード = MyBase.Columns("全国地方公共団体コード")
            Me.column旧郵便番号 = MyBase.Columns("旧郵便番号")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column都道府県名カナ = MyBase.Columns("都道府県名カナ")
            Me.column市区町村名カナ = MyBase.Columns("市区町村名カナ")
            Me.column町域名カナ = MyBase.Columns("町域名カナ")
            Me.column都道府県名 = MyBase.Columns("都道府県名")
            Me.column市区町村名 = MyBase.Columns("市区町村名")
            Me.column町域名 = MyBase.Columns("町域名")
            Me.column一町域が二以上の郵便番号で表される場合の表示 = MyBase.Columns("一町域が二以上の郵便番号で表される場合の表示")
            Me.column小字毎に番地が起番されている町域の表示 = MyBase.Columns("小字毎に番地が起番されている町域の表示")
            Me.column丁目を有する町域の場合の表示 = MyBase.Columns("丁目を有する町域の場合の表示")
            Me.column一つの郵便番号で二以上の町域を表す場合の表示 = MyBase.Columns("一つの郵便番号で二以上の町域を表す場合の表示")
            Me.column更新の表示 = MyBase.Columns("更新の表示")
            Me.column変更理由 = MyBase.Columns("変更理由")
            Me.column住所カナ = MyBase.Columns("住所カナ")
            Me.column住所 = MyBase.Columns("住所")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column全国地方公共団体コード = New Global.System.Data.DataColumn("全国地方公共団体コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column全国地方公共団体コード)
            Me.column旧郵便番号 = New Global.System.Data.DataColumn("旧郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column旧郵便番号)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column都道府県名カナ = New Global.System.Data.DataColumn("都道府県名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名カナ)
            Me.column市区町村名カナ = New Global.System.Data.DataColumn("市区町村名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市区町村名カナ)
            Me.column町域名カナ = New Global.System.Data.DataColumn("町域名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column町域名カナ)
            Me.column都道府県名 = New Global.System.Data.DataColumn("都道府県名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名)
            Me.column市区町村名 = New Global.System.Data.DataColumn("市区町村名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市区町村名)
            Me.column町域名 = New Global.System.Data.DataColumn("町域名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column町域名)
            Me.column一町域が二以上の郵便番号で表される場合の表示 = New Global.System.Data.DataColumn("一町域が二以上の郵便番号で表される場合の表示", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一町域が二以上の郵便番号で表される場合の表示)
            Me.column小字毎に番地が起番されている町域の表示 = New Global.System.Data.DataColumn("小字毎に番地が起番されている町域の表示", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column小字毎に番地が起番されている町域の表示)
            Me.column丁目を有する町域の場合の表示 = New Global.System.Data.DataColumn("丁目を有する町域の場合の表示", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column丁目を有する町域の場合の表示)
            Me.column一つの郵便番号で二以上の町域を表す場合の表示 = New Global.System.Data.DataColumn("一つの郵便番号で二以上の町域を表す場合の表示", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column一つの郵便番号で二以上の町域を表す場合の表示)
            Me.column更新の表示 = New Global.System.Data.DataColumn("更新の表示", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新の表示)
            Me.column変更理由 = New Global.System.Data.DataColumn("変更理由", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column変更理由)
            Me.column住所カナ = New Global.System.Data.DataColumn("住所カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所カナ)
            Me.column住所 = New Global.System.Data.DataColumn("住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所)
            Me.column全国地方公共団体コード.Caption = "Column1"
            Me.column旧郵便番号.Caption = "Column1"
            Me.column郵便番号.Caption = "Column1"
            Me.column都道府県名カナ.Caption = "Column1"
            Me.column市区町村名カナ.Caption = "Column1"
            Me.column町域名カナ.Caption = "Column1"
            Me.column都道府県名.Caption = "Column1"
            Me.column市区町村名.Caption = "Column1"
            Me.column町域名.Caption = "Column1"
            Me.column一町域が二以上の郵便番号で表される場合の表示.Caption = "Column1"
            Me.column小字毎に番地が起番されている町域の表示.Caption = "Column1"
            Me.column丁目を有する町域の場合の表示.Caption = "Column1"
            Me.column一つの郵便番号で二以上の町域を表す場合の表示.Caption = "Column1"
            Me.column更新の表示.Caption = "Column1"
            Me.column住所カナ.Caption = "Column1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewZipCodeRow() As ZipCodeRow
            Return CType(Me.NewRow,ZipCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZipCodeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZipCodeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ZipCodeRowChangedEvent) Is Nothing) Then
                RaiseEvent ZipCodeRowChanged(Me, New ZipCodeRowChangeEvent(CType(e.Row,ZipCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ZipCodeRowChangingEvent) Is Nothing) Then
                RaiseEvent ZipCodeRowChanging(Me, New ZipCodeRowChangeEvent(CType(e.Row,ZipCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ZipCodeRowDeletedEvent) Is Nothing) Then
                RaiseEvent ZipCodeRowDeleted(Me, New ZipCodeRowChangeEvent(CType(e.Row,ZipCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ZipCodeRowDeletingEvent) Is Nothing) Then
                RaiseEvent ZipCodeRowDeleting(Me, New ZipCodeRowChangeEvent(CType(e.Row,ZipCodeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveZipCodeRow(ByVal row As ZipCodeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZipCodeDataSet = New ZipCodeDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "ZipCodeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
        Private Sub ZipCodeDataTable_ZipCodeRowChanging(ByVal sender As Object, ByVal e As ZipCodeRowChangeEvent) Handles Me.ZipCodeRowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class KenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private column都道府県コード As Global.System.Data.DataColumn
        
        Private column都道府県名 As Global.System.Data.DataColumn
        
        Private column都道府県名カナ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ken"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 都道府県コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 都道府県名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 都道府県名カナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県名カナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KenRow
            Get
                Return CType(Me.Rows(index),KenRow)
            End Get
        End Property
        
        Public Event KenRowChanging As KenRowChangeEventHandler
        
        Public Event KenRowChanged As KenRowChangeEventHandler
        
        Public Event KenRowDeleting As KenRowChangeEventHandler
        
        Public Event KenRowDeleted As KenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKenRow(ByVal row As KenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKenRow(ByVal 都道府県コード As Integer, ByVal 都道府県名 As String, ByVal 都道府県名カナ As String) As KenRow
            Dim rowKenRow As KenRow = CType(Me.NewRow,KenRow)
            Dim columnValuesArray() As Object = New Object() {都道府県コード, 都道府県名, 都道府県名カナ}
            rowKenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKenRow)
            Return rowKenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy都道府県コード(ByVal 都道府県コード As Integer) As KenRow
            Return CType(Me.Rows.Find(New Object() {都道府県コード}),KenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KenDataTable = CType(MyBase.Clone,KenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column都道府県コード = MyBase.Columns("都道府県コード")
            Me.column都道府県名 = MyBase.Columns("都道府県名")
            Me.column都道府県名カナ = MyBase.Columns("都道府県名カナ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.column都道府県コード = New Global.System.Data.DataColumn("都道府県コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県コード)
            Me.column都道府県名 = New Global.System.Data.DataColumn("都道府県名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名)
            Me.column都道府県名カナ = New Global.System.Data.DataColumn("都道府県名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名カナ)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column都道府県コード}, true))
            Me.column都道府県コード.AllowDBNull = false
            Me.column都道府県コード.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKenRow() As KenRow
            Return CType(Me.NewRow,KenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KenRowChangedEvent) Is Nothing) Then
                RaiseEvent KenRowChanged(Me, New KenRowChangeEvent(CType(e.Row,KenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KenRowChangingEvent) Is Nothing) Then
                RaiseEvent KenRowChanging(Me, New KenRowChangeEvent(CType(e.Row,KenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KenRowDeletedEvent) Is Nothing) Then
                RaiseEvent KenRowDeleted(Me, New KenRowChangeEvent(CType(e.Row,KenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KenRowDeletingEvent) Is Nothing) Then
                RaiseEvent KenRowDeleting(Me, New KenRowChangeEvent(CType(e.Row,KenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKenRow(ByVal row As KenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZipCodeDataSet = New ZipCodeDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "KenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ZipCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableZipCode As ZipCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZipCode = CType(Me.Table,ZipCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 全国地方公共団体コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.全国地方公共団体コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '全国地方公共団体コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.全国地方公共団体コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 旧郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.旧郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '旧郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.旧郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 都道府県名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.都道府県名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '都道府県名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.都道府県名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 市区町村名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.市区町村名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '市区町村名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.市区町村名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 町域名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.町域名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '町域名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.町域名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 都道府県名() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.都道府県名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '都道府県名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.都道府県名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 市区町村名() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.市区町村名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '市区町村名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.市区町村名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 町域名() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.町域名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '町域名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.町域名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 一町域が二以上の郵便番号で表される場合の表示() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.一町域が二以上の郵便番号で表される場合の表示Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '一町域が二以上の郵便番号で表される場合の表示' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.一町域が二以上の郵便番号で表される場合の表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 小字毎に番地が起番されている町域の表示() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.小字毎に番地が起番されている町域の表示Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '小字毎に番地が起番されている町域の表示' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.小字毎に番地が起番されている町域の表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 丁目を有する町域の場合の表示() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.丁目を有する町域の場合の表示Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '丁目を有する町域の場合の表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.丁目を有する町域の場合の表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 一つの郵便番号で二以上の町域を表す場合の表示() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.一つの郵便番号で二以上の町域を表す場合の表示Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '一つの郵便番号で二以上の町域を表す場合の表示' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.一つの郵便番号で二以上の町域を表す場合の表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 更新の表示() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.更新の表示Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '更新の表示' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.更新の表示Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 変更理由() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.変更理由Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '変更理由' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.変更理由Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 住所カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.住所カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '住所カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.住所カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 住所() As String
            Get
                Try 
                    Return CType(Me(Me.tableZipCode.住所Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'ZipCode' にある列 '住所' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableZipCode.住所Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is全国地方公共団体コードNull() As Boolean
            Return Me.IsNull(Me.tableZipCode.全国地方公共団体コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set全国地方公共団体コードNull()
            Me(Me.tableZipCode.全国地方公共団体コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is旧郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.旧郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set旧郵便番号Null()
            Me(Me.tableZipCode.旧郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set郵便番号Null()
            Me(Me.tableZipCode.郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is都道府県名カナNull() As Boolean
            Return Me.IsNull(Me.tableZipCode.都道府県名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set都道府県名カナNull()
            Me(Me.tableZipCode.都道府県名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is市区町村名カナNull() As Boolean
            Return Me.IsNull(Me.tableZipCode.市区町村名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set市区町村名カナNull()
            Me(Me.tableZipCode.市区町村名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is町域名カナNull() As Boolean
            Return Me.IsNull(Me.tableZipCode.町域名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set町域名カナNull()
            Me(Me.tableZipCode.町域名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is都道府県名Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.都道府県名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set都道府県名Null()
            Me(Me.tableZipCode.都道府県名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is市区町村名Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.市区町村名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set市区町村名Null()
            Me(Me.tableZipCode.市区町村名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is町域名Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.町域名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set町域名Null()
            Me(Me.tableZipCode.町域名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is一町域が二以上の郵便番号で表される場合の表示Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.一町域が二以上の郵便番号で表される場合の表示Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set一町域が二以上の郵便番号で表される場合の表示Null()
            Me(Me.tableZipCode.一町域が二以上の郵便番号で表される場合の表示Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is小字毎に番地が起番されている町域の表示Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.小字毎に番地が起番されている町域の表示Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set小字毎に番地が起番されている町域の表示Null()
            Me(Me.tableZipCode.小字毎に番地が起番されている町域の表示Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is丁目を有する町域の場合の表示Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.丁目を有する町域の場合の表示Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set丁目を有する町域の場合の表示Null()
            Me(Me.tableZipCode.丁目を有する町域の場合の表示Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is一つの郵便番号で二以上の町域を表す場合の表示Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.一つの郵便番号で二以上の町域を表す場合の表示Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set一つの郵便番号で二以上の町域を表す場合の表示Null()
            Me(Me.tableZipCode.一つの郵便番号で二以上の町域を表す場合の表示Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is更新の表示Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.更新の表示Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set更新の表示Null()
            Me(Me.tableZipCode.更新の表示Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is変更理由Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.変更理由Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set変更理由Null()
            Me(Me.tableZipCode.変更理由Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is住所カナNull() As Boolean
            Return Me.IsNull(Me.tableZipCode.住所カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set住所カナNull()
            Me(Me.tableZipCode.住所カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is住所Null() As Boolean
            Return Me.IsNull(Me.tableZipCode.住所Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set住所Null()
            Me(Me.tableZipCode.住所Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KenRow
        Inherits Global.System.Data.DataRow
        
        Private tableKen As KenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKen = CType(Me.Table,KenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 都道府県コード() As Integer
            Get
                Return CType(Me(Me.tableKen.都道府県コードColumn),Integer)
            End Get
            Set
                Me(Me.tableKen.都道府県コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 都道府県名() As String
            Get
                Try 
                    Return CType(Me(Me.tableKen.都道府県名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Ken' にある列 '都道府県名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKen.都道府県名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property 都道府県名カナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKen.都道府県名カナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Ken' にある列 '都道府県名カナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKen.都道府県名カナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is都道府県名Null() As Boolean
            Return Me.IsNull(Me.tableKen.都道府県名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set都道府県名Null()
            Me(Me.tableKen.都道府県名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is都道府県名カナNull() As Boolean
            Return Me.IsNull(Me.tableKen.都道府県名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set都道府県名カナNull()
            Me(Me.tableKen.都道府県名カナColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ZipCodeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ZipCodeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ZipCodeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ZipCodeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As KenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As KenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
