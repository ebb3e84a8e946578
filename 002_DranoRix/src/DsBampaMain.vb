' Holds a single table of rows in memory, with typed access to six columns and a primary key on
' BmpNo. The outer class owns the table and keeps its tableBanpaDB field in step with the base
' Tables collection: it sets the field on construction and rebinds it through InitVars after
' cloning, XML reading, deserialization or a table removal. The table class creates the columns,
' caches them in fields and raises typed row events. Each row reads and writes its values through
' those cached columns. Both classes publish their XML schema to a schema set, adding it only when
' no matching copy is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsBampaMain"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DsBampaMain
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table named "BanpaDB" in the base Tables collection. InitVars
    ''' refreshes it, and it becomes Nothing once that table is removed.
    ''' </summary>
    Private tableBanpaDB As BanpaDBDataTable
    
    ''' <summary>
    ''' Kept in this class rather than in the base, so Clone copies it across by hand. New instances
    ''' start with IncludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' BeginInit and EndInit surround InitClass so the table and its constraint are built as one
    ''' batch. The handlers are attached only after InitClass, so adding the initial table does not
    ''' call SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler watches both collections. Only removals matter to it, and they make the
        ' cached table field refresh.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the data set from serialization info. The base is told not to build the schema
    ''' itself, so this constructor restores the schema, then the data, then attaches the handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary format the base has already restored the tables, so only the table field
        ' is rebound here. Passing False skips re-reading the column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string stored under the key "XmlSchema". Both branches below
        ' parse it from that string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Parses the schema into a plain DataSet first, so the typed table can be put in place
            ' before anything else creates a plain table with the same name.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("BanpaDB")) Is Nothing) Then
                ' The wrapper copies only table-level settings such as name, prefix and capacity.
                ' The columns arrive in the Merge step further down.
                MyBase.Tables.Add(New BanpaDBDataTable(ds.Tables("BanpaDB")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Because a table named "BanpaDB" already exists here, Merge fills the typed table
            ' instead of adding a plain one. MissingSchemaAction.Add brings in columns that the
            ' wrapper does not yet have. InitVars then binds the fields to those columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In ExcludeSchema mode the schema is read straight into this instance and is not sent
            ' through the typed wrapper.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because the values need the columns to
        ' be there.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Hidden from property browsers but serialized by content. Returns Nothing if the table has
    ''' been removed from Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BanpaDB() As BanpaDBDataTable
        Get
            Return Me.tableBanpaDB
        End Get
    End Property
    
    ''' <summary>
    ''' Getter and setter only touch the private field. The serialization constructor and
    ''' ReadXmlSerializable read the mode from the incoming data, not from this property.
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
    ''' Shadowed only to hide the collection from designer serialization. It returns the same base
    ''' collection.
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
    ''' Rebuilds the default schema through the same BeginInit, InitClass, EndInit order that the
    ''' public constructor uses.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new DsBampaMain. InitVars points the clone's cached
    ''' fields at its own table and columns rather than at this instance's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsBampaMain = CType(MyBase.Clone,DsBampaMain)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps designers from writing code for
    ''' these collections, because InitClass already recreates them.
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
    ''' Reads XML content for XML serialization. When the stream carries its schema, it follows the
    ''' same wrap-then-merge path as the serialization constructor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears all tables, including the typed one, so the table added next does not
            ' collide by name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("BanpaDB")) Is Nothing) Then
                MyBase.Tables.Add(New BanpaDBDataTable(ds.Tables("BanpaDB")))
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
            ' Without an embedded schema the XML is read onto the existing schema, and InitVars
            ' then rebinds the cached fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Turns the current schema into an XmlSchema object by writing it to memory and parsing it
    ''' back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' WriteXmlSchema leaves the stream at its end. Without rewinding, XmlSchema.Read would
        ' find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name. With initTable True it also rebinds the table's column fields.
    ''' If a table named "BanpaDB" exists but is not a BanpaDBDataTable, the cast throws
    ''' InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBanpaDB = CType(MyBase.Tables("BanpaDB"),BanpaDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanpaDB) Is Nothing) Then
                Me.tableBanpaDB.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the data set's identity and creates the single typed table. Runs from the public
    ''' constructor and from InitializeDerivedDataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsBampaMain"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsBampaMain.xsd"
        ' A fixed Japanese culture is used regardless of the machine's culture. It is passed on to
        ' the table, where it governs string comparison and sorting.
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBanpaDB = New BanpaDBDataTable()
        MyBase.Tables.Add(Me.tableBanpaDB)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBanpaDB() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Rebinding on Remove sets tableBanpaDB to Nothing after the table leaves the collection.
    ''' Additions are ignored, so a table added later is not picked up until InitVars runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by XmlSchemaProviderAttribute. It returns a type that accepts any
    ''' element in the data set's namespace, and it registers the full schema in xs unless an equal
    ''' copy is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsBampaMain = New DsBampaMain()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard lets the serialized data set appear as arbitrary content from its own
        ' namespace instead of a fixed element structure.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Checks every schema already in xs under the same target namespace by comparing
        ' serialized bytes. If one matches, it returns before adding a second copy.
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
                    ' Only schemas whose serialized length equals this one are compared byte by
                    ' byte. Both streams are rewound first, since writing left them at their ends.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per pass and stops at the first
                        ' difference or at the end of s1. For example, with two 100-byte streams
                        ' that differ at index 39, the loop stops with s1.Position at 40.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' A schema counts as already present only when s1 was read through to its
                        ' length. Otherwise the next candidate is tried.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both memory streams are closed whether the loop returns early, finishes or
                ' throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has nothing for the namespace or no candidate matched. The schema is
        ' then added and the same wildcard type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the four typed row events on BanpaDBDataTable.
    ''' </summary>
    Public Delegate Sub BanpaDBRowChangeEventHandler(ByVal sender As Object, ByVal e As BanpaDBRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BanpaDBDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The six column fields that follow are set by InitClass, refreshed by InitVars, and read
        ''' by the row properties on every access.
        ''' </summary>
        Private columnBmpNo As Global.System.Data.DataColumn
        
        Private columnNaiyou As Global.System.Data.DataColumn
        
        Private columnSagyo As Global.System.Data.DataColumn
        
        Private columnSisu As Global.System.Data.DataColumn
        
        Private columnSyasyu As Global.System.Data.DataColumn
        
        Private columnSyokusyu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass because the outer data set and InitVars find this
        ''' table by that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BanpaDB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps an existing table's settings without copying its columns or rows. The source must
        ''' belong to a DataSet, because its settings are compared with that DataSet's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. Otherwise this table inherits them from the data set it joins.
            ' Locales are compared by their names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores the columns from serialization info. InitVars then binds the cached
        ''' fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BmpNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBmpNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaiyouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaiyou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SagyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSagyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyasyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyasyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyokusyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyokusyu
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count minus 1 throws from the Rows collection. The cast succeeds
        ''' because NewRowFromBuilder creates every row as a BanpaDBRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BanpaDBRow
            Get
                Return CType(Me.Rows(index),BanpaDBRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events mirror the base row events with a typed row. They are raised only from
        ''' the matching overrides further down.
        ''' </summary>
        Public Event BanpaDBRowChanging As BanpaDBRowChangeEventHandler
        
        Public Event BanpaDBRowChanged As BanpaDBRowChangeEventHandler
        
        Public Event BanpaDBRowDeleting As BanpaDBRowChangeEventHandler
        
        Public Event BanpaDBRowDeleted As BanpaDBRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewBanpaDBRow. A duplicate or missing BmpNo throws because of the
        ''' primary-key constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBanpaDBRow(ByVal row As BanpaDBRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The new row is returned so the caller can
        ''' keep using it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBanpaDBRow(ByVal BmpNo As Double, ByVal Naiyou As String, ByVal Sagyo As String, ByVal Sisu As Double, ByVal Syasyu As String, ByVal Syokusyu As String) As BanpaDBRow
            Dim rowBanpaDBRow As BanpaDBRow = CType(Me.NewRow,BanpaDBRow)
            ' The value order must match the column order built in InitClass, since ItemArray
            ' assigns values by position.
            Dim columnValuesArray() As Object = New Object() {BmpNo, Naiyou, Sagyo, Sisu, Syasyu, Syokusyu}
            rowBanpaDBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBanpaDBRow)
            Return rowBanpaDBRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key set in InitClass. Returns Nothing when no row
        ''' has that BmpNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBmpNo(ByVal BmpNo As Double) As BanpaDBRow
            Return CType(Me.Rows.Find(New Object() {BmpNo}),BanpaDBRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the Rows collection, so items come back as DataRow objects typed as Object,
        ''' including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' As with the data set's Clone, the copy's column fields must be rebound to its own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BanpaDBDataTable = CType(MyBase.Clone,BanpaDBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy use this to create a BanpaDBDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BanpaDBDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds the cached columns by name after the columns were built elsewhere. A column that
        ''' is missing leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBmpNo = MyBase.Columns("BmpNo")
            Me.columnNaiyou = MyBase.Columns("Naiyou")
            Me.columnSagyo = MyBase.Columns("Sagyo")
            Me.columnSisu = MyBase.Columns("Sisu")
            Me.columnSyasyu = MyBase.Columns("Syasyu")
            Me.columnSyokusyu = MyBase.Columns("Syokusyu")
        End Sub
        
        ''' <summary>
        ''' Builds the six columns in the order AddBanpaDBRow relies on: BmpNo and Sisu as Double,
        ''' the other four as String. The last three lines set up the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBmpNo = New Global.System.Data.DataColumn("BmpNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBmpNo)
            Me.columnNaiyou = New Global.System.Data.DataColumn("Naiyou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaiyou)
            Me.columnSagyo = New Global.System.Data.DataColumn("Sagyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSagyo)
            Me.columnSisu = New Global.System.Data.DataColumn("Sisu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSisu)
            Me.columnSyasyu = New Global.System.Data.DataColumn("Syasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyasyu)
            Me.columnSyokusyu = New Global.System.Data.DataColumn("Syokusyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyokusyu)
            ' The final True makes this unique constraint the table's primary key, which
            ' FindByBmpNo depends on. The two following lines state the same non-null and unique
            ' rule on the column.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBmpNo}, true))
            Me.columnBmpNo.AllowDBNull = false
            Me.columnBmpNo.Unique = true
        End Sub
        
        ''' <summary>
        ''' The returned row is detached. It joins the table only through AddBanpaDBRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBanpaDBRow() As BanpaDBRow
            Return CType(Me.NewRow,BanpaDBRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates, whether from NewRow, Merge or reading, comes through here
        ''' as a BanpaDBRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BanpaDBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BanpaDBRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers are notified before typed
        ''' ones. The three overrides below follow the same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The check skips building event arguments when no typed handler is attached.
            If (Not (Me.BanpaDBRowChangedEvent) Is Nothing) Then
                RaiseEvent BanpaDBRowChanged(Me, New BanpaDBRowChangeEvent(CType(e.Row,BanpaDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BanpaDBRowChangingEvent) Is Nothing) Then
                RaiseEvent BanpaDBRowChanging(Me, New BanpaDBRowChangeEvent(CType(e.Row,BanpaDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BanpaDBRowDeletedEvent) Is Nothing) Then
                RaiseEvent BanpaDBRowDeleted(Me, New BanpaDBRowChangeEvent(CType(e.Row,BanpaDBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BanpaDBRowDeletingEvent) Is Nothing) Then
                RaiseEvent BanpaDBRowDeleting(Me, New BanpaDBRowChangeEvent(CType(e.Row,BanpaDBRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out completely instead of marking it Deleted, so no pending
        ''' deletion is left behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBanpaDBRow(ByVal row As BanpaDBRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table on its own. It describes the table as XML Schema content
        ''' followed by a diffgram, and registers the data set schema in xs with the same duplicate
        ''' check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsBampaMain = New DsBampaMain()
            ' Optional, unbounded, laxly validated wildcard for elements from the XML Schema
            ' namespace, where the inline schema goes.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The diffgram wildcard must appear exactly once, since MaxOccurs is left at its
            ' default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes have fixed values, naming the data set's namespace and this table
            ' type for whoever reads the schema.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BanpaDBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte comparison as in the data set's schema provider. It returns early when a
            ' schema with equal serialized bytes is already in xs.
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
            ' Added when no equal schema was found under the target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BanpaDBRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cached at construction so each property reaches its column without looking
        ''' it up by name.
        ''' </summary>
        Private tableBanpaDB As BanpaDBDataTable
        
        ''' <summary>
        ''' Created only by the table's NewRowFromBuilder, so Table is already a BanpaDBDataTable
        ''' when the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBanpaDB = CType(Me.Table,BanpaDBDataTable)
        End Sub
        
        ''' <summary>
        ''' No conversion guard here, unlike the other getters. A DBNull value, which a detached new
        ''' row may still hold, surfaces as a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BmpNo() As Double
            Get
                Return CType(Me(Me.tableBanpaDB.BmpNoColumn),Double)
            End Get
            Set
                Me(Me.tableBanpaDB.BmpNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converting DBNull to String throws InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column. Call IsNaiyouNull before reading to avoid it.
        ''' Sagyo, Syasyu and Syokusyu follow this same pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naiyou() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanpaDB.NaiyouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BanpaDB' にある列 'Naiyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBanpaDB.NaiyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sagyo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanpaDB.SagyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BanpaDB' にある列 'Sagyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBanpaDB.SagyoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guard as the string getters, because DBNull cannot be converted to Double either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sisu() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBanpaDB.SisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BanpaDB' にある列 'Sisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBanpaDB.SisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syasyu() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanpaDB.SyasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BanpaDB' にある列 'Syasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBanpaDB.SyasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syokusyu() As String
            Get
                Try 
                    Return CType(Me(Me.tableBanpaDB.SyokusyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'BanpaDB' にある列 'Syokusyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableBanpaDB.SyokusyuColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before reading Naiyou. Each Is...Null method pairs with its getter in the
        ''' same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaiyouNull() As Boolean
            Return Me.IsNull(Me.tableBanpaDB.NaiyouColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, after which the Naiyou getter throws until a value is set again. Like any
        ''' value change, this raises the row change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaiyouNull()
            Me(Me.tableBanpaDB.NaiyouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSagyoNull() As Boolean
            Return Me.IsNull(Me.tableBanpaDB.SagyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSagyoNull()
            Me(Me.tableBanpaDB.SagyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSisuNull() As Boolean
            Return Me.IsNull(Me.tableBanpaDB.SisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSisuNull()
            Me(Me.tableBanpaDB.SisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyasyuNull() As Boolean
            Return Me.IsNull(Me.tableBanpaDB.SyasyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyasyuNull()
            Me(Me.tableBanpaDB.SyasyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyokusyuNull() As Boolean
            Return Me.IsNull(Me.tableBanpaDB.SyokusyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyokusyuNull()
            Me(Me.tableBanpaDB.SyokusyuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BanpaDBRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries the affected row and the action that the table's change and delete overrides
        ''' received. Both values are fixed at construction.
        ''' </summary>
        Private eventRow As BanpaDBRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BanpaDBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BanpaDBRow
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
