'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SeriesDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class SeriesDataSet2
    Inherits Global.System.Data.DataSet
    
    Private tableSERIES As SERIESDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the SERIES table, its columns and its Titre
        ' constraint are set up as one initialization. The handlers are attached only after that,
        ' so later table or relation removals reach SchemaChanged.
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
        ' In binary form the base constructor has already restored the tables and rows. The
        ' SERIESDataTable serialization constructor has already bound its own column fields
        ' through InitVars, so InitVars(False) only re-points tableSERIES.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML path the schema is stored as one string under the name XmlSchema. Both
        ' branches below parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first read into a plain throwaway DataSet. Its SERIES
        ' table is then replaced by a typed SERIESDataTable, so rows created later are SERIESRow
        ' instances.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no SERIES table, none is added here, and InitVars later leaves
            ' tableSERIES as Nothing.
            If (Not (ds.Tables("SERIES")) Is Nothing) Then
                MyBase.Tables.Add(New SERIESDataTable(ds.Tables("SERIES")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed table added above came from the copy constructor and has no columns yet.
            ' Merge with MissingSchemaAction.Add copies the columns and constraints into it, and
            ' InitVars then binds the typed column fields by name.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized row data. It must come after the schema steps above so the rows
        ' have columns to land in.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table. It can be Nothing after the table is removed, or when a
    ''' deserialized schema did not contain SERIES.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SERIES() As SERIESDataTable
        Get
            Return Me.tableSERIES
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a field of this class. Clone copies it explicitly for that
    ''' reason.
    ''' </summary>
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
    
    ''' <summary>
    ''' Hides the collection from designer serialization. It is still the same collection as the
    ''' base one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same hiding as Tables. SchemaChanged watches this collection's removals too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base class calls this when it needs the schema of a derived set built. It runs the same
    ''' InitClass as the public constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone yields a schema-only copy of this same type. InitVars re-points the copy's
    ''' tableSERIES and column fields at the copy's own objects, not this instance's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SeriesDataSet2 = CType(MyBase.Clone,SeriesDataSet2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returns False so designers emit no code for the Tables contents. The schema comes from
    ''' InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False for the same reason as ShouldSerializeTables.
    ''' </summary>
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
            If (Not (ds.Tables("SERIES")) Is Nothing) Then
                MyBase.Tables.Add(New SERIESDataTable(ds.Tables("SERIES")))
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
        ' Rewinds the stream. Without this the reader would start at the end of what was just
        ' written and find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSERIES = CType(MyBase.Tables("SERIES"),SERIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSERIES) Is Nothing) Then
                Me.tableSERIES.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SeriesDataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SeriesDataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSERIES = New SERIESDataTable
        MyBase.Tables.Add(Me.tableSERIES)
    End Sub
    
    ''' <summary>
    ''' Returns False so the designer does not persist the SERIES property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSERIES() As Boolean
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
        Dim ds As SeriesDataSet2 = New SeriesDataSet2
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events. It carries the row already cast to SERIESRow.
    ''' </summary>
    Public Delegate Sub SERIESRowChangeEventHandler(ByVal sender As Object, ByVal e As SERIESRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class SERIESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. InitClass sets them for new tables and InitVars sets them by
        ''' name for cloned or deserialized tables. SERIESRow reads every column through them.
        ''' </summary>
        Private columnTitre As Global.System.Data.DataColumn
        
        Private columnStyle As Global.System.Data.DataColumn
        
        Private columnComplète As Global.System.Data.DataColumn
        
        Private columnEnCours As Global.System.Data.DataColumn
        
        Private columnFinie As Global.System.Data.DataColumn
        
        Private columnOneShot As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SERIES"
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
        Public ReadOnly Property TitreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStyle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComplèteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplète
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnCoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnCours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OneShotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOneShot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows in the Deleted state.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SERIESRow
            Get
                ' Valid indexes run from 0 to Count minus 1, and other values make Rows(index)
                ' throw. The cast succeeds because NewRowFromBuilder makes every row a SERIESRow.
                Return CType(Me.Rows(index),SERIESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events below are raised by the On overrides further down, after the base
        ''' DataTable events.
        ''' </summary>
        Public Event SERIESRowChanging As SERIESRowChangeEventHandler
        
        Public Event SERIESRowChanged As SERIESRowChangeEventHandler
        
        Public Event SERIESRowDeleting As SERIESRowChangeEventHandler
        
        Public Event SERIESRowDeleted As SERIESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSERIESRow(ByVal row As SERIESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSERIESRow(ByVal Titre As String, ByVal Style As String, ByVal Complète As Boolean, ByVal EnCours As Boolean, ByVal Finie As Boolean, _
                    ByVal OneShot As Boolean) As SERIESRow
            ' The array order must match the column order set in InitClass: Titre, Style,
            ' Complète, EnCours, Finie, OneShot. For example, ("A", "B", True, False, False, True)
            ' gives Complète = True and OneShot = True.
            Dim rowSERIESRow As SERIESRow = CType(Me.NewRow,SERIESRow)
            rowSERIESRow.ItemArray = New Object() {Titre, Style, Complète, EnCours, Finie, OneShot}
            Me.Rows.Add(rowSERIESRow)
            Return rowSERIESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTitre(ByVal Titre As String) As SERIESRow
            ' Rows.Find works only because Constraint1 makes Titre the primary key. It returns
            ' Nothing when no row has that Titre, and string matching follows the CaseSensitive
            ' setting.
            Return CType(Me.Rows.Find(New Object() {Titre}),SERIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as Object, so a For Each over the table can declare its variable as
            ' SERIESRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars re-reads the column fields by name from the clone's Columns, so the clone's
            ' rows use the clone's columns.
            Dim cln As SERIESDataTable = CType(MyBase.Clone,SERIESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SERIESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTitre = MyBase.Columns("Titre")
            Me.columnStyle = MyBase.Columns("Style")
            Me.columnComplète = MyBase.Columns("Complète")
            Me.columnEnCours = MyBase.Columns("EnCours")
            Me.columnFinie = MyBase.Columns("Finie")
            Me.columnOneShot = MyBase.Columns("OneShot")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTitre = New Global.System.Data.DataColumn("Titre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitre)
            Me.columnStyle = New Global.System.Data.DataColumn("Style", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStyle)
            Me.columnComplète = New Global.System.Data.DataColumn("Complète", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplète)
            Me.columnEnCours = New Global.System.Data.DataColumn("EnCours", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnCours)
            Me.columnFinie = New Global.System.Data.DataColumn("Finie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinie)
            Me.columnOneShot = New Global.System.Data.DataColumn("OneShot", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOneShot)
            ' The True argument makes Titre the table's primary key, which FindByTitre depends on.
            ' Unique = True below describes the same rule on the column itself.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTitre}, true))
            Me.columnTitre.AllowDBNull = false
            Me.columnTitre.Unique = true
            ' String values longer than 255 characters in Titre or Style are rejected when
            ' assigned.
            Me.columnTitre.MaxLength = 255
            Me.columnStyle.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSERIESRow() As SERIESRow
            Return CType(Me.NewRow,SERIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SERIESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SERIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SERIESRowChangedEvent) Is Nothing) Then
                RaiseEvent SERIESRowChanged(Me, New SERIESRowChangeEvent(CType(e.Row,SERIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SERIESRowChangingEvent) Is Nothing) Then
                RaiseEvent SERIESRowChanging(Me, New SERIESRowChangeEvent(CType(e.Row,SERIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SERIESRowDeletedEvent) Is Nothing) Then
                RaiseEvent SERIESRowDeleted(Me, New SERIESRowChangeEvent(CType(e.Row,SERIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SERIESRowDeletingEvent) Is Nothing) Then
                RaiseEvent SERIESRowDeleting(Me, New SERIESRowChangeEvent(CType(e.Row,SERIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSERIESRow(ByVal row As SERIESRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. No pending
            ' deletion remains for a later save to apply.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SeriesDataSet2 = New SeriesDataSet2
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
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
            attribute2.FixedValue = "SERIESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SERIESRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, set once when the row is built. Every property uses it to reach
        ''' the cached column objects.
        ''' </summary>
        Private tableSERIES As SERIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSERIES = CType(Me.Table,SERIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titre() As String
            Get
                ' This getter has no DBNull guard because Titre is non-null once the row is added.
                ' On a fresh detached row the column still holds DBNull, and this cast throws
                ' InvalidCastException.
                Return CType(Me(Me.tableSERIES.TitreColumn),String)
            End Get
            Set
                Me(Me.tableSERIES.TitreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Style() As String
            Get
                ' A DBNull value makes the String cast throw InvalidCastException. That exception
                ' is rewrapped as StrongTypingException, so callers should test IsStyleNull before
                ' reading.
                Try 
                    Return CType(Me(Me.tableSERIES.StyleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Style' dans la table 'SERIES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERIES.StyleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Complète() As Boolean
            Get
                ' Same DBNull handling as Style. Complète is a nullable Boolean column, so check
                ' IsComplèteNull before reading.
                Try 
                    Return CType(Me(Me.tableSERIES.ComplèteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Complète' dans la table 'SERIES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERIES.ComplèteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnCours() As Boolean
            Get
                ' Same DBNull rewrapping as Complète. Check IsEnCoursNull first.
                Try 
                    Return CType(Me(Me.tableSERIES.EnCoursColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EnCours' dans la table 'SERIES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERIES.EnCoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Finie() As Boolean
            Get
                ' Same DBNull rewrapping as Complète. Check IsFinieNull first.
                Try 
                    Return CType(Me(Me.tableSERIES.FinieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Finie' dans la table 'SERIES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERIES.FinieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OneShot() As Boolean
            Get
                ' Same DBNull rewrapping as Complète. Check IsOneShotNull first.
                Try 
                    Return CType(Me(Me.tableSERIES.OneShotColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OneShot' dans la table 'SERIES' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERIES.OneShotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStyleNull() As Boolean
            ' This is the guard to call before reading Style, since that getter throws on DBNull.
            Return Me.IsNull(Me.tableSERIES.StyleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStyleNull()
            ' Allowed because Style keeps the default AllowDBNull setting. No equivalent exists
            ' for Titre, which rejects DBNull.
            Me(Me.tableSERIES.StyleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComplèteNull() As Boolean
            ' This is the guard to call before reading Complète.
            Return Me.IsNull(Me.tableSERIES.ComplèteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComplèteNull()
            ' Stores DBNull, which the Complète getter then reports as a StrongTypingException.
            Me(Me.tableSERIES.ComplèteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnCoursNull() As Boolean
            ' This is the guard to call before reading EnCours.
            Return Me.IsNull(Me.tableSERIES.EnCoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnCoursNull()
            ' Stores DBNull, which the EnCours getter then reports as a StrongTypingException.
            Me(Me.tableSERIES.EnCoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinieNull() As Boolean
            ' This is the guard to call before reading Finie.
            Return Me.IsNull(Me.tableSERIES.FinieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinieNull()
            ' Stores DBNull, which the Finie getter then reports as a StrongTypingException.
            Me(Me.tableSERIES.FinieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOneShotNull() As Boolean
            ' This is the guard to call before reading OneShot.
            Return Me.IsNull(Me.tableSERIES.OneShotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOneShotNull()
            ' Stores DBNull, which the OneShot getter then reports as a StrongTypingException.
            Me(Me.tableSERIES.OneShotColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SERIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, already cast to SERIESRow by the table's On overrides.
        ''' </summary>
        Private eventRow As SERIESRow
        
        ''' <summary>
        ''' The DataRowAction taken from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SERIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SERIESRow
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

Namespace SeriesDataSet2TableAdapters
    
    '''<summary>
    '''Reads and writes the SERIES table, keyed on Titre.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SERIESTableAdapter
        Inherits Global.Gestionnaire_de_Collection_TelneTec.CollectionTableAdapter
        
        Public Sub New()
            ' Passes the base constructor the table name and key column that match this data set:
            ' the SERIES table and its Titre primary key.
            MyBase.New("SERIES", "Titre")
        End Sub
    End Class
End Namespace
