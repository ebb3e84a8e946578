' Defines DsDP, a DataSet subclass that holds a single table named DP, with the typed table, typed
' row and row-event argument classes nested inside it. DsDP builds and owns a DPDataTable and
' keeps its tableDP field pointed at whatever table named DP its Tables collection holds. It
' re-binds that field through InitVars after construction, deserialization, XML reading and
' cloning, and after any removal from Tables or Relations. DPDataTable creates 24 typed columns,
' with Dno as a non-null unique primary key, and keeps a field for each column that DPRow reads
' through its typed getters, setters and null helpers. Base row events are raised again as typed
' DPRow events, and both schema-provider functions add the DataSet's XML schema to a schema set
' unless a byte comparison finds it already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsDP"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsDP
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table named DP in Tables, set by InitClass or InitVars. It
    ''' becomes Nothing when SchemaChanged re-binds after that table is removed, or when a
    ''' deserialized schema has no DP table, so callers of the DP property must allow for Nothing.
    ''' </summary>
    Private tableDP As DPDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema and
    ''' lives only in this class, so Clone copies it by hand onto the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema inside BeginInit/EndInit so the table and its constraint are set up as one
    ''' initialization. The SchemaChanged handlers are attached only after InitClass has added DP,
    ''' and they react only to removals, so they never see the initial add.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, so dropping a table or a relation leads
        ' to the same InitVars re-binding.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. The base is called with false so it does not build the schema
    ''' itself; this body rebuilds tables either from the embedded XML schema string or from the
    ''' binary payload, then restores the data and attaches the SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary format the base has already rebuilt the tables, including the DPDataTable
        ' through its own serialization constructor, so only the field bindings and handlers
        ' remain to be done here.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False skips DPDataTable.InitVars, because the table's serialization constructor has
            ' already bound its column fields.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema is carried as an XML string under the key XmlSchema and is needed by both
        ' branches below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema means the stream describes its own schema, so it is loaded into a plain
        ' DataSet first and then copied into typed tables here.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The DP table is optional in the incoming schema; when it is missing no typed table
            ' is added and InitVars later leaves tableDP as Nothing.
            If (Not (ds.Tables("DP")) Is Nothing) Then
                ' The copying constructor takes over only the table's name and settings, not its
                ' columns; the Merge below adds the columns to this empty typed table, so this add
                ' must come before the merge.
                MyBase.Tables.Add(New DPDataTable(ds.Tables("DP")))
            End If
            ' The DataSet-level settings are copied before Merge so the merged data is held under
            ' the incoming name, namespace, locale, case rule and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the merge creates every
            ' column and table present in ds but missing here, filling the empty DPDataTable added
            ' above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after the merge so the DPDataTable column fields bind to the columns the merge
            ' has just created; run earlier, every field would be Nothing.
            Me.InitVars
        Else
            ' ExcludeSchema branch: the schema string is read straight into this instance instead
            ' of through a staging DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data can be restored only after the schema exists, so this comes after both
        ' branches.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last so the table adds done during deserialization never reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the DP table. It returns the cached field, not a fresh lookup, so it
    ''' reflects the last InitVars call and may be Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DP() As DPDataTable
        Get
            Return Me.tableDP
        End Get
    End Property
    
    ''' <summary>
    ''' Stores the mode in this class's own field. Designers can see and persist it, unlike the
    ''' hidden Tables and Relations.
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
    ''' Shadows the base property only to hide it from designer serialization; it returns the same
    ''' base collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same purpose as Tables: the base collection, hidden from designer serialization because
    ''' InitClass already creates the schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this override to build a derived instance's schema. It repeats the
    ''' constructor's InitClass inside BeginInit/EndInit but attaches no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Produces a schema-only copy typed as DsDP, with its table field bound to its own table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone returns an instance of this type with a copied schema, which makes the
        ' cast valid.
        Dim cln As DsDP = CType(MyBase.Clone,DsDP)
        ' Re-binds tableDP and the table's column fields by name to the clone's own DP table, so
        ' the clone never uses this instance's table or columns.
        cln.InitVars
        ' The base clone does not know about the private mode field, so without this copy the
        ' clone would fall back to IncludeSchema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' False keeps designers from writing Tables out, because InitClass recreates the DP table
    ''' whenever an instance is built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are likewise left to InitClass, which creates none, so designers have nothing to
    ''' persist.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Called by XmlSerializer when the DataSet is read as a serializable object. It follows the
    ''' same two-branch scheme as the deserialization constructor, but the source is an XML reader
    ''' holding both schema and data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties Tables and Relations. The removal fires SchemaChanged, which sets
            ' tableDP to Nothing until the typed table is rebuilt below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' A plain DataSet reads the schema and rows together, so this staging copy holds both
            ' before they are moved into typed tables.
            ds.ReadXml(reader)
            ' When the XML has no DP table, no typed table is added and tableDP stays Nothing
            ' after InitVars.
            If (Not (ds.Tables("DP")) Is Nothing) Then
                MyBase.Tables.Add(New DPDataTable(ds.Tables("DP")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Moves the rows and the missing columns from the staging DataSet into the typed table
            ' added above; for the same reason as in the deserialization constructor, it must
            ' follow the Tables.Add.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema the reader is applied to this instance directly, and
            ' InitVars then re-binds whatever DP table results.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Converts the DataSet's own schema into an XmlSchema object by writing it to memory and
    ''' parsing it back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream at its end, so it must be rewound or XmlSchema.Read would
        ' find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload that also binds the DP table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Refreshes tableDP from the Tables collection by name. initTable chooses whether the table's
    ''' column fields are re-bound as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup gives Nothing when no table is named DP, leaving tableDP Nothing. A table
        ' with that name that is not a DPDataTable makes the cast throw InvalidCastException.
        Me.tableDP = CType(MyBase.Tables("DP"),DPDataTable)
        ' Callers pass False when the table has already bound its own columns, as in the binary
        ' deserialization path.
        If (initTable = true) Then
            If (Not (Me.tableDP) Is Nothing) Then
                Me.tableDP.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the DataSet-level identity and creates the one DP table. The namespace set here is also
    ''' what both schema-provider functions use for their any-element and fixed attribute.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsDP"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsDP.xsd"
        ' The DataSet uses the ja-JP culture, which governs culture-sensitive comparisons in its
        ' tables unless a table sets its own.
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        ' With constraints enforced, adding a row whose Dno is null or repeats an existing Dno
        ' throws at the point of the add, not later.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before the add so the DP property works as soon as InitClass
        ' returns.
        Me.tableDP = New DPDataTable()
        MyBase.Tables.Add(Me.tableDP)
    End Sub
    
    ''' <summary>
    ''' Found by name by designers for the DP property; False keeps them from persisting the table,
    ''' which InitClass builds anyway.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDP() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles changes to both Tables and Relations. Only removals trigger a re-bind, because every
    ''' code path that adds tables calls InitVars itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProviderAttribute. It returns a complex type
    ''' made of a single any-element in the DataSet's namespace and registers the full DataSet
    ''' schema in xs at most once per matching copy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema text, so the schema always
        ' reflects InitClass and never caller data.
        Dim ds As DsDP = New DsDP()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The any-element is what lets the type hold the DataSet's content without listing its
        ' columns.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The whole schema is produced now because it is needed both for the comparison and for
        ' the add at the end.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs has no schema for this target namespace, the comparison is skipped and the
        ' schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This DataSet's schema is written once; each candidate already in xs is then
                ' written to s2 and compared with it.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Clearing s2 before each candidate stops bytes left over from the previous
                    ' candidate from affecting the length check.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot match, so the byte walk runs only when
                    ' the lengths agree.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per pass until a pair differs or s1 is
                        ' used up. With two 500-byte streams that agree throughout, s1.Position
                        ' climbs to 500 and the check below returns; a difference at byte 40 stops
                        ' the loop with s1.Position at 41, so the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match: the type is returned without
                        ' adding a second copy of the schema to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally clause closes both memory streams whether the method returns early
                ' from inside the loop or falls through.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no candidate matched or the namespace was absent, so the schema is
        ' registered before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of DPDataTable, carrying the row and its
    ''' action in a DPRowChangeEvent.
    ''' </summary>
    Public Delegate Sub DPRowChangeEventHandler(ByVal sender As Object, ByVal e As DPRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached DataColumn references, one per column. InitClass sets them when it creates the
        ''' columns, and InitVars sets them again by name after cloning or deserialization; DPRow
        ''' reads values through these fields, so an unbound field breaks every accessor of that
        ''' column.
        ''' </summary>
        Private columnAzukari As Global.System.Data.DataColumn
        
        Private columnBssum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Dno is the only column that must hold a value: it is the primary key used by FindByDno
        ''' and is kept unique and non-null.
        ''' </summary>
        Private columnDno As Global.System.Data.DataColumn
        
        Private columnGsum As Global.System.Data.DataColumn
        
        Private columnHdai As Global.System.Data.DataColumn
        
        Private columnHZSum As Global.System.Data.DataColumn
        
        Private columnKnebiki As Global.System.Data.DataColumn
        
        Private columnKnebikiritu As Global.System.Data.DataColumn
        
        Private columnKssum As Global.System.Data.DataColumn
        
        Private columnNebikiGSum As Global.System.Data.DataColumn
        
        Private columnRrate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sday is the only Date column; its getter casts to Date.
        ''' </summary>
        Private columnSday As Global.System.Data.DataColumn
        
        Private columnSsum As Global.System.Data.DataColumn
        
        Private columnSum As Global.System.Data.DataColumn
        
        Private columnSzei As Global.System.Data.DataColumn
        
        Private columnZKomiSum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BSort and PSort are the two Boolean columns; all the other columns besides Dno, Hdai,
        ''' DMemo and Sday hold Integer.
        ''' </summary>
        Private columnBSort As Global.System.Data.DataColumn
        
        Private columnDMemo As Global.System.Data.DataColumn
        
        Private columnPaintBump As Global.System.Data.DataColumn
        
        Private columnPaintSum As Global.System.Data.DataColumn
        
        Private columnPaintZairyo As Global.System.Data.DataColumn
        
        Private columnPSort As Global.System.Data.DataColumn
        
        Private columnPRate As Global.System.Data.DataColumn
        
        Private columnSZeiGaku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, so the table is named DP before the columns and the
        ''' primary-key constraint are added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used when rebuilding from a loaded schema. It takes over the table's
        ''' name and settings but creates no columns, which the following Merge supplies, and the
        ''' source table must belong to a DataSet because that DataSet's settings are read for
        ''' comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is set only when the source table differs from its DataSet;
            ' otherwise it is left unset here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. A ja-JP table in a ja-JP DataSet leaves Locale
            ' unset here, while an en-US table in a ja-JP DataSet gets en-US set explicitly.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison with the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores the columns and rows from the serialized data, and InitVars then binds
        ''' the typed column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached DataColumn fields, so after a schema change they are
        ''' only as current as the last InitVars call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AzukariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAzukari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BssumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBssum
            End Get
        End Property
        
        ''' <summary>
        ''' The key column, usable for Select filters or sorting by the primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HZSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHZSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KnebikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKnebiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KnebikirituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKnebikiritu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KssumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKssum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NebikiGSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNebikiGSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZKomiSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZKomiSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaintBumpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintBump
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaintSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaintZairyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintZairyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SZeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSZeiGaku
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so it also counts rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index-based typed access. The cast holds because NewRowFromBuilder builds DPRow objects,
        ''' and an index outside the row range throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DPRow
            Get
                Return CType(Me.Rows(index),DPRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised only after the base handlers have run,
        ''' by the four OnRow overrides further down.
        ''' </summary>
        Public Event DPRowChanging As DPRowChangeEventHandler
        
        Public Event DPRowChanged As DPRowChangeEventHandler
        
        Public Event DPRowDeleting As DPRowChangeEventHandler
        
        Public Event DPRowDeleted As DPRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing detached row built by NewDPRow. A null or duplicate Dno throws here
        ''' because the table keeps Dno unique and non-null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDPRow(ByVal row As DPRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. The parameter order must match the column
        ''' order created in InitClass, because the values are assigned by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDPRow( _
                    ByVal Azukari As Integer,  _
                    ByVal Bssum As Integer,  _
                    ByVal Dno As String,  _
                    ByVal Gsum As Integer,  _
                    ByVal Hdai As String,  _
                    ByVal HZSum As Integer,  _
                    ByVal Knebiki As Integer,  _
                    ByVal Knebikiritu As Integer,  _
                    ByVal Kssum As Integer,  _
                    ByVal NebikiGSum As Integer,  _
                    ByVal Rrate As Integer,  _
                    ByVal Sday As Date,  _
                    ByVal Ssum As Integer,  _
                    ByVal Sum As Integer,  _
                    ByVal Szei As Integer,  _
                    ByVal ZKomiSum As Integer,  _
                    ByVal BSort As Boolean,  _
                    ByVal DMemo As String,  _
                    ByVal PaintBump As Integer,  _
                    ByVal PaintSum As Integer,  _
                    ByVal PaintZairyo As Integer,  _
                    ByVal PSort As Boolean,  _
                    ByVal PRate As Integer,  _
                    ByVal SZeiGaku As Integer) As DPRow
            ' NewRow returns a DPRow because NewRowFromBuilder is overridden, so this cast holds.
            Dim rowDPRow As DPRow = CType(Me.NewRow,DPRow)
            ' Positional mapping: with Azukari 100, Bssum 200 and Dno A1, the array begins 100,
            ' 200, A1, and ItemArray stores them in columns 0, 1 and 2, which are Azukari, Bssum
            ' and Dno in InitClass order.
            Dim columnValuesArray() As Object = New Object() {Azukari, Bssum, Dno, Gsum, Hdai, HZSum, Knebiki, Knebikiritu, Kssum, NebikiGSum, Rrate, Sday, Ssum, Sum, Szei, ZKomiSum, BSort, DMemo, PaintBump, PaintSum, PaintZairyo, PSort, PRate, SZeiGaku}
            rowDPRow.ItemArray = columnValuesArray
            ' The constraint check on Dno happens at this add, so a repeated Dno throws after the
            ' row's values are already set.
            Me.Rows.Add(rowDPRow)
            Return rowDPRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key on Dno that InitClass defines; Rows.Find returns
        ''' Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDno(ByVal Dno As String) As DPRow
            Return CType(Me.Rows.Find(New Object() {Dno}),DPRow)
        End Function
        
        ''' <summary>
        ''' Makes the table enumerable with For Each. The items are the table's rows typed as
        ''' Object, so callers cast them to DPRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies the schema without data, and InitVars re-binds the column fields
        ''' to the clone's own columns instead of this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DPDataTable = CType(MyBase.Clone,DPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base create copies of this table as DPDataTable rather than as a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DPDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds every column field by name to the current Columns collection. A column absent
        ''' under that exact name leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAzukari = MyBase.Columns("Azukari")
            Me.columnBssum = MyBase.Columns("Bssum")
            Me.columnDno = MyBase.Columns("Dno")
            Me.columnGsum = MyBase.Columns("Gsum")
            Me.columnHdai = MyBase.Columns("Hdai")
            Me.columnHZSum = MyBase.Columns("HZSum")
            Me.columnKnebiki = MyBase.Columns("Knebiki")
            Me.columnKnebikiritu = MyBase.Columns("Knebikiritu")
            Me.columnKssum = MyBase.Columns("Kssum")
            Me.columnNebikiGSum = MyBase.Columns("NebikiGSum")
            Me.columnRrate = MyBase.Columns("Rrate")
            Me.columnSday = MyBase.Columns("Sday")
            Me.columnSsum = MyBase.Columns("Ssum")
            Me.columnSum = MyBase.Columns("Sum")
            Me.columnSzei = MyBase.Columns("Szei")
            Me.columnZKomiSum = MyBase.Columns("ZKomiSum")
            Me.columnBSort = MyBase.Columns("BSort")
            Me.columnDMemo = MyBase.Columns("DMemo")
            Me.columnPaintBump = MyBase.Columns("PaintBump")
            Me.columnPaintSum = MyBase.Columns("PaintSum")
            Me.columnPaintZairyo = MyBase.Columns("PaintZairyo")
            Me.columnPSort = MyBase.Columns("PSort")
            Me.columnPRate = MyBase.Columns("PRate")
            Me.columnSZeiGaku = MyBase.Columns("SZeiGaku")
        End Sub
        
        ''' <summary>
        ''' Creates the 24 columns in a fixed order, which is the order AddDPRow's ItemArray relies
        ''' on, then makes Dno the primary key. Every column is mapped as an XML element and has no
        ''' expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAzukari = New Global.System.Data.DataColumn("Azukari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzukari)
            Me.columnBssum = New Global.System.Data.DataColumn("Bssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBssum)
            Me.columnDno = New Global.System.Data.DataColumn("Dno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDno)
            Me.columnGsum = New Global.System.Data.DataColumn("Gsum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGsum)
            Me.columnHdai = New Global.System.Data.DataColumn("Hdai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHdai)
            Me.columnHZSum = New Global.System.Data.DataColumn("HZSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHZSum)
            Me.columnKnebiki = New Global.System.Data.DataColumn("Knebiki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKnebiki)
            Me.columnKnebikiritu = New Global.System.Data.DataColumn("Knebikiritu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKnebikiritu)
            Me.columnKssum = New Global.System.Data.DataColumn("Kssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKssum)
            Me.columnNebikiGSum = New Global.System.Data.DataColumn("NebikiGSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNebikiGSum)
            Me.columnRrate = New Global.System.Data.DataColumn("Rrate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrate)
            Me.columnSday = New Global.System.Data.DataColumn("Sday", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSday)
            Me.columnSsum = New Global.System.Data.DataColumn("Ssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSsum)
            Me.columnSum = New Global.System.Data.DataColumn("Sum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum)
            Me.columnSzei = New Global.System.Data.DataColumn("Szei", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzei)
            Me.columnZKomiSum = New Global.System.Data.DataColumn("ZKomiSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZKomiSum)
            Me.columnBSort = New Global.System.Data.DataColumn("BSort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSort)
            Me.columnDMemo = New Global.System.Data.DataColumn("DMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMemo)
            Me.columnPaintBump = New Global.System.Data.DataColumn("PaintBump", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintBump)
            Me.columnPaintSum = New Global.System.Data.DataColumn("PaintSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintSum)
            Me.columnPaintZairyo = New Global.System.Data.DataColumn("PaintZairyo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintZairyo)
            Me.columnPSort = New Global.System.Data.DataColumn("PSort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSort)
            Me.columnPRate = New Global.System.Data.DataColumn("PRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRate)
            Me.columnSZeiGaku = New Global.System.Data.DataColumn("SZeiGaku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSZeiGaku)
            ' The third argument True makes this unique constraint the table's primary key, which
            ' is what allows Rows.Find in FindByDno.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDno}, true))
            ' Dno may not be null; for this reason DPRow has no IsDnoNull or SetDnoNull and its
            ' Dno getter needs no DBNull handling.
            Me.columnDno.AllowDBNull = false
            Me.columnDno.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row with the table's schema; it joins the table only when passed
        ''' to AddDPRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDPRow() As DPRow
            Return CType(Me.NewRow,DPRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates goes through here, which is why the casts to DPRow elsewhere
        ''' in the table hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DPRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base the row element type, used when it builds typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DPRow)
        End Function
        
        ''' <summary>
        ''' Base processing first, then the typed event. The null test on the event's hidden backing
        ''' field avoids allocating a DPRowChangeEvent when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DPRowChangedEvent) Is Nothing) Then
                RaiseEvent DPRowChanged(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, carrying the same row and action that the base
        ''' event received.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DPRowChangingEvent) Is Nothing) Then
                RaiseEvent DPRowChanging(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been deleted, following the base OnRowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DPRowDeletedEvent) Is Nothing) Then
                RaiseEvent DPRowDeleted(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a delete, following the base OnRowDeleting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DPRowDeletingEvent) Is Nothing) Then
                RaiseEvent DPRowDeleting(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of only marking it Deleted, so
        ''' no deleted-state row is left behind for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDPRow(ByVal row As DPRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. The returned complex type describes a table
        ''' serialized as an inline XML Schema followed by a diffgram, and the DataSet schema is
        ''' added to xs under the same byte-comparison rule as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsDP = New DsDP()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first any-element accepts elements from the XML Schema namespace, which is where
            ' the inline schema goes.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 makes the inline schema optional, and MaxOccurs Decimal.MaxValue stands
            ' for unbounded repeats.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second any-element, in the diffgram namespace, is required once, because the
            ' table's rows are serialized as a diffgram.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties the type to the DataSet's namespace from
            ' InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName attribute records the typed table class name.
            attribute2.FixedValue = "DPDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full DataSet schema, not just the table's, is produced and registered.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' As in GetTypedDataSetSchema, the new schema is written once and each
                    ' existing candidate in the namespace is compared with it byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The walk stops at the first differing pair or at the end of s1;
                            ' reaching the end returns the type without adding a duplicate schema.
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
            ' Registered only when the namespace was absent or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DPRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cast once in the constructor so every accessor can reach the column
        ''' fields without casting again.
        ''' </summary>
        Private tableDP As DPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDP = CType(Me.Table,DPDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer getters cast the stored value; a DBNull value fails the cast with
        ''' InvalidCastException, which is rethrown as StrongTypingException with a message naming
        ''' the column and table. Call IsAzukariNull first when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Azukari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.AzukariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Azukari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Setting a value raises the table's row-change events when the row is attached,
                ' and the typed DPRowChanging and DPRowChanged events follow.
                Me(Me.tableDP.AzukariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BssumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BssumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dno has no Try block because the column disallows nulls; values are cast straight to
        ''' String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dno() As String
            Get
                Return CType(Me(Me.tableDP.DnoColumn),String)
            End Get
            Set
                ' On an attached row, a value that duplicates another row's Dno or is null is
                ' rejected by the table's constraints.
                Me(Me.tableDP.DnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gsum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.GsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Gsum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.GsumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hdai is a String column; converting DBNull to String also throws InvalidCastException,
        ''' so it is guarded like the Integer columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hdai() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.HdaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Hdai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.HdaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HZSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.HZSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'HZSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.HZSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Knebiki() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.KnebikiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Knebiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KnebikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Knebikiritu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.KnebikirituColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Knebikiritu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KnebikirituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.KssumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Kssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KssumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NebikiGSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.NebikiGSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'NebikiGSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.NebikiGSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rrate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.RrateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Rrate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.RrateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date getter; an empty Sday raises StrongTypingException in the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sday() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDP.SdayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Sday' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SsumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Sum property uses the same cast-and-rethrow pattern as the other Integer columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Szei() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SzeiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Szei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SzeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZKomiSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.ZKomiSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'ZKomiSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.ZKomiSumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean getter; an empty BSort raises StrongTypingException, so check IsBSortNull when
        ''' the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSort() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDP.BSortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BSort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BSortColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DMemo is a String column that may be empty; read IsDMemoNull first, because the getter
        ''' throws rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.DMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'DMemo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.DMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintBump() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.PaintBumpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintBump' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PaintBumpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.PaintSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PaintSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintZairyo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.PaintZairyoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintZairyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PaintZairyoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PSort is the second Boolean column and behaves like BSort.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSort() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDP.PSortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PSort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.PRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last typed property. Every nullable column follows the same pattern, so adding a
        ''' column means adding a field, an accessor, InitVars and InitClass entries, and a property
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SZeiGaku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SZeiGakuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'SZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SZeiGakuColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Is...Null reports whether the column holds DBNull, which is exactly the case in which
        ''' the matching getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAzukariNull() As Boolean
            Return Me.IsNull(Me.tableDP.AzukariColumn)
        End Function
        
        ''' <summary>
        ''' Set...Null stores DBNull, the only way to empty a column, because the typed setters
        ''' accept only non-null values of the column type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAzukariNull()
            Me(Me.tableDP.AzukariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBssumNull() As Boolean
            Return Me.IsNull(Me.tableDP.BssumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBssumNull()
            Me(Me.tableDP.BssumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGsumNull() As Boolean
            Return Me.IsNull(Me.tableDP.GsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGsumNull()
            Me(Me.tableDP.GsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdaiNull() As Boolean
            Return Me.IsNull(Me.tableDP.HdaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdaiNull()
            Me(Me.tableDP.HdaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHZSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.HZSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHZSumNull()
            Me(Me.tableDP.HZSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKnebikiNull() As Boolean
            Return Me.IsNull(Me.tableDP.KnebikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKnebikiNull()
            Me(Me.tableDP.KnebikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKnebikirituNull() As Boolean
            Return Me.IsNull(Me.tableDP.KnebikirituColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKnebikirituNull()
            Me(Me.tableDP.KnebikirituColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKssumNull() As Boolean
            Return Me.IsNull(Me.tableDP.KssumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKssumNull()
            Me(Me.tableDP.KssumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNebikiGSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.NebikiGSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNebikiGSumNull()
            Me(Me.tableDP.NebikiGSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrateNull() As Boolean
            Return Me.IsNull(Me.tableDP.RrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrateNull()
            Me(Me.tableDP.RrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading Sday, since a Date cannot represent the missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSdayNull() As Boolean
            Return Me.IsNull(Me.tableDP.SdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSdayNull()
            Me(Me.tableDP.SdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSsumNull() As Boolean
            Return Me.IsNull(Me.tableDP.SsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSsumNull()
            Me(Me.tableDP.SsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumNull()
            Me(Me.tableDP.SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSzeiNull() As Boolean
            Return Me.IsNull(Me.tableDP.SzeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSzeiNull()
            Me(Me.tableDP.SzeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZKomiSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.ZKomiSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZKomiSumNull()
            Me(Me.tableDP.ZKomiSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check before reading BSort; a missing flag is distinct from False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSortNull() As Boolean
            Return Me.IsNull(Me.tableDP.BSortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSortNull()
            Me(Me.tableDP.BSortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMemoNull() As Boolean
            Return Me.IsNull(Me.tableDP.DMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMemoNull()
            Me(Me.tableDP.DMemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintBumpNull() As Boolean
            Return Me.IsNull(Me.tableDP.PaintBumpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintBumpNull()
            Me(Me.tableDP.PaintBumpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.PaintSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintSumNull()
            Me(Me.tableDP.PaintSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintZairyoNull() As Boolean
            Return Me.IsNull(Me.tableDP.PaintZairyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintZairyoNull()
            Me(Me.tableDP.PaintZairyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSortNull() As Boolean
            Return Me.IsNull(Me.tableDP.PSortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSortNull()
            Me(Me.tableDP.PSortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRateNull() As Boolean
            Return Me.IsNull(Me.tableDP.PRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRateNull()
            Me(Me.tableDP.PRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSZeiGakuNull() As Boolean
            Return Me.IsNull(Me.tableDP.SZeiGakuColumn)
        End Function
        
        ''' <summary>
        ''' The last null helper; every nullable column has such a pair, and Dno has none because it
        ''' cannot be null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSZeiGakuNull()
            Me(Me.tableDP.SZeiGakuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DPRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, fixed at construction.
        ''' </summary>
        Private eventRow As DPRow
        
        ''' <summary>
        ''' The DataRowAction taken from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DPRow
            Get
                ' The typed row, cast from the base event's row when the event was raised.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action passed through from the base DataRowChangeEventArgs without change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
