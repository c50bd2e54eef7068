'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("materialsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class materialsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablematerials As materialsDataTable
    
    Private tableProduct As ProductDataTable
    
    Private tableFullInfo As FullInfoDataTable
    
    Private relationmaterialsProduct As Global.System.Data.DataRelation
    
    Private relationmaterialsProduct1 As Global.System.Data.DataRelation
    
    Private relationmaterialsProduct2 As Global.System.Data.DataRelation
    
    Private relationmaterialsProduct11 As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("materials")) Is Nothing) Then
                MyBase.Tables.Add(New materialsDataTable(ds.Tables("materials")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("FullInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FullInfoDataTable(ds.Tables("FullInfo")))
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
    Public ReadOnly Property materials() As materialsDataTable
        Get
            Return Me.tablematerials
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Product() As ProductDataTable
        Get
            Return Me.tableProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FullInfo() As FullInfoDataTable
        Get
            Return Me.tableFullInfo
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
        Dim cln As materialsDataSet = CType(MyBase.Clone,materialsDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("materials")) Is Nothing) Then
                MyBase.Tables.Add(New materialsDataTable(ds.Tables("materials")))
            End If
            If (Not (ds.Tables("Product")) Is Nothing) Then
                MyBase.Tables.Add(New ProductDataTable(ds.Tables("Product")))
            End If
            If (Not (ds.Tables("FullInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FullInfoDataTable(ds.Tables("FullInfo")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablematerials = CType(MyBase.Tables("materials"),materialsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablematerials) Is Nothing) Then
                Me.tablematerials.InitVars
            End If
        End If
        Me.tableProduct = CType(MyBase.Tables("Product"),ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct) Is Nothing) Then
                Me.tableProduct.InitVars
            End If
        End If
        Me.tableFullInfo = CType(MyBase.Tables("FullInfo"),FullInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFullInfo) Is Nothing) Then
                Me.tableFullInfo.InitVars
            End If
        End If
        Me.relationmaterialsProduct = Me.Relations("materialsProduct")
        Me.relationmaterialsProduct1 = Me.Relations("materialsProduct1")
        Me.relationmaterialsProduct2 = Me.Relations("materialsProduct2")
        Me.relationmaterialsProduct11 = Me.Relations("materialsProduct11")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "materialsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/materialsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablematerials = New materialsDataTable
        MyBase.Tables.Add(Me.tablematerials)
        Me.tableProduct = New ProductDataTable
        MyBase.Tables.Add(Me.tableProduct)
        Me.tableFullInfo = New FullInfoDataTable
        MyBase.Tables.Add(Me.tableFullInfo)
        Me.relationmaterialsProduct = New Global.System.Data.DataRelation("materialsProduct", New Global.System.Data.DataColumn() {Me.tablematerials.material_idColumn}, New Global.System.Data.DataColumn() {Me.tableProduct.CapIDColumn}, false)
        Me.Relations.Add(Me.relationmaterialsProduct)
        Me.relationmaterialsProduct1 = New Global.System.Data.DataRelation("materialsProduct1", New Global.System.Data.DataColumn() {Me.tablematerials.material_idColumn}, New Global.System.Data.DataColumn() {Me.tableProduct.TubeIDColumn}, false)
        Me.Relations.Add(Me.relationmaterialsProduct1)
        Me.relationmaterialsProduct2 = New Global.System.Data.DataRelation("materialsProduct2", New Global.System.Data.DataColumn() {Me.tablematerials.material_idColumn}, New Global.System.Data.DataColumn() {Me.tableFullInfo.CapIDColumn}, false)
        Me.Relations.Add(Me.relationmaterialsProduct2)
        Me.relationmaterialsProduct11 = New Global.System.Data.DataRelation("materialsProduct11", New Global.System.Data.DataColumn() {Me.tablematerials.material_idColumn}, New Global.System.Data.DataColumn() {Me.tableFullInfo.TubeIDColumn}, false)
        Me.Relations.Add(Me.relationmaterialsProduct11)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializematerials() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFullInfo() As Boolean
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
        Dim ds As materialsDataSet = New materialsDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub materialsRowChangeEventHandler(ByVal sender As Object, ByVal e As materialsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ProductRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub FullInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As FullInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class materialsDataTable
        Inherits Global.System.Data.TypedTableBase(Of materialsRow)
        
        Private columnmaterial_id As Global.System.Data.DataColumn
        
        Private columnmaterial_name As Global.System.Data.DataColumn
        
        Private columnmaterial_info As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "materials"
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
        Public ReadOnly Property material_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaterial_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property material_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaterial_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property material_infoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaterial_info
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As materialsRow
            Get
                Return CType(Me.Rows(index),materialsRow)
            End Get
        End Property
        
        Public Event materialsRowChanging As materialsRowChangeEventHandler
        
        Public Event materialsRowChanged As materialsRowChangeEventHandler
        
        Public Event materialsRowDeleting As materialsRowChangeEventHandler
        
        Public Event materialsRowDeleted As materialsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddmaterialsRow(ByVal row As materialsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddmaterialsRow(ByVal material_name As String, ByVal material_info As String) As materialsRow
            Dim rowmaterialsRow As materialsRow = CType(Me.NewRow,materialsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, material_name, material_info}
            rowmaterialsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowmaterialsRow)
            Return rowmaterialsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBymaterial_id(ByVal material_id As Integer) As materialsRow
            Return CType(Me.Rows.Find(New Object() {material_id}),materialsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As materialsDataTable = CType(MyBase.Clone,materialsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New materialsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnmaterial_id = MyBase.Columns("material_id")
            Me.columnmaterial_name = MyBase.Columns("material_name")
            Me.columnmaterial_info = MyBase.Columns("material_info")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnmaterial_id = New Global.System.Data.DataColumn("material_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaterial_id)
            Me.columnmaterial_name = New Global.System.Data.DataColumn("material_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaterial_name)
            Me.columnmaterial_info = New Global.System.Data.DataColumn("material_info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaterial_info)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnmaterial_id}, true))
            Me.columnmaterial_id.AutoIncrement = true
            Me.columnmaterial_id.AutoIncrementSeed = -1
            Me.columnmaterial_id.AutoIncrementStep = -1
            Me.columnmaterial_id.AllowDBNull = false
            Me.columnmaterial_id.Unique = true
            Me.columnmaterial_name.MaxLength = 255
            Me.columnmaterial_info.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewmaterialsRow() As materialsRow
            Return CType(Me.NewRow,materialsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New materialsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(materialsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent materialsRowChanged(Me, New materialsRowChangeEvent(CType(e.Row,materialsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent materialsRowChanging(Me, New materialsRowChangeEvent(CType(e.Row,materialsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent materialsRowDeleted(Me, New materialsRowChangeEvent(CType(e.Row,materialsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent materialsRowDeleting(Me, New materialsRowChangeEvent(CType(e.Row,materialsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovematerialsRow(ByVal row As materialsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As materialsDataSet = New materialsDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "materialsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProductDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductRow)
        
        Private columnTubeID As Global.System.Data.DataColumn
        
        Private columnCapID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Product"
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
        Public ReadOnly Property TubeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTubeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CapIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductRow
            Get
                Return CType(Me.Rows(index),ProductRow)
            End Get
        End Property
        
        Public Event ProductRowChanging As ProductRowChangeEventHandler
        
        Public Event ProductRowChanged As ProductRowChangeEventHandler
        
        Public Event ProductRowDeleting As ProductRowChangeEventHandler
        
        Public Event ProductRowDeleted As ProductRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProductRow(ByVal row As ProductRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProductRow(ByVal parentmaterialsRowBymaterialsProduct1 As materialsRow, ByVal parentmaterialsRowBymaterialsProduct As materialsRow) As ProductRow
            Dim rowProductRow As ProductRow = CType(Me.NewRow,ProductRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing}
            If (Not (parentmaterialsRowBymaterialsProduct1) Is Nothing) Then
                columnValuesArray(0) = parentmaterialsRowBymaterialsProduct1(0)
            End If
            If (Not (parentmaterialsRowBymaterialsProduct) Is Nothing) Then
                columnValuesArray(1) = parentmaterialsRowBymaterialsProduct(0)
            End If
            rowProductRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProductRow)
            Return rowProductRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTubeIDCapID(ByVal TubeID As Integer, ByVal CapID As Integer) As ProductRow
            Return CType(Me.Rows.Find(New Object() {TubeID, CapID}),ProductRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProductDataTable = CType(MyBase.Clone,ProductDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProductDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTubeID = MyBase.Columns("TubeID")
            Me.columnCapID = MyBase.Columns("CapID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTubeID = New Global.System.Data.DataColumn("TubeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTubeID)
            Me.columnCapID = New Global.System.Data.DataColumn("CapID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTubeID, Me.columnCapID}, true))
            Me.columnTubeID.AllowDBNull = false
            Me.columnCapID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProductRow() As ProductRow
            Return CType(Me.NewRow,ProductRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProductRowChanged(Me, New ProductRowChangeEvent(CType(e.Row,ProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProductRowChanging(Me, New ProductRowChangeEvent(CType(e.Row,ProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProductRowDeleted(Me, New ProductRowChangeEvent(CType(e.Row,ProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProductRowDeleting(Me, New ProductRowChangeEvent(CType(e.Row,ProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProductRow(ByVal row As ProductRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As materialsDataSet = New materialsDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProductDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FullInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FullInfoRow)
        
        Private columnTube_m_name As Global.System.Data.DataColumn
        
        Private columnTube_m_info As Global.System.Data.DataColumn
        
        Private columnTube_m_id As Global.System.Data.DataColumn
        
        Private columnCap_m_id As Global.System.Data.DataColumn
        
        Private columnCap_m_name As Global.System.Data.DataColumn
        
        Private columnCap_m_info As Global.System.Data.DataColumn
        
        Private columnTubeID As Global.System.Data.DataColumn
        
        Private columnCapID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FullInfo"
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
        Public ReadOnly Property Tube_m_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTube_m_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tube_m_infoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTube_m_info
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tube_m_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTube_m_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cap_m_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap_m_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cap_m_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap_m_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cap_m_infoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap_m_info
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TubeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTubeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CapIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FullInfoRow
            Get
                Return CType(Me.Rows(index),FullInfoRow)
            End Get
        End Property
        
        Public Event FullInfoRowChanging As FullInfoRowChangeEventHandler
        
        Public Event FullInfoRowChanged As FullInfoRowChangeEventHandler
        
        Public Event FullInfoRowDeleting As FullInfoRowChangeEventHandler
        
        Public Event FullInfoRowDeleted As FullInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFullInfoRow(ByVal row As FullInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFullInfoRow(ByVal Tube_m_name As String, ByVal Tube_m_info As String, ByVal Cap_m_name As String, ByVal Cap_m_info As String, ByVal parentmaterialsRowBymaterialsProduct11 As materialsRow, ByVal parentmaterialsRowBymaterialsProduct2 As materialsRow) As FullInfoRow
            Dim rowFullInfoRow As FullInfoRow = CType(Me.NewRow,FullInfoRow)
            Dim columnValuesArray() As Object = New Object() {Tube_m_name, Tube_m_info, Nothing, Nothing, Cap_m_name, Cap_m_info, Nothing, Nothing}
            If (Not (parentmaterialsRowBymaterialsProduct11) Is Nothing) Then
                columnValuesArray(6) = parentmaterialsRowBymaterialsProduct11(0)
            End If
            If (Not (parentmaterialsRowBymaterialsProduct2) Is Nothing) Then
                columnValuesArray(7) = parentmaterialsRowBymaterialsProduct2(0)
            End If
            rowFullInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFullInfoRow)
            Return rowFullInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FullInfoDataTable = CType(MyBase.Clone,FullInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FullInfoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTube_m_name = MyBase.Columns("Tube_m_name")
            Me.columnTube_m_info = MyBase.Columns("Tube_m_info")
            Me.columnTube_m_id = MyBase.Columns("Tube_m_id")
            Me.columnCap_m_id = MyBase.Columns("Cap_m_id")
            Me.columnCap_m_name = MyBase.Columns("Cap_m_name")
            Me.columnCap_m_info = MyBase.Columns("Cap_m_info")
            Me.columnTubeID = MyBase.Columns("TubeID")
            Me.columnCapID = MyBase.Columns("CapID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTube_m_name = New Global.System.Data.DataColumn("Tube_m_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTube_m_name)
            Me.columnTube_m_info = New Global.System.Data.DataColumn("Tube_m_info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTube_m_info)
            Me.columnTube_m_id = New Global.System.Data.DataColumn("Tube_m_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTube_m_id)
            Me.columnCap_m_id = New Global.System.Data.DataColumn("Cap_m_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap_m_id)
            Me.columnCap_m_name = New Global.System.Data.DataColumn("Cap_m_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap_m_name)
            Me.columnCap_m_info = New Global.System.Data.DataColumn("Cap_m_info", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap_m_info)
            Me.columnTubeID = New Global.System.Data.DataColumn("TubeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTubeID)
            Me.columnCapID = New Global.System.Data.DataColumn("CapID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapID)
            Me.columnTube_m_name.MaxLength = 255
            Me.columnTube_m_info.MaxLength = 255
            Me.columnTube_m_id.AutoIncrement = true
            Me.columnTube_m_id.AutoIncrementSeed = -1
            Me.columnTube_m_id.AutoIncrementStep = -1
            Me.columnCap_m_id.AutoIncrement = true
            Me.columnCap_m_id.AutoIncrementSeed = -1
            Me.columnCap_m_id.AutoIncrementStep = -1
            Me.columnCap_m_name.MaxLength = 255
            Me.columnCap_m_info.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFullInfoRow() As FullInfoRow
            Return CType(Me.NewRow,FullInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FullInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FullInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FullInfoRowChanged(Me, New FullInfoRowChangeEvent(CType(e.Row,FullInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FullInfoRowChanging(Me, New FullInfoRowChangeEvent(CType(e.Row,FullInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FullInfoRowDeleted(Me, New FullInfoRowChangeEvent(CType(e.Row,FullInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FullInfoRowDeleting(Me, New FullInfoRowChangeEvent(CType(e.Row,FullInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFullInfoRow(ByVal row As FullInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As materialsDataSet = New materialsDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FullInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class materialsRow
        Inherits Global.System.Data.DataRow
        
        Private tablematerials As materialsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablematerials = CType(Me.Table,materialsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property material_id() As Integer
            Get
                Return CType(Me(Me.tablematerials.material_idColumn),Integer)
            End Get
            Set
                Me(Me.tablematerials.material_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property material_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablematerials.material_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'material_name' in table 'materials' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablematerials.material_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property material_info() As String
            Get
                Try 
                    Return CType(Me(Me.tablematerials.material_infoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'material_info' in table 'materials' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablematerials.material_infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismaterial_nameNull() As Boolean
            Return Me.IsNull(Me.tablematerials.material_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmaterial_nameNull()
            Me(Me.tablematerials.material_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismaterial_infoNull() As Boolean
            Return Me.IsNull(Me.tablematerials.material_infoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmaterial_infoNull()
            Me(Me.tablematerials.material_infoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProductRowsBymaterialsProduct() As ProductRow()
            If (Me.Table.ChildRelations("materialsProduct") Is Nothing) Then
                Return New ProductRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("materialsProduct")),ProductRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProductRowsBymaterialsProduct1() As ProductRow()
            If (Me.Table.ChildRelations("materialsProduct1") Is Nothing) Then
                Return New ProductRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("materialsProduct1")),ProductRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFullInfoRowsBymaterialsProduct2() As FullInfoRow()
            If (Me.Table.ChildRelations("materialsProduct2") Is Nothing) Then
                Return New FullInfoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("materialsProduct2")),FullInfoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFullInfoRowsBymaterialsProduct11() As FullInfoRow()
            If (Me.Table.ChildRelations("materialsProduct11") Is Nothing) Then
                Return New FullInfoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("materialsProduct11")),FullInfoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProductRow
        Inherits Global.System.Data.DataRow
        
        Private tableProduct As ProductDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProduct = CType(Me.Table,ProductDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TubeID() As Integer
            Get
                Return CType(Me(Me.tableProduct.TubeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableProduct.TubeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapID() As Integer
            Get
                Return CType(Me(Me.tableProduct.CapIDColumn),Integer)
            End Get
            Set
                Me(Me.tableProduct.CapIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property materialsRowBymaterialsProduct() As materialsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("materialsProduct")),materialsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("materialsProduct"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property materialsRowBymaterialsProduct1() As materialsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("materialsProduct1")),materialsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("materialsProduct1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FullInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFullInfo As FullInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFullInfo = CType(Me.Table,FullInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tube_m_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFullInfo.Tube_m_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tube_m_name' in table 'FullInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFullInfo.Tube_m_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tube_m_info() As String
            Get
                Try 
                    Return CType(Me(Me.tableFullInfo.Tube_m_infoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tube_m_info' in table 'FullInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFullInfo.Tube_m_infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tube_m_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFullInfo.Tube_m_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tube_m_id' in table 'FullInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFullInfo.Tube_m_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cap_m_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFullInfo.Cap_m_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cap_m_id' in table 'FullInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFullInfo.Cap_m_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cap_m_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFullInfo.Cap_m_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cap_m_name' in table 'FullInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFullInfo.Cap_m_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cap_m_info() As String
            Get
                Try 
                    Return CType(Me(Me.tableFullInfo.Cap_m_infoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cap_m_info' in table 'FullInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFullInfo.Cap_m_infoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TubeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFullInfo.TubeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TubeID' in table 'FullInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFullInfo.TubeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CapID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFullInfo.CapIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapID' in table 'FullInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFullInfo.CapIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property materialsRowBymaterialsProduct2() As materialsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("materialsProduct2")),materialsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("materialsProduct2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property materialsRowBymaterialsProduct11() As materialsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("materialsProduct11")),materialsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("materialsProduct11"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTube_m_nameNull() As Boolean
            Return Me.IsNull(Me.tableFullInfo.Tube_m_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTube_m_nameNull()
            Me(Me.tableFullInfo.Tube_m_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTube_m_infoNull() As Boolean
            Return Me.IsNull(Me.tableFullInfo.Tube_m_infoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTube_m_infoNull()
            Me(Me.tableFullInfo.Tube_m_infoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTube_m_idNull() As Boolean
            Return Me.IsNull(Me.tableFullInfo.Tube_m_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTube_m_idNull()
            Me(Me.tableFullInfo.Tube_m_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_m_idNull() As Boolean
            Return Me.IsNull(Me.tableFullInfo.Cap_m_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_m_idNull()
            Me(Me.tableFullInfo.Cap_m_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_m_nameNull() As Boolean
            Return Me.IsNull(Me.tableFullInfo.Cap_m_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_m_nameNull()
            Me(Me.tableFullInfo.Cap_m_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCap_m_infoNull() As Boolean
            Return Me.IsNull(Me.tableFullInfo.Cap_m_infoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCap_m_infoNull()
            Me(Me.tableFullInfo.Cap_m_infoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTubeIDNull() As Boolean
            Return Me.IsNull(Me.tableFullInfo.TubeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTubeIDNull()
            Me(Me.tableFullInfo.TubeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapIDNull() As Boolean
            Return Me.IsNull(Me.tableFullInfo.CapIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapIDNull()
            Me(Me.tableFullInfo.CapIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class materialsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As materialsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As materialsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As materialsRow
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
    Public Class ProductRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProductRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProductRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProductRow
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
    Public Class FullInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FullInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FullInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FullInfoRow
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

Namespace materialsDataSetTableAdapters
    
    '''<summary>
    '''What the table adapters share: a data adapter on the materials database that the connection string
    '''materialsConnectionString in app.config names, and ClearBeforeFill.
    '''</summary>
    Public MustInherit Class SqliteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Protected ReadOnly Connection As Global.Mono.Data.Sqlite.SqliteConnection = New Global.Mono.Data.Sqlite.SqliteConnection(Global.System.Configuration.ConfigurationManager.ConnectionStrings("materialsConnectionString").ConnectionString)
        
        Protected ReadOnly Adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Public Property ClearBeforeFill() As Boolean = true
        
        Protected Function NewCommand(ByVal commandText As String, ByVal ParamArray parameters() As Global.Mono.Data.Sqlite.SqliteParameter) As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As Global.Mono.Data.Sqlite.SqliteCommand = New Global.Mono.Data.Sqlite.SqliteCommand(commandText, Me.Connection)
            command.Parameters.AddRange(parameters)
            Return command
        End Function
        
        Protected Function FillBy(ByVal dataTable As Global.System.Data.DataTable, ByVal command As Global.Mono.Data.Sqlite.SqliteCommand) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Me.Adapter.SelectCommand = command
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Friend Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Reads and writes the table materials.
    '''</summary>
    Public Class materialsTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            Me.Adapter.InsertCommand = Me.NewCommand("INSERT INTO materials (material_name, material_info) VALUES (@material_name, @material_info)", New Global.Mono.Data.Sqlite.SqliteParameter("@material_name", Global.System.Data.DbType.String, "material_name"), New Global.Mono.Data.Sqlite.SqliteParameter("@material_info", Global.System.Data.DbType.String, "material_info"))
            Me.Adapter.UpdateCommand = Me.NewCommand("UPDATE materials SET material_name = @material_name, material_info = @material_info WHERE material_id = @Original_material_id", New Global.Mono.Data.Sqlite.SqliteParameter("@material_name", Global.System.Data.DbType.String, "material_name"), New Global.Mono.Data.Sqlite.SqliteParameter("@material_info", Global.System.Data.DbType.String, "material_info"), New Global.Mono.Data.Sqlite.SqliteParameter("@Original_material_id", Global.System.Data.DbType.Int32, "material_id", Global.System.Data.DataRowVersion.Original))
            Me.Adapter.DeleteCommand = Me.NewCommand("DELETE FROM materials WHERE material_id = @Original_material_id", New Global.Mono.Data.Sqlite.SqliteParameter("@Original_material_id", Global.System.Data.DbType.Int32, "material_id", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Public Overridable Function Fill(ByVal dataTable As materialsDataSet.materialsDataTable) As Integer
            Return Me.FillBy(dataTable, Me.NewCommand("SELECT material_id, material_name, material_info FROM materials"))
        End Function
        
        Public Overridable Function FillByMaterialID(ByVal dataTable As materialsDataSet.materialsDataTable, ByVal material_id As Integer) As Integer
            Return Me.FillBy(dataTable, Me.NewCommand("SELECT material_id, material_name, material_info FROM materials WHERE material_id = @material_id", New Global.Mono.Data.Sqlite.SqliteParameter("@material_id", material_id)))
        End Function
    End Class
    
    '''<summary>
    '''Writes the table Product.
    '''</summary>
    Public Class ProductTableAdapter
        Inherits SqliteTableAdapter
        
        Public Sub New()
            Me.Adapter.InsertCommand = Me.NewCommand("INSERT INTO Product (TubeID, CapID) VALUES (@TubeID, @CapID)", New Global.Mono.Data.Sqlite.SqliteParameter("@TubeID", Global.System.Data.DbType.Int32, "TubeID"), New Global.Mono.Data.Sqlite.SqliteParameter("@CapID", Global.System.Data.DbType.Int32, "CapID"))
            Me.Adapter.UpdateCommand = Me.NewCommand("UPDATE Product SET TubeID = @TubeID, CapID = @CapID WHERE TubeID = @Original_TubeID AND CapID = @Original_CapID", New Global.Mono.Data.Sqlite.SqliteParameter("@TubeID", Global.System.Data.DbType.Int32, "TubeID"), New Global.Mono.Data.Sqlite.SqliteParameter("@CapID", Global.System.Data.DbType.Int32, "CapID"), New Global.Mono.Data.Sqlite.SqliteParameter("@Original_TubeID", Global.System.Data.DbType.Int32, "TubeID", Global.System.Data.DataRowVersion.Original), New Global.Mono.Data.Sqlite.SqliteParameter("@Original_CapID", Global.System.Data.DbType.Int32, "CapID", Global.System.Data.DataRowVersion.Original))
            Me.Adapter.DeleteCommand = Me.NewCommand("DELETE FROM Product WHERE TubeID = @Original_TubeID AND CapID = @Original_CapID", New Global.Mono.Data.Sqlite.SqliteParameter("@Original_TubeID", Global.System.Data.DbType.Int32, "TubeID", Global.System.Data.DataRowVersion.Original), New Global.Mono.Data.Sqlite.SqliteParameter("@Original_CapID", Global.System.Data.DbType.Int32, "CapID", Global.System.Data.DataRowVersion.Original))
        End Sub
        
        Public Overridable Function Insert(ByVal TubeID As Integer, ByVal CapID As Integer) As Integer
            Dim command As Global.Mono.Data.Sqlite.SqliteCommand = Me.Adapter.InsertCommand
            command.Parameters(0).Value = TubeID
            command.Parameters(1).Value = CapID
            Me.Connection.Open
            Try 
                Return command.ExecuteNonQuery
            Finally
                Me.Connection.Close
            End Try
        End Function
    End Class
    
    '''<summary>
    '''Reads the view FullInfo: every product with its tube's and its cap's material.
    '''</summary>
    Public Class FullInfoTableAdapter
        Inherits SqliteTableAdapter
        
        Public Overridable Function Fill(ByVal dataTable As materialsDataSet.FullInfoDataTable) As Integer
            Return Me.FillBy(dataTable, Me.NewCommand("SELECT Tube_m_name, Tube_m_info, Tube_m_id, Cap_m_id, Cap_m_name, Cap_m_info, TubeID, CapID FROM FullInfo"))
        End Function
    End Class
    
    '''<summary>
    '''Writes the changed rows of a materialsDataSet through the table adapters that are set: inserts and updates
    '''of materials before those of Product, which refers to them, and deletions the other way round.
    '''</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property materialsTableAdapter() As materialsTableAdapter
        
        Public Property ProductTableAdapter() As ProductTableAdapter
        
        Public Overridable Function UpdateAll(ByVal dataSet As materialsDataSet) As Integer
            Dim result As Integer = 0
            For Each state As Global.System.Data.DataViewRowState In New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent}
                result = (result + Me.UpdateRows(Me.materialsTableAdapter, dataSet.materials, state))
                result = (result + Me.UpdateRows(Me.ProductTableAdapter, dataSet.Product, state))
            Next
            result = (result + Me.UpdateRows(Me.ProductTableAdapter, dataSet.Product, Global.System.Data.DataViewRowState.Deleted))
            Return (result + Me.UpdateRows(Me.materialsTableAdapter, dataSet.materials, Global.System.Data.DataViewRowState.Deleted))
        End Function
        
        Private Function UpdateRows(ByVal adapter As SqliteTableAdapter, ByVal table As Global.System.Data.DataTable, ByVal state As Global.System.Data.DataViewRowState) As Integer
            If (adapter Is Nothing) Then
                Return 0
            End If
            Return adapter.Update(table.Select(Nothing, Nothing, state))
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
End Namespace
