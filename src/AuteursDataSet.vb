'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AuteursDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class AuteursDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the table named AUTEURS inside MyBase.Tables. InitClass sets it when the
    ''' table is created, and InitVars re-reads it after cloning, deserializing, XML reading or
    ''' removing a table. Until that re-read it can point at a table that is no longer in the
    ''' collection.
    ''' </summary>
    Private tableAUTEURS As AUTEURSDataTable
    
    ''' <summary>
    ''' Kept in this field rather than in the base class, so Clone copies it across by hand. It
    ''' starts as IncludeSchema, and InitClass sets that value again.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the empty typed set. InitClass runs between BeginInit and EndInit, so the table and
    ''' its columns are added as one initialization batch. The schema handler is attached
    ''' afterwards, and it keeps tableAUTEURS in step with later changes to the Tables and Relations
    ''' collections.
    ''' </summary>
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
    
    ''' <summary>
    ''' Deserialization constructor with two paths. Binary payloads are rebuilt by the base class
    ''' and only need the typed fields re-bound. XML payloads carry a schema string and then the
    ''' data, and they are rebuilt in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The third argument is False, so the XML branch below builds the schema itself from the
        ' stored XmlSchema string instead of leaving it to the base constructor.
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False skips the table's own InitVars. A binary-deserialized AUTEURSDataTable already
            ' ran InitVars in its serialization constructor, so only the set-level field needs
            ' binding here.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is read before the mode is checked because both branches below parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema means the stored schema describes this set's own shape. It is parsed into
        ' a scratch DataSet, then copied onto this instance property by property and merged, so
        ' the typed table class replaces the plain one.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is built through the copy constructor, which copies only table-level
            ' settings and no columns. The columns arrive through the Merge below. If the schema
            ' has no AUTEURS table, nothing is added and tableAUTEURS ends up Nothing after
            ' InitVars.
            If (Not (ds.Tables("AUTEURS")) Is Nothing) Then
                MyBase.Tables.Add(New AUTEURSDataTable(ds.Tables("AUTEURS")))
            End If
            ' These settings are copied from the scratch set one by one, because Merge transfers
            ' tables and columns but not these dataset-level properties.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' PreserveChanges is False, and MissingSchemaAction.Add creates the columns of the
            ' scratch AUTEURS table inside the typed table that was added empty above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge so that the column fields of the typed table find the columns that
            ' Merge just created. If it ran earlier, every column field would stay Nothing.
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema is read straight into this instance, which already
            ' holds the AUTEURS table and its columns from the base construction path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The rows are loaded only after the schema exists, so each stored value finds its column.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables. It is Nothing when the set has no AUTEURS
    ''' table, for example after that table has been removed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AUTEURS() As AUTEURSDataTable
        Get
            Return Me.tableAUTEURS
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden only so that the value lives in _schemaSerializationMode. The getter and setter
    ''' read and write that field and nothing else.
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
    ''' Shadowed only to hide the collection from designer serialization. The getter returns the
    ''' base collection unchanged.
    ''' </summary>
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
    
    ''' <summary>
    ''' Called by the base class when it builds a derived set on its own, for example while cloning.
    ''' It repeats the constructor's table setup but attaches no schema handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone produces an AuteursDataSet whose AUTEURS table is the cloned one, so InitVars
    ''' re-reads that table and its column fields. Without this, tableAUTEURS in the clone could
    ''' point at a table that is not in the clone.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AuteursDataSet = CType(MyBase.Clone,AuteursDataSet)
        cln.InitVars
        ' The mode is held in a private field, so the base Clone does not copy it. It is copied by
        ' hand here.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing the Tables collection. The typed AUTEURS
    ''' property and InitClass rebuild it instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the set back from XML in one of two ways, chosen by the schema mode the reader
    ''' reports. It mirrors the XML branch of the deserialization constructor, but here the data
    ''' comes from the same reader as the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables first. Without it, adding a second table named
            ' AUTEURS below would collide with the one InitClass created.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch set takes both schema and data from the reader, and Merge
            ' then moves the rows into the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("AUTEURS")) Is Nothing) Then
                MyBase.Tables.Add(New AUTEURSDataTable(ds.Tables("AUTEURS")))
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
            ' The existing typed schema is kept, the XML is read into it, and InitVars re-binds
            ' the fields in case reading replaced any table.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this set's schema as an XmlSchema object by writing it to an in-memory stream and
    ''' parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream, which sits at its end after the write. Without this the reader would
        ' find no schema text.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True), which also re-binds the column fields of the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the AUTEURS table from the collection by name, and optionally that table's column
    ''' fields. It is called after any step that may replace or remove tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The collection lookup gives Nothing when no table has that name, so the field becomes
        ' Nothing. A table named AUTEURS that is not an AUTEURSDataTable makes this cast throw
        ' InvalidCastException.
        Me.tableAUTEURS = CType(MyBase.Tables("AUTEURS"),AUTEURSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAUTEURS) Is Nothing) Then
                Me.tableAUTEURS.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level settings and creates the single AUTEURS table. Only constructors and
    ''' InitializeDerivedDataSet call it, inside BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AuteursDataSet"
        Me.Prefix = ""
        ' GetTypedDataSetSchema and GetTypedTableSchema read this namespace back through
        ' ds.Namespace, so changing it changes the schemas they publish.
        Me.Namespace = "http://tempuri.org/AuteursDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAUTEURS = New AUTEURSDataTable()
        MyBase.Tables.Add(Me.tableAUTEURS)
    End Sub
    
    ''' <summary>
    ''' Returns False, which keeps the AUTEURS property out of designer serialization, in the same
    ''' way ShouldSerializeTables does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAUTEURS() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handler for changes to both the Tables and Relations collections. Only removals call
    ''' InitVars, so the cached table field is re-read as soon as a table may have gone. Additions
    ''' leave the field as it is.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the XmlSchemaProvider attribute on the class. Each call builds a
    ''' fresh set, adds its full schema to xs, and describes the root as a sequence with a single
    ''' any element in the set's namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AuteursDataSet = New AuteursDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        ' This any particle allows whatever element the added schema defines in the set's
        ' namespace, so the root type itself needs no element list.
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the row already cast to
    ''' AUTEURSRow.
    ''' </summary>
    Public Delegate Sub AUTEURSRowChangeEventHandler(ByVal sender As Object, ByVal e As AUTEURSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AUTEURSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are set by InitClass when the table is created, or by InitVars after
        ''' cloning or deserialization. A table built through the copy constructor leaves them
        ''' Nothing until its columns exist and InitVars has run.
        ''' </summary>
        Private columnNom_ou_Pseudo As Global.System.Data.DataColumn
        
        Private columnPrenom As Global.System.Data.DataColumn
        
        Private columnNaissance As Global.System.Data.DataColumn
        
        Private columnDécès As Global.System.Data.DataColumn
        
        Private columnCommentaires As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a standalone AUTEURS table with its five columns, created inside BeginInit and
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AUTEURS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from a plain table, never its columns or rows. Case
        ''' sensitivity, locale and namespace are copied only where they differ from the source's
        ''' DataSet, so matching values stay inherited. The source must belong to a DataSet, because
        ''' table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Locale is compared by its ToString text, so two cultures with the same name count as
            ' equal and nothing is copied.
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
        
        ''' <summary>
        ''' After the base class restores columns and rows, InitVars binds the column fields by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nom_ou_PseudoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_ou_Pseudo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrenomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrenom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaissanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaissance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DécèsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDécès
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentairesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommentaires
            End Get
        End Property
        
        ''' <summary>
        ''' The same number as Rows.Count. Deleted rows that have not yet been accepted are still
        ''' included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table an AUTEURSRow.
        ''' An index outside 0 to Count minus 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AUTEURSRow
            Get
                Return CType(Me.Rows(index),AUTEURSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the matching On overrides below, each after the
        ''' base handler has run.
        ''' </summary>
        Public Event AUTEURSRowChanging As AUTEURSRowChangeEventHandler
        
        Public Event AUTEURSRowChanged As AUTEURSRowChangeEventHandler
        
        Public Event AUTEURSRowDeleting As AUTEURSRowChangeEventHandler
        
        Public Event AUTEURSRowDeleted As AUTEURSRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewAUTEURSRow. A row that already belongs to a table is rejected by
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAUTEURSRow(ByVal row As AUTEURSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are placed by position in the same order that InitClass adds the columns:
        ''' name, first name, birth, death, comments. For example, ("X", "Y", d1, d2, "") fills the
        ''' five columns in that order. Both dates are typed as Date, so this overload cannot leave
        ''' them DBNull. For that, use NewAUTEURSRow and then SetNaissanceNull or SetDécèsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAUTEURSRow(ByVal Nom_ou_Pseudo As String, ByVal Prenom As String, ByVal Naissance As Date, ByVal Décès As Date, ByVal Commentaires As String) As AUTEURSRow
            Dim rowAUTEURSRow As AUTEURSRow = CType(Me.NewRow,AUTEURSRow)
            Dim columnValuesArray() As Object = New Object() {Nom_ou_Pseudo, Prenom, Naissance, Décès, Commentaires}
            ' Assigning ItemArray checks each value against its column type and MaxLength before
            ' the row is added.
            rowAUTEURSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAUTEURSRow)
            Return rowAUTEURSRow
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped Rows collection, so each item needs a cast to AUTEURSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the columns into a new instance made by CreateInstance. InitVars
        ''' then binds this clone's column fields to those copied columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AUTEURSDataTable = CType(MyBase.Clone,AUTEURSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class uses this to create the new table when cloning or copying, so the copy is
        ''' an AUTEURSDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AUTEURSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' These names must match InitClass exactly, including the accents. A name
            ' that is not found leaves its field Nothing.
            Me.columnNom_ou_Pseudo = MyBase.Columns("NOMouPseudo")
            Me.columnPrenom = MyBase.Columns("Prenom")
            Me.columnNaissance = MyBase.Columns("Naissance")
            Me.columnDécès = MyBase.Columns("Décès")
            Me.columnCommentaires = MyBase.Columns("Commentaires")
        End Sub
        
        ''' <summary>
        ''' Creates the five columns in the order that AddAUTEURSRow relies on. Both strings and
        ''' dates start with no default expression, so new rows hold DBNull until they are assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNom_ou_Pseudo = New Global.System.Data.DataColumn("NOMouPseudo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These generator names are stored in the column's ExtendedProperties, which travel
            ' with the written XML schema. Only this column carries them, because its property
            ' name in code differs from its column name.
            Me.columnNom_ou_Pseudo.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Nom_ou_Pseudo")
            Me.columnNom_ou_Pseudo.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Nom_ou_PseudoColumn")
            Me.columnNom_ou_Pseudo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNom_ou_Pseudo")
            Me.columnNom_ou_Pseudo.ExtendedProperties.Add("Generator_UserColumnName", "NOMouPseudo")
            MyBase.Columns.Add(Me.columnNom_ou_Pseudo)
            Me.columnPrenom = New Global.System.Data.DataColumn("Prenom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrenom)
            Me.columnNaissance = New Global.System.Data.DataColumn("Naissance", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaissance)
            Me.columnDécès = New Global.System.Data.DataColumn("Décès", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDécès)
            Me.columnCommentaires = New Global.System.Data.DataColumn("Commentaires", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommentaires)
            ' Strings longer than 255 characters are rejected in these three columns when
            ' assigned. The date columns have no length limit.
            Me.columnNom_ou_Pseudo.MaxLength = 255
            Me.columnPrenom.MaxLength = 255
            Me.columnCommentaires.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Creates a detached row through NewRowFromBuilder. It does not join the table until it is
        ''' passed to AddAUTEURSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAUTEURSRow() As AUTEURSRow
            Return CType(Me.NewRow,AUTEURSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AUTEURSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AUTEURSRow)
        End Function
        
        ''' <summary>
        ''' Each of the four overrides calls the base first, then raises the typed event only when
        ''' it has a listener, so no argument object is built when nobody is listening.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AUTEURSRowChangedEvent) Is Nothing) Then
                RaiseEvent AUTEURSRowChanged(Me, New AUTEURSRowChangeEvent(CType(e.Row,AUTEURSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AUTEURSRowChangingEvent) Is Nothing) Then
                RaiseEvent AUTEURSRowChanging(Me, New AUTEURSRowChangeEvent(CType(e.Row,AUTEURSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AUTEURSRowDeletedEvent) Is Nothing) Then
                RaiseEvent AUTEURSRowDeleted(Me, New AUTEURSRowChangeEvent(CType(e.Row,AUTEURSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AUTEURSRowDeletingEvent) Is Nothing) Then
                RaiseEvent AUTEURSRowDeleting(Me, New AUTEURSRowChangeEvent(CType(e.Row,AUTEURSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from Rows straight away, with no deleted state kept, so it is not a
        ''' pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAUTEURSRow(ByVal row As AUTEURSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table when it is serialized on its own. It adds the full set
        ''' schema to xs and returns a type that holds schema content and then a diffgram. The fixed
        ''' attributes carry the set namespace and the typed table name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AuteursDataSet = New AuteursDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema content is optional. A MaxOccurs of Decimal.MaxValue means unbounded in
            ' XmlSchemaParticle.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram element is required, exactly once, after the schema content. Lax
            ' processing validates it only where a schema is known.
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
            attribute2.FixedValue = "AUTEURSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AUTEURSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, held in typed form. It is used to find each column without a name
        ''' lookup.
        ''' </summary>
        Private tableAUTEURS As AUTEURSDataTable
        
        ''' <summary>
        ''' Only NewRowFromBuilder of AUTEURSDataTable calls this constructor, so the cast of
        ''' Me.Table to the typed table always succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAUTEURS = CType(Me.Table,AUTEURSDataTable)
        End Sub
        
        ''' <summary>
        ''' Reading a DBNull cell fails to cast to String, and the catch turns that
        ''' InvalidCastException into a StrongTypingException. Call IsNom_ou_PseudoNull first to
        ''' avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nom_ou_Pseudo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAUTEURS.Nom_ou_PseudoColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message says, in French, that the column's value is DBNull. The original
                    ' exception is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NOMouPseudo' dans la table 'AUTEURS' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAUTEURS.Nom_ou_PseudoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prenom() As String
            Get
                Try 
                    Return CType(Me(Me.tableAUTEURS.PrenomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Prenom' dans la table 'AUTEURS' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAUTEURS.PrenomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a DBNull cell throws here just as it does for the string
        ''' columns. Assigning any Date value clears the null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naissance() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAUTEURS.NaissanceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Naissance' dans la table 'AUTEURS' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAUTEURS.NaissanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Décès() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAUTEURS.DécèsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Décès' dans la table 'AUTEURS' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAUTEURS.DécèsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Commentaires() As String
            Get
                Try 
                    Return CType(Me(Me.tableAUTEURS.CommentairesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Commentaires' dans la table 'AUTEURS' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAUTEURS.CommentairesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull tests the cell for DBNull. The Set...Null methods below put DBNull back into the
        ''' cell, and after that the matching property getter throws until a value is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNom_ou_PseudoNull() As Boolean
            Return Me.IsNull(Me.tableAUTEURS.Nom_ou_PseudoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNom_ou_PseudoNull()
            ' Convert.DBNull is the same value as DBNull.Value. The assignment raises the row
            ' changing and changed events like any other value change.
            Me(Me.tableAUTEURS.Nom_ou_PseudoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrenomNull() As Boolean
            Return Me.IsNull(Me.tableAUTEURS.PrenomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrenomNull()
            Me(Me.tableAUTEURS.PrenomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaissanceNull() As Boolean
            Return Me.IsNull(Me.tableAUTEURS.NaissanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaissanceNull()
            Me(Me.tableAUTEURS.NaissanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDécèsNull() As Boolean
            Return Me.IsNull(Me.tableAUTEURS.DécèsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDécèsNull()
            Me(Me.tableAUTEURS.DécèsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentairesNull() As Boolean
            Return Me.IsNull(Me.tableAUTEURS.CommentairesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentairesNull()
            Me(Me.tableAUTEURS.CommentairesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AUTEURSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Both fields are set once in the constructor and only read after that.
        ''' </summary>
        Private eventRow As AUTEURSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The table's On overrides build one of these for each typed event, passing the base
        ''' event's row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AUTEURSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AUTEURSRow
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

Namespace AuteursDataSetTableAdapters
    
    '''<summary>
    '''Reads and writes the AUTEURS table, keyed on NOMouPseudo.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class AUTEURSTableAdapter
        Inherits Global.Gestionnaire_de_Collection_TelneTec.CollectionTableAdapter
        
        ''' <summary>
        ''' Passes the table name and key column name to the base adapter. Both match the names this
        ''' typed table uses: TableName AUTEURS and the column NOMouPseudo.
        ''' </summary>
        Public Sub New()
            MyBase.New("AUTEURS", "NOMouPseudo")
        End Sub
    End Class
End Namespace
