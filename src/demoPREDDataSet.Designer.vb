'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("demoPREDDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class demoPREDDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabledemoPRED As demoPREDDataTable
    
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
            If (Not (ds.Tables("demoPRED")) Is Nothing) Then
                MyBase.Tables.Add(New demoPREDDataTable(ds.Tables("demoPRED")))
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
    Public ReadOnly Property demoPRED() As demoPREDDataTable
        Get
            Return Me.tabledemoPRED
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
        Dim cln As demoPREDDataSet = CType(MyBase.Clone,demoPREDDataSet)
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
            If (Not (ds.Tables("demoPRED")) Is Nothing) Then
                MyBase.Tables.Add(New demoPREDDataTable(ds.Tables("demoPRED")))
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
        Me.tabledemoPRED = CType(MyBase.Tables("demoPRED"),demoPREDDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledemoPRED) Is Nothing) Then
                Me.tabledemoPRED.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "demoPREDDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/demoPREDDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledemoPRED = New demoPREDDataTable
        MyBase.Tables.Add(Me.tabledemoPRED)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedemoPRED() As Boolean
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
        Dim ds As demoPREDDataSet = New demoPREDDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub demoPREDRowChangeEventHandler(ByVal sender As Object, ByVal e As demoPREDRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class demoPREDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOriginal_ID As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnElement As Global.System.Data.DataColumn
        
        Private columnFamily As Global.System.Data.DataColumn
        
        Private columnChromosome As Global.System.Data.DataColumn
        
        Private columnLocus As Global.System.Data.DataColumn
        
        Private columnGenome_coordinates As Global.System.Data.DataColumn
        
        Private columnBrowser_link As Global.System.Data.DataColumn
        
        Private columnBrowser_link_for_PCR As Global.System.Data.DataColumn
        
        Private columnAccesion As Global.System.Data.DataColumn
        
        Private columnFrequency As Global.System.Data.DataColumn
        
        Private columnGene As Global.System.Data.DataColumn
        
        Private columnGene_position As Global.System.Data.DataColumn
        
        Private columnStanford As Global.System.Data.DataColumn
        
        Private columnOrientation As Global.System.Data.DataColumn
        
        Private columnDirection As Global.System.Data.DataColumn
        
        Private columnSequence As Global.System.Data.DataColumn
        
        Private columnDirect_repeats As Global.System.Data.DataColumn
        
        Private columnPrimer_For As Global.System.Data.DataColumn
        
        Private columnPrimer_Rev As Global.System.Data.DataColumn
        
        Private columnTm As Global.System.Data.DataColumn
        
        Private columnInsertion As Global.System.Data.DataColumn
        
        Private columnDeletion As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "demoPRED"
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
        Public ReadOnly Property Original_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginal_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamily
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChromosomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChromosome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Genome_coordinatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenome_coordinates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Browser_linkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrowser_link
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Browser_link_for_PCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrowser_link_for_PCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccesionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccesion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GeneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGene
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Gene_positionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGene_position
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StanfordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStanford
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrientationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrientation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Direct_repeatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirect_repeats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Primer_ForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimer_For
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Primer_RevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimer_Rev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsertionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeletion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As demoPREDRow
            Get
                Return CType(Me.Rows(index),demoPREDRow)
            End Get
        End Property
        
        Public Event demoPREDRowChanging As demoPREDRowChangeEventHandler
        
        Public Event demoPREDRowChanged As demoPREDRowChangeEventHandler
        
        Public Event demoPREDRowDeleting As demoPREDRowChangeEventHandler
        
        Public Event demoPREDRowDeleted As demoPREDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddemoPREDRow(ByVal row As demoPREDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddemoPREDRow( _
                    ByVal Original_ID As String,  _
                    ByVal Type As String,  _
                    ByVal Element As String,  _
                    ByVal Family As String,  _
                    ByVal Chromosome As String,  _
                    ByVal Locus As String,  _
                    ByVal Genome_coordinates As String,  _
                    ByVal Browser_link As String,  _
                    ByVal Browser_link_for_PCR As String,  _
                    ByVal Accesion As String,  _
                    ByVal Frequency As String,  _
                    ByVal Gene As String,  _
                    ByVal Gene_position As Double,  _
                    ByVal Stanford As String,  _
                    ByVal Orientation As String,  _
                    ByVal Direction As String,  _
                    ByVal Sequence As String,  _
                    ByVal Direct_repeats As String,  _
                    ByVal Primer_For As String,  _
                    ByVal Primer_Rev As String,  _
                    ByVal Tm As Double,  _
                    ByVal Insertion As Double,  _
                    ByVal Deletion As Double,  _
                    ByVal Reference As String) As demoPREDRow
            Dim rowdemoPREDRow As demoPREDRow = CType(Me.NewRow,demoPREDRow)
            Dim columnValuesArray() As Object = New Object() {Original_ID, Type, Element, Family, Chromosome, Locus, Genome_coordinates, Browser_link, Browser_link_for_PCR, Accesion, Frequency, Gene, Gene_position, Stanford, Orientation, Direction, Sequence, Direct_repeats, Primer_For, Primer_Rev, Tm, Insertion, Deletion, Reference}
            rowdemoPREDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdemoPREDRow)
            Return rowdemoPREDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOriginal_ID(ByVal Original_ID As String) As demoPREDRow
            Return CType(Me.Rows.Find(New Object() {Original_ID}),demoPREDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As demoPREDDataTable = CType(MyBase.Clone,demoPREDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New demoPREDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOriginal_ID = MyBase.Columns("Original ID")
            Me.columnType = MyBase.Columns("Type")
            Me.columnElement = MyBase.Columns("Element")
            Me.columnFamily = MyBase.Columns("Family")
            Me.columnChromosome = MyBase.Columns("Chromosome")
            Me.columnLocus = MyBase.Columns("Locus")
            Me.columnGenome_coordinates = MyBase.Columns("Genome coordinates")
            Me.columnBrowser_link = MyBase.Columns("Browser link")
            Me.columnBrowser_link_for_PCR = MyBase.Columns("Browser link for PCR")
            Me.columnAccesion = MyBase.Columns("Accesion")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnGene = MyBase.Columns("Gene")
            Me.columnGene_position = MyBase.Columns("Gene position")
            Me.columnStanford = MyBase.Columns("Stanford")
            Me.columnOrientation = MyBase.Columns("Orientation")
            Me.columnDirection = MyBase.Columns("Direction")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnDirect_repeats = MyBase.Columns("Direct repeats")
            Me.columnPrimer_For = MyBase.Columns("Primer For")
            Me.columnPrimer_Rev = MyBase.Columns("Primer Rev")
            Me.columnTm = MyBase.Columns("Tm")
            Me.columnInsertion = MyBase.Columns("Insertion")
            Me.columnDeletion = MyBase.Columns("Deletion")
            Me.columnReference = MyBase.Columns("Reference")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOriginal_ID = New Global.System.Data.DataColumn("Original ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOriginal_ID.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Original_ID")
            Me.columnOriginal_ID.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Original_IDColumn")
            Me.columnOriginal_ID.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOriginal_ID")
            Me.columnOriginal_ID.ExtendedProperties.Add("Generator_UserColumnName", "Original ID")
            MyBase.Columns.Add(Me.columnOriginal_ID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnElement = New Global.System.Data.DataColumn("Element", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElement)
            Me.columnFamily = New Global.System.Data.DataColumn("Family", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamily)
            Me.columnChromosome = New Global.System.Data.DataColumn("Chromosome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChromosome)
            Me.columnLocus = New Global.System.Data.DataColumn("Locus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocus)
            Me.columnGenome_coordinates = New Global.System.Data.DataColumn("Genome coordinates", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnGenome_coordinates.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Genome_coordinates")
            Me.columnGenome_coordinates.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Genome_coordinatesColumn")
            Me.columnGenome_coordinates.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnGenome_coordinates")
            Me.columnGenome_coordinates.ExtendedProperties.Add("Generator_UserColumnName", "Genome coordinates")
            MyBase.Columns.Add(Me.columnGenome_coordinates)
            Me.columnBrowser_link = New Global.System.Data.DataColumn("Browser link", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBrowser_link.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Browser_link")
            Me.columnBrowser_link.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Browser_linkColumn")
            Me.columnBrowser_link.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnBrowser_link")
            Me.columnBrowser_link.ExtendedProperties.Add("Generator_UserColumnName", "Browser link")
            MyBase.Columns.Add(Me.columnBrowser_link)
            Me.columnBrowser_link_for_PCR = New Global.System.Data.DataColumn("Browser link for PCR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBrowser_link_for_PCR.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Browser_link_for_PCR")
            Me.columnBrowser_link_for_PCR.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Browser_link_for_PCRColumn")
            Me.columnBrowser_link_for_PCR.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnBrowser_link_for_PCR")
            Me.columnBrowser_link_for_PCR.ExtendedProperties.Add("Generator_UserColumnName", "Browser link for PCR")
            MyBase.Columns.Add(Me.columnBrowser_link_for_PCR)
            Me.columnAccesion = New Global.System.Data.DataColumn("Accesion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccesion)
            Me.columnFrequency = New Global.System.Data.DataColumn("Frequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnGene = New Global.System.Data.DataColumn("Gene", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGene)
            Me.columnGene_position = New Global.System.Data.DataColumn("Gene position", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.columnGene_position.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Gene_position")
            Me.columnGene_position.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Gene_positionColumn")
            Me.columnGene_position.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnGene_position")
            Me.columnGene_position.ExtendedProperties.Add("Generator_UserColumnName", "Gene position")
            MyBase.Columns.Add(Me.columnGene_position)
            Me.columnStanford = New Global.System.Data.DataColumn("Stanford", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStanford)
            Me.columnOrientation = New Global.System.Data.DataColumn("Orientation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrientation)
            Me.columnDirection = New Global.System.Data.DataColumn("Direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirection)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnDirect_repeats = New Global.System.Data.DataColumn("Direct repeats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDirect_repeats.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Direct_repeats")
            Me.columnDirect_repeats.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Direct_repeatsColumn")
            Me.columnDirect_repeats.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDirect_repeats")
            Me.columnDirect_repeats.ExtendedProperties.Add("Generator_UserColumnName", "Direct repeats")
            MyBase.Columns.Add(Me.columnDirect_repeats)
            Me.columnPrimer_For = New Global.System.Data.DataColumn("Primer For", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPrimer_For.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Primer_For")
            Me.columnPrimer_For.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Primer_ForColumn")
            Me.columnPrimer_For.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPrimer_For")
            Me.columnPrimer_For.ExtendedProperties.Add("Generator_UserColumnName", "Primer For")
            MyBase.Columns.Add(Me.columnPrimer_For)
            Me.columnPrimer_Rev = New Global.System.Data.DataColumn("Primer Rev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPrimer_Rev.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Primer_Rev")
            Me.columnPrimer_Rev.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Primer_RevColumn")
            Me.columnPrimer_Rev.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnPrimer_Rev")
            Me.columnPrimer_Rev.ExtendedProperties.Add("Generator_UserColumnName", "Primer Rev")
            MyBase.Columns.Add(Me.columnPrimer_Rev)
            Me.columnTm = New Global.System.Data.DataColumn("Tm", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTm)
            Me.columnInsertion = New Global.System.Data.DataColumn("Insertion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertion)
            Me.columnDeletion = New Global.System.Data.DataColumn("Deletion", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeletion)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOriginal_ID}, true))
            Me.columnOriginal_ID.AllowDBNull = false
            Me.columnOriginal_ID.Unique = true
            Me.columnOriginal_ID.MaxLength = 255
            Me.columnType.MaxLength = 255
            Me.columnElement.MaxLength = 255
            Me.columnFamily.MaxLength = 255
            Me.columnChromosome.MaxLength = 255
            Me.columnLocus.MaxLength = 255
            Me.columnGenome_coordinates.MaxLength = 255
            Me.columnBrowser_link.MaxLength = 255
            Me.columnBrowser_link_for_PCR.MaxLength = 255
            Me.columnAccesion.MaxLength = 255
            Me.columnFrequency.MaxLength = 255
            Me.columnGene.MaxLength = 255
            Me.columnStanford.MaxLength = 255
            Me.columnOrientation.MaxLength = 255
            Me.columnDirection.MaxLength = 255
            Me.columnSequence.MaxLength = 536870910
            Me.columnDirect_repeats.MaxLength = 255
            Me.columnPrimer_For.MaxLength = 255
            Me.columnPrimer_Rev.MaxLength = 255
            Me.columnReference.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdemoPREDRow() As demoPREDRow
            Return CType(Me.NewRow,demoPREDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New demoPREDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(demoPREDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.demoPREDRowChangedEvent) Is Nothing) Then
                RaiseEvent demoPREDRowChanged(Me, New demoPREDRowChangeEvent(CType(e.Row,demoPREDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.demoPREDRowChangingEvent) Is Nothing) Then
                RaiseEvent demoPREDRowChanging(Me, New demoPREDRowChangeEvent(CType(e.Row,demoPREDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.demoPREDRowDeletedEvent) Is Nothing) Then
                RaiseEvent demoPREDRowDeleted(Me, New demoPREDRowChangeEvent(CType(e.Row,demoPREDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.demoPREDRowDeletingEvent) Is Nothing) Then
                RaiseEvent demoPREDRowDeleting(Me, New demoPREDRowChangeEvent(CType(e.Row,demoPREDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedemoPREDRow(ByVal row As demoPREDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As demoPREDDataSet = New demoPREDDataSet
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "demoPREDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class demoPREDRow
        Inherits Global.System.Data.DataRow
        
        Private tabledemoPRED As demoPREDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledemoPRED = CType(Me.Table,demoPREDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Original_ID() As String
            Get
                Return CType(Me(Me.tabledemoPRED.Original_IDColumn),String)
            End Get
            Set
                Me(Me.tabledemoPRED.Original_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Element() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.ElementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Element' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.ElementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Family() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.FamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Family' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.FamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chromosome() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.ChromosomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chromosome' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.ChromosomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Locus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.LocusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Locus' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.LocusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Genome_coordinates() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.Genome_coordinatesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Genome coordinates' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.Genome_coordinatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Browser_link() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.Browser_linkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Browser link' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.Browser_linkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Browser_link_for_PCR() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.Browser_link_for_PCRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Browser link for PCR' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.Browser_link_for_PCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Accesion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.AccesionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Accesion' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.AccesionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.FrequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Frequency' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gene() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.GeneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gene' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.GeneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gene_position() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.Gene_positionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gene position' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.Gene_positionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stanford() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.StanfordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stanford' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.StanfordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Orientation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.OrientationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orientation' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.OrientationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direction() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direction' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.DirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sequence() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.SequenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sequence' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.SequenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Direct_repeats() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.Direct_repeatsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direct repeats' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.Direct_repeatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Primer_For() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.Primer_ForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Primer For' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.Primer_ForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Primer_Rev() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.Primer_RevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Primer Rev' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.Primer_RevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tm() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.TmColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tm' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.TmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Insertion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.InsertionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Insertion' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.InsertionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deletion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.DeletionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deletion' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.DeletionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tabledemoPRED.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'demoPRED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledemoPRED.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tabledemoPRED.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElementNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.ElementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElementNull()
            Me(Me.tabledemoPRED.ElementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamilyNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.FamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamilyNull()
            Me(Me.tabledemoPRED.FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChromosomeNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.ChromosomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChromosomeNull()
            Me(Me.tabledemoPRED.ChromosomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocusNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.LocusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocusNull()
            Me(Me.tabledemoPRED.LocusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenome_coordinatesNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.Genome_coordinatesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenome_coordinatesNull()
            Me(Me.tabledemoPRED.Genome_coordinatesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrowser_linkNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.Browser_linkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrowser_linkNull()
            Me(Me.tabledemoPRED.Browser_linkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrowser_link_for_PCRNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.Browser_link_for_PCRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrowser_link_for_PCRNull()
            Me(Me.tabledemoPRED.Browser_link_for_PCRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccesionNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.AccesionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccesionNull()
            Me(Me.tabledemoPRED.AccesionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrequencyNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.FrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrequencyNull()
            Me(Me.tabledemoPRED.FrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeneNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.GeneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeneNull()
            Me(Me.tabledemoPRED.GeneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGene_positionNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.Gene_positionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGene_positionNull()
            Me(Me.tabledemoPRED.Gene_positionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStanfordNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.StanfordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStanfordNull()
            Me(Me.tabledemoPRED.StanfordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrientationNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.OrientationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrientationNull()
            Me(Me.tabledemoPRED.OrientationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDirectionNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.DirectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDirectionNull()
            Me(Me.tabledemoPRED.DirectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSequenceNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.SequenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSequenceNull()
            Me(Me.tabledemoPRED.SequenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDirect_repeatsNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.Direct_repeatsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDirect_repeatsNull()
            Me(Me.tabledemoPRED.Direct_repeatsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrimer_ForNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.Primer_ForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrimer_ForNull()
            Me(Me.tabledemoPRED.Primer_ForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrimer_RevNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.Primer_RevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrimer_RevNull()
            Me(Me.tabledemoPRED.Primer_RevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTmNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.TmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTmNull()
            Me(Me.tabledemoPRED.TmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsertionNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.InsertionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsertionNull()
            Me(Me.tabledemoPRED.InsertionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletionNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.DeletionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletionNull()
            Me(Me.tabledemoPRED.DeletionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tabledemoPRED.ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenceNull()
            Me(Me.tabledemoPRED.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class demoPREDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As demoPREDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As demoPREDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As demoPREDRow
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

Namespace demoPREDDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class demoPREDTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private Const SelectText As String = "SELECT [Original ID], Type, Element, Family, Chromosome, Locus, [Genome coordinates], [Browser link], [Browser link for PCR], Accesion, Frequency, Gene, [Gene position], Stanford, Orientation, Direction, Sequence, [Direct repeats], [Primer For], [Primer Rev], Tm, Insertion, Deletion, Reference FROM demoPRED"
        
        Private _clearBeforeFill As Boolean = true
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        'The provider is the one the <connectionStrings> entry names, so that the same code serves any.
        Private Function Factory() As Global.System.Data.Common.DbProviderFactory
            Dim setting As Global.System.Configuration.ConnectionStringSettings = Global.System.Configuration.ConfigurationManager.ConnectionStrings("PRED_demo_.My.MySettings.demoPREDConnectionString")
            Return Global.System.Data.Common.DbProviderFactories.GetFactory(setting.ProviderName)
        End Function
        
        Private Function CreateAdapter(ByVal factory As Global.System.Data.Common.DbProviderFactory, ByVal commandText As String) As Global.System.Data.Common.DbDataAdapter
            Dim connection As Global.System.Data.Common.DbConnection = factory.CreateConnection
            connection.ConnectionString = Global.PRED_demo_.My.MySettings.Default.demoPREDConnectionString
            Dim adapter As Global.System.Data.Common.DbDataAdapter = factory.CreateDataAdapter
            adapter.SelectCommand = connection.CreateCommand
            adapter.SelectCommand.CommandText = commandText
            Return adapter
        End Function
        
        Private Function FillFrom(ByVal adapter As Global.System.Data.Common.DbDataAdapter, ByVal dataTable As demoPREDDataSet.demoPREDDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return adapter.Fill(dataTable)
        End Function
        
        Public Overridable Function Fill(ByVal dataTable As demoPREDDataSet.demoPREDDataTable) As Integer
            Return Me.FillFrom(Me.CreateAdapter(Me.Factory, SelectText), dataTable)
        End Function
        
        Public Overridable Function Find(ByVal dataTable As demoPREDDataSet.demoPREDDataTable, ByVal Original_ID As String, ByVal Type As String, ByVal Element As String, ByVal Family As String, ByVal Chromosome As String, ByVal Locus As String, ByVal Accesion As String, ByVal Frequency As String, ByVal Gene As String) As Integer
            'A column left at "%" matches a record with no value in it too, so each nullable column's value is given twice.
            Dim adapter As Global.System.Data.Common.DbDataAdapter = Me.CreateAdapter(Me.Factory, SelectText & " WHERE [Original ID] LIKE ? AND (Type LIKE ? OR ? = '%' AND Type IS NULL) AND (Element LIKE ? OR ? = '%' AND Element IS NULL) AND (Family LIKE ? OR ? = '%' AND Family IS NULL) AND (Chromosome LIKE ? OR ? = '%' AND Chromosome IS NULL) AND (Locus LIKE ? OR ? = '%' AND Locus IS NULL) AND (Accesion LIKE ? OR ? = '%' AND Accesion IS NULL) AND (Frequency LIKE ? OR ? = '%' AND Frequency IS NULL) AND (Gene LIKE ? OR ? = '%' AND Gene IS NULL)")
            For Each value As String In New String() {Original_ID, Type, Type, Element, Element, Family, Family, Chromosome, Chromosome, Locus, Locus, Accesion, Accesion, Frequency, Frequency, Gene, Gene}
                Dim parameter As Global.System.Data.Common.DbParameter = adapter.SelectCommand.CreateParameter
                parameter.Value = value
                adapter.SelectCommand.Parameters.Add(parameter)
            Next
            Return Me.FillFrom(adapter, dataTable)
        End Function
        
        'The command builder writes the INSERT, UPDATE and DELETE commands, keyed by [Original ID].
        Public Overridable Function Update(ByVal dataTable As demoPREDDataSet.demoPREDDataTable) As Integer
            Dim factory As Global.System.Data.Common.DbProviderFactory = Me.Factory
            Dim builder As Global.System.Data.Common.DbCommandBuilder = factory.CreateCommandBuilder
            builder.QuotePrefix = "["
            builder.QuoteSuffix = "]"
            builder.ConflictOption = Global.System.Data.ConflictOption.OverwriteChanges
            builder.DataAdapter = Me.CreateAdapter(factory, SelectText)
            Return builder.DataAdapter.Update(dataTable)
        End Function
    End Class
End Namespace
