' A typed DataSet that holds two in-memory tables: M_2Tone, with a single string column Tone, and
' NaibanPaintDB, with an auto-incrementing integer key NaiID alongside the string columns Bui,
' Naiyo and Memo and the Double columns Jyouyou and Keijidousya. Each table class builds its
' columns in InitClass, hands out typed rows through NewRowFromBuilder, and re-raises the base row
' events as typed events that carry the row and its DataRowAction. The outer class caches
' references to both tables, and each table caches references to its columns. Construction,
' deserialization, XML reading and cloning all replace or reload the schema, so each of those
' paths must end in InitVars to repoint the cached references at the live objects. The shared
' GetTyped...Schema functions describe the set and each table to XML serialization, adding the
' DataSet schema to a schema set unless an identical one is already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsNaibanPaint"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsNaibanPaint
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table named "M_2Tone" in Tables; InitVars refreshes it by
    ''' name, and it is Nothing whenever no table of that name is present.
    ''' </summary>
    Private tableM_2Tone As M_2ToneDataTable
    
    ''' <summary>
    ''' Cached typed reference to the "NaibanPaintDB" table, kept in step with Tables by InitVars
    ''' exactly like tableM_2Tone.
    ''' </summary>
    Private tableNaibanPaintDB As NaibanPaintDBDataTable
    
    ''' <summary>
    ''' Stored per instance because SchemaSerializationMode is overridden below; Clone copies it
    ''' explicitly, since it is not part of the schema the base class copies.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so that the DataSet properties and both table
        ' additions are applied as one initialization batch.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass, so the two Tables.Add calls there do not
        ' reach SchemaChanged; it would ignore them anyway, because it reacts only to removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base constructor not to build the schema itself; the branches
        ' below either rebind what binary deserialization restored or rebuild the tables from the
        ' serialized XML schema.
        MyBase.New(info, context, false)
        ' In the binary format the base class has already recreated the tables through their own
        ' protected deserialization constructors, which call their InitVars. Only the
        ' DataSet-level fields need rebinding here, hence InitVars(False).
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the "XmlSchema" key; the row data is read
        ' separately by GetSerializationData further down.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first parsed into a plain DataSet. Each known table is
        ' then wrapped in its typed class, which takes only table-level settings and no columns,
        ' and Merge supplies the columns. A table missing from the schema is simply not added, so
        ' its cached field stays Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_2Tone")) Is Nothing) Then
                MyBase.Tables.Add(New M_2ToneDataTable(ds.Tables("M_2Tone")))
            End If
            If (Not (ds.Tables("NaibanPaintDB")) Is Nothing) Then
                MyBase.Tables.Add(New NaibanPaintDBDataTable(ds.Tables("NaibanPaintDB")))
            End If
            ' These DataSet-level settings are copied before Merge so that the merged tables
            ' inherit the source's case sensitivity, locale and namespace rather than the
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns that the wrapped typed tables
            ' lack; InitVars must follow so the column fields find them by name.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With ExcludeSchema the schema is read straight into this instance, and no InitVars
            ' call follows in this branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data can only be loaded once the tables and columns exist, so this call must come
        ' after either schema branch.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, the handler is attached last so the table additions above
        ' do not trigger a rebind.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_2Tone() As M_2ToneDataTable
        Get
            ' May return Nothing after the table has been removed, or when a deserialized schema
            ' did not contain it.
            Return Me.tableM_2Tone
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NaibanPaintDB() As NaibanPaintDBDataTable
        Get
            ' Same rule as M_2Tone: Nothing when no table named "NaibanPaintDB" is present.
            Return Me.tableNaibanPaintDB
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
    
    ''' <summary>
    ''' Shadows the base collection only to hide it from designer serialization; it returns the same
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
    ''' Base-class hook that rebuilds both typed tables inside an initialization batch, the same way
    ''' the public constructor does.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsNaibanPaint = CType(MyBase.Clone,DsNaibanPaint)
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
            ' ReadXml reads both the inline schema and the rows, so the Merge below carries data
            ' as well as columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_2Tone")) Is Nothing) Then
                MyBase.Tables.Add(New M_2ToneDataTable(ds.Tables("M_2Tone")))
            End If
            If (Not (ds.Tables("NaibanPaintDB")) Is Nothing) Then
                MyBase.Tables.Add(New NaibanPaintDBDataTable(ds.Tables("NaibanPaintDB")))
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
            ' Without an inline schema, the XML is read into the existing typed tables, and
            ' InitVars then refreshes the table and column references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Serializes the current schema to memory and parses it back as an XmlSchema object, which
        ' is the form the schema providers need.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because writing leaves the position at the end; without it the
        ' reader would see an empty stream.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form also refreshes each table's cached column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) yields Nothing for an absent table, and CType passes Nothing through; a
        ' table of that name that is not an M_2ToneDataTable would make the cast throw
        ' InvalidCastException.
        Me.tableM_2Tone = CType(MyBase.Tables("M_2Tone"),M_2ToneDataTable)
        ' Passing False skips the per-table rebind, for the case where the tables already bound
        ' their own columns during binary deserialization.
        If (initTable = true) Then
            If (Not (Me.tableM_2Tone) Is Nothing) Then
                Me.tableM_2Tone.InitVars
            End If
        End If
        ' Same lookup-and-cast rule as the M_2Tone table above, and again a missing table leaves
        ' the field Nothing.
        Me.tableNaibanPaintDB = CType(MyBase.Tables("NaibanPaintDB"),NaibanPaintDBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNaibanPaintDB) Is Nothing) Then
                Me.tableNaibanPaintDB.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsNaibanPaint"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsNaibanPaint.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_2Tone = New M_2ToneDataTable()
        MyBase.Tables.Add(Me.tableM_2Tone)
        Me.tableNaibanPaintDB = New NaibanPaintDBDataTable()
        MyBase.Tables.Add(Me.tableNaibanPaintDB)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeM_2Tone() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNaibanPaintDB() As Boolean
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
        Dim ds As DsNaibanPaint = New DsNaibanPaint()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Before adding, the code looks for a schema in the same target namespace that serializes
        ' to identical bytes; if one is found, it returns without adding, so repeated calls do not
        ' register duplicates.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 for each candidate keeps bytes from an earlier, longer
                    ' candidate from leaking into the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates of a different length are skipped without a byte scan; only
                    ' equal-length ones are compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' ReadByte advances both streams, and the loop stops at the first unequal
                        ' pair. For two 100-byte schemas that first differ at index 39, Position
                        ' stops at 40, which is not 100, so the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When every byte compared equal, the loop runs s1 to its end and the
                        ' existing schema is reused.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on the early Return as well as on normal exit, so both memory streams are
                ' closed either way.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no byte-identical schema was found.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the typed row events raised by M_2ToneDataTable; the argument carries the typed
    ''' row and the action.
    ''' </summary>
    Public Delegate Sub M_2ToneRowChangeEventHandler(ByVal sender As Object, ByVal e As M_2ToneRowChangeEvent)
    
    ''' <summary>
    ''' Signature of the typed row events raised by NaibanPaintDBDataTable.
    ''' </summary>
    Public Delegate Sub NaibanPaintDBRowChangeEventHandler(ByVal sender As Object, ByVal e As NaibanPaintDBRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M_2ToneDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the "Tone" column; InitClass creates it, and InitVars rebinds it by
        ''' name after cloning or deserialization.
        ''' </summary>
        Private columnTone As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' TableName is set before InitClass so that the columns are created in a table that
            ' already has its final name.
            MyBase.New
            Me.TableName = "M_2Tone"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet, so that the rest keep inheriting from whichever DataSet the typed table
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names rather than by reference.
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
            ' The base constructor restores the columns from the serialized state, so only the
            ' cached column field needs binding.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_2ToneRow
            Get
                ' Out-of-range indexes surface as the Rows collection's exception; the cast holds
                ' because NewRowFromBuilder makes every row an M_2ToneRow.
                Return CType(Me.Rows(index),M_2ToneRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the On* overrides below after the
        ''' base handlers have run.
        ''' </summary>
        Public Event M_2ToneRowChanging As M_2ToneRowChangeEventHandler
        
        Public Event M_2ToneRowChanged As M_2ToneRowChangeEventHandler
        
        Public Event M_2ToneRowDeleting As M_2ToneRowChangeEventHandler
        
        Public Event M_2ToneRowDeleted As M_2ToneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddM_2ToneRow(ByVal row As M_2ToneRow)
            ' The row should come from NewM_2ToneRow on this table; a row that belongs to another
            ' table is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddM_2ToneRow(ByVal Tone As String) As M_2ToneRow
            ' The ItemArray order must match the column order set up in InitClass, which here is
            ' just Tone.
            Dim rowM_2ToneRow As M_2ToneRow = CType(Me.NewRow,M_2ToneRow)
            Dim columnValuesArray() As Object = New Object() {Tone}
            rowM_2ToneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_2ToneRow)
            Return rowM_2ToneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as Object, so callers iterating this table need to cast each item to
            ' M_2ToneRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' After the base Clone copies the columns, the clone's cached column field is rebound
            ' to its own Tone column.
            Dim cln As M_2ToneDataTable = CType(MyBase.Clone,M_2ToneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this to create an empty instance of the same typed class, for
            ' example while cloning.
            Return New M_2ToneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The lookup is by name and returns Nothing if no "Tone" column exists, such as after
            ' a schema without it was merged.
            Me.columnTone = MyBase.Columns("Tone")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Tone is a nullable string with no default; MappingType.Element writes it as a child
            ' element in XML.
            Me.columnTone = New Global.System.Data.DataColumn("Tone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTone)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewM_2ToneRow() As M_2ToneRow
            Return CType(Me.NewRow,M_2ToneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every NewRow call comes through here, which is why the casts to M_2ToneRow elsewhere
            ' in this class succeed.
            Return New M_2ToneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_2ToneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so subscribers to the plain RowChanged event are
            ' notified before subscribers to the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent M_2ToneRowChanged(Me, New M_2ToneRowChangeEvent(CType(e.Row,M_2ToneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_2ToneRowChanging(Me, New M_2ToneRowChangeEvent(CType(e.Row,M_2ToneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_2ToneRowDeleted(Me, New M_2ToneRowChangeEvent(CType(e.Row,M_2ToneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_2ToneRowDeleting(Me, New M_2ToneRowChangeEvent(CType(e.Row,M_2ToneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveM_2ToneRow(ByVal row As M_2ToneRow)
            ' Removes the row from the collection outright instead of marking it deleted, so no
            ' deleted version is left for change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsNaibanPaint = New DsNaibanPaint()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with an unbounded MaxOccurs allows the inline schema to be left out or
            ' repeated; Lax processing validates it only where a definition is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one DiffGram element
            ' carrying the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the namespace of a freshly built DsNaibanPaint, so the value matches the
            ' dataset schema added below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_2ToneDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on, the same duplicate check as GetTypedDataSetSchema applies: the DataSet
            ' schema is added to xs only when no byte-identical copy is already there.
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
                            
                            ' Same byte scan as in the DataSet-level provider: it stops at the
                            ' first mismatch, and only a full run to the end counts as a match.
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
            ' Adds the whole DataSet schema, not just this table, because the table's type is
            ' defined inside it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class NaibanPaintDBDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached reference to the integer key column, which InitClass makes auto-incrementing,
        ''' non-null, unique and the primary key.
        ''' </summary>
        Private columnNaiID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The remaining column fields follow the same pattern: InitClass creates them, and
        ''' InitVars rebinds them by name after cloning or deserialization.
        ''' </summary>
        Private columnBui As Global.System.Data.DataColumn
        
        Private columnJyouyou As Global.System.Data.DataColumn
        
        Private columnKeijidousya As Global.System.Data.DataColumn
        
        Private columnNaiyo As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NaibanPaintDB"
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
            ' The base constructor restores columns and constraints from the serialized state;
            ' InitVars then binds all six column fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JyouyouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyouyou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeijidousyaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeijidousya
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked deleted but not yet accepted, just as Rows.Count does.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NaibanPaintDBRow
            Get
                ' The cast holds because NewRowFromBuilder below makes every row a
                ' NaibanPaintDBRow.
                Return CType(Me.Rows(index),NaibanPaintDBRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from the On* overrides after the corresponding base event has run.
        ''' </summary>
        Public Event NaibanPaintDBRowChanging As NaibanPaintDBRowChangeEventHandler
        
        Public Event NaibanPaintDBRowChanged As NaibanPaintDBRowChangeEventHandler
        
        Public Event NaibanPaintDBRowDeleting As NaibanPaintDBRowChangeEventHandler
        
        Public Event NaibanPaintDBRowDeleted As NaibanPaintDBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNaibanPaintDBRow(ByVal row As NaibanPaintDBRow)
            ' The row must have been created by NewNaibanPaintDBRow on this table; Rows.Add
            ' enforces the unique NaiID key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNaibanPaintDBRow(ByVal Bui As String, ByVal Jyouyou As Double, ByVal Keijidousya As Double, ByVal Naiyo As String, ByVal Memo As String) As NaibanPaintDBRow
            Dim rowNaibanPaintDBRow As NaibanPaintDBRow = CType(Me.NewRow,NaibanPaintDBRow)
            ' Nothing in the NaiID slot leaves the value that AutoIncrement assigned when the row
            ' was created. With the default seed 0 and step 1, the first row added to an empty
            ' table gets NaiID 0 and the next gets 1. The other five values follow the column
            ' order in InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, Bui, Jyouyou, Keijidousya, Naiyo, Memo}
            rowNaibanPaintDBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNaibanPaintDBRow)
            Return rowNaibanPaintDBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNaiID(ByVal NaiID As Integer) As NaibanPaintDBRow
            ' Rows.Find works only because InitClass makes NaiID the primary key; it returns
            ' Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {NaiID}),NaibanPaintDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as Object, so callers iterating this table need to cast each item to
            ' NaibanPaintDBRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The clone's six cached column fields must be rebound to the clone's own columns
            ' before use.
            Dim cln As NaibanPaintDBDataTable = CType(MyBase.Clone,NaibanPaintDBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs an empty instance of this typed table, for
            ' example during Clone.
            Return New NaibanPaintDBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each lookup is by name, and any column missing from a merged or deserialized schema
            ' leaves its field Nothing.
            Me.columnNaiID = MyBase.Columns("NaiID")
            Me.columnBui = MyBase.Columns("Bui")
            Me.columnJyouyou = MyBase.Columns("Jyouyou")
            Me.columnKeijidousya = MyBase.Columns("Keijidousya")
            Me.columnNaiyo = MyBase.Columns("Naiyo")
            Me.columnMemo = MyBase.Columns("Memo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' NaiID is an Integer, Jyouyou and Keijidousya are Doubles, and the other three
            ' columns are strings; all are written as XML elements.
            Me.columnNaiID = New Global.System.Data.DataColumn("NaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaiID)
            Me.columnBui = New Global.System.Data.DataColumn("Bui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBui)
            Me.columnJyouyou = New Global.System.Data.DataColumn("Jyouyou", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyouyou)
            Me.columnKeijidousya = New Global.System.Data.DataColumn("Keijidousya", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeijidousya)
            Me.columnNaiyo = New Global.System.Data.DataColumn("Naiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaiyo)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            ' Passing True as the last argument makes this constraint the table's primary key on
            ' NaiID, which FindByNaiID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNaiID}, true))
            ' AutoIncrement gives each new row the next key, and AllowDBNull False means a row can
            ' never be added without a NaiID.
            Me.columnNaiID.AutoIncrement = true
            Me.columnNaiID.AllowDBNull = false
            ' Unique repeats what the constraint above already enforces; the column can hold no
            ' duplicate keys.
            Me.columnNaiID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNaibanPaintDBRow() As NaibanPaintDBRow
            Return CType(Me.NewRow,NaibanPaintDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every NewRow call comes through here, so the casts to NaibanPaintDBRow in this class
            ' hold.
            Return New NaibanPaintDBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Names the row class for the base class, matching NewRowFromBuilder.
            Return GetType(NaibanPaintDBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Plain RowChanged subscribers run first, then the typed event is raised with the same
            ' row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent NaibanPaintDBRowChanged(Me, New NaibanPaintDBRowChangeEvent(CType(e.Row,NaibanPaintDBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NaibanPaintDBRowChanging(Me, New NaibanPaintDBRowChangeEvent(CType(e.Row,NaibanPaintDBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NaibanPaintDBRowDeleted(Me, New NaibanPaintDBRowChangeEvent(CType(e.Row,NaibanPaintDBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NaibanPaintDBRowDeleting(Me, New NaibanPaintDBRowChangeEvent(CType(e.Row,NaibanPaintDBRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNaibanPaintDBRow(ByVal row As NaibanPaintDBRow)
            ' Removes the row outright, so no deleted version remains for AcceptChanges or an
            ' adapter to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsNaibanPaint = New DsNaibanPaint()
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
            ' The fixed tableTypeName tells a reader which typed table class this schema type
            ' stands for.
            attribute2.FixedValue = "NaibanPaintDBDataTable"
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
                            
                            ' Equal-length candidates are compared byte by byte until the first
                            ' mismatch; reaching the end of s1 means the copy in xs is reused.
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
            ' Reached when no identical schema exists under the same target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M_2ToneRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table, taken once when the row is built; every property uses it to reach
        ''' the column objects.
        ''' </summary>
        Private tableM_2Tone As M_2ToneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by the builder, and the cast holds because only
            ' M_2ToneDataTable.NewRowFromBuilder constructs this row type.
            Me.tableM_2Tone = CType(Me.Table,M_2ToneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tone() As String
            Get
                ' A DBNull value cannot be cast to String, so the InvalidCastException is rethrown
                ' as StrongTypingException naming the table and column; call IsToneNull first to
                ' avoid it.
                Try 
                    Return CType(Me(Me.tableM_2Tone.ToneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_2Tone' にある列 'Tone' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores DBNull in the column; SetToneNull does the same
                ' explicitly.
                Me(Me.tableM_2Tone.ToneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToneNull() As Boolean
            ' True for DBNull, which is also a new row's value before Tone is assigned, since the
            ' column has no default.
            Return Me.IsNull(Me.tableM_2Tone.ToneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToneNull()
            Me(Me.tableM_2Tone.ToneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NaibanPaintDBRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table, used by each property to reach its column objects.
        ''' </summary>
        Private tableNaibanPaintDB As NaibanPaintDBDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNaibanPaintDB = CType(Me.Table,NaibanPaintDBDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaiID() As Integer
            Get
                ' There is no DBNull guard here because the column disallows nulls and receives an
                ' auto-increment value as soon as the row is created.
                Return CType(Me(Me.tableNaibanPaintDB.NaiIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNaibanPaintDB.NaiIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bui() As String
            Get
                Try 
                    ' Reading a DBNull Bui throws StrongTypingException rather than returning
                    ' Nothing; check IsBuiNull first.
                    Return CType(Me(Me.tableNaibanPaintDB.BuiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NaibanPaintDB' にある列 'Bui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNaibanPaintDB.BuiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyouyou() As Double
            Get
                Try 
                    ' A Double property cannot represent null, so a DBNull Jyouyou throws
                    ' StrongTypingException; use IsJyouyouNull to test and SetJyouyouNull to
                    ' clear.
                    Return CType(Me(Me.tableNaibanPaintDB.JyouyouColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NaibanPaintDB' にある列 'Jyouyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNaibanPaintDB.JyouyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Keijidousya() As Double
            Get
                Try 
                    ' Same pattern as Jyouyou: DBNull throws, so test with IsKeijidousyaNull
                    ' before reading.
                    Return CType(Me(Me.tableNaibanPaintDB.KeijidousyaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NaibanPaintDB' にある列 'Keijidousya' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNaibanPaintDB.KeijidousyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naiyo() As String
            Get
                Try 
                    ' A DBNull Naiyo throws StrongTypingException wrapping the cast failure; call
                    ' IsNaiyoNull first.
                    Return CType(Me(Me.tableNaibanPaintDB.NaiyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NaibanPaintDB' にある列 'Naiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNaibanPaintDB.NaiyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memo() As String
            Get
                Try 
                    ' A DBNull Memo throws StrongTypingException wrapping the cast failure; call
                    ' IsMemoNull first.
                    Return CType(Me(Me.tableNaibanPaintDB.MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'NaibanPaintDB' にある列 'Memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableNaibanPaintDB.MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuiNull() As Boolean
            Return Me.IsNull(Me.tableNaibanPaintDB.BuiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuiNull()
            ' Convert.DBNull is the only way to null a Double column through this class, because
            ' the typed setters accept plain values only.
            Me(Me.tableNaibanPaintDB.BuiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyouyouNull() As Boolean
            Return Me.IsNull(Me.tableNaibanPaintDB.JyouyouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyouyouNull()
            ' Clears Jyouyou to DBNull; after this, reading the Jyouyou property throws until a
            ' value is set again.
            Me(Me.tableNaibanPaintDB.JyouyouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKeijidousyaNull() As Boolean
            Return Me.IsNull(Me.tableNaibanPaintDB.KeijidousyaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKeijidousyaNull()
            ' Clears Keijidousya to DBNull; after this, reading the Keijidousya property throws
            ' until a value is assigned.
            Me(Me.tableNaibanPaintDB.KeijidousyaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaiyoNull() As Boolean
            Return Me.IsNull(Me.tableNaibanPaintDB.NaiyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaiyoNull()
            Me(Me.tableNaibanPaintDB.NaiyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemoNull() As Boolean
            Return Me.IsNull(Me.tableNaibanPaintDB.MemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemoNull()
            Me(Me.tableNaibanPaintDB.MemoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class M_2ToneRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns; it is fixed at construction and exposed read-only.
        ''' </summary>
        Private eventRow As M_2ToneRow
        
        ''' <summary>
        ''' What happened to the row, copied from the base DataRowChangeEventArgs when the table
        ''' raises the typed event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As M_2ToneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The arguments are only stored, so handlers see exactly the row instance and action
            ' the table passed in.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As M_2ToneRow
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
    Public Class NaibanPaintDBRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns; it is fixed at construction and exposed read-only through
        ''' Row.
        ''' </summary>
        Private eventRow As NaibanPaintDBRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, for example Add, Change or
        ''' Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NaibanPaintDBRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Row and action are stored as given, with no copying, so handlers work on the live
            ' row in the table.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NaibanPaintDBRow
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
