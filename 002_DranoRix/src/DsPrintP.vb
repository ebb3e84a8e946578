'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsPrintP"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsPrintP
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the "DP" table. InitVars refreshes it after construction, cloning,
    ''' deserialization, XML loading and table removal. It is Nothing when the set holds no table of
    ''' that name.
    ''' </summary>
    Private tableDP As DPDataTable
    
    ''' <summary>
    ''' Backing field for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass sets IncludeSchema again, and Clone copies it onto the copy, because the base
    ''' class keeps no copy of it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap InitClass, so the DP table and its columns are built inside
        ' one initialization block.
        Me.BeginInit
        Me.InitClass
        ' The handlers are attached only after InitClass has added the DP table, so that first Add
        ' never reaches SchemaChanged; SchemaChanged reacts only to removals anyway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base constructor from building the schema itself; the branches
        ' below rebuild it from the serialization info.
        MyBase.New(info, context, false)
        ' Binary-format payload: the tables come back through the base constructor.
        ' InitVars(false) only rebinds tableDP, because DPDataTable's own serialization
        ' constructor binds its column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early return skips the XML-schema path below, including GetSerializationData,
            ' for binary payloads.
            Return
        End If
        ' The schema travels as an XML string under the "XmlSchema" key, and both branches below
        ' parse it from that string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema goes into a scratch DataSet first, so the typed
        ' DPDataTable can exist before Merge fills in its columns. Otherwise the schema is read
        ' straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A schema with no "DP" table adds no typed table, and InitVars then leaves tableDP as
            ' Nothing.
            If (Not (ds.Tables("DP")) Is Nothing) Then
                ' The DPDataTable(table) constructor copies names and table-level settings but
                ' creates no columns; the Merge below supplies them.
                MyBase.Tables.Add(New DPDataTable(ds.Tables("DP")))
            End If
            ' Dataset-level settings (name, prefix, namespace, locale, case rule, constraint flag)
            ' are copied from the parsed schema before merging.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings over every table and column the scratch set has and
            ' this one lacks, including all DP columns. preserveChanges is false.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after Merge, because only now do the DP columns exist for DPDataTable.InitVars
            ' to bind by name.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema string is applied directly to this instance, and no
            ' typed table is created here.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only now, after the schema is in place, from the same serialization
        ' info.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions made during deserialization do
        ' not call SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DP() As DPDataTable
        Get
            ' Returns the cached field rather than looking up Tables("DP") again. The result is
            ' Nothing after the DP table has been removed or when the loaded schema had none.
            Return Me.tableDP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Reads the private field, which InitClass, Clone and the setter below keep current.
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
            ' Returns the base collection unchanged; this shadowing property differs from the base
            ' one only in its designer attributes.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base collection, with only the designer visibility changed.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the default schema inside an initialization block, as the public constructor
        ' does, but attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone copies the schema into a new DsPrintP. InitVars then points the copy's
        ' tableDP and column fields at the copy's own DP table instead of leaving them stale.
        Dim cln As DsPrintP = CType(MyBase.Clone,DsPrintP)
        cln.InitVars
        ' The mode lives in a private field that the base clone does not carry over, so it is
        ' copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps designers from writing the Tables collection out as code.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Likewise keeps the Relations collection out of designer-written code; this set defines
        ' no relations.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The schema mode is decided from the incoming XML itself, and it selects between
        ' rebuilding the typed table and reading into the existing schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties this instance first, so the typed table is rebuilt from the incoming
            ' XML rather than merged into the one the constructor made.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' Schema and rows are read together into a scratch set. The Merge below copies both
            ' across, columns first where missing.
            ds.ReadXml(reader)
            ' Without a "DP" table in the XML, no typed table is added and tableDP ends up Nothing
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
            ' Merge with MissingSchemaAction.Add carries the scratch columns and rows into the
            ' freshly added typed table.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds tableDP and the DP column fields to the merged columns.
            Me.InitVars
        Else
            ' With ExcludeSchema, the XML is read into the schema the constructor already built,
            ' and InitVars then refreshes the cached fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Round-trips the schema: it is written to memory, rewound, and parsed back as an
        ' XmlSchema object for the schema provider methods below.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is needed because the writer leaves the position at the end; XmlSchema.Read
        ' would otherwise start there and find nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form rebinds both the table reference and every DP column field.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A table named "DP" that is not a DPDataTable makes this cast throw InvalidCastException.
        ' An absent table yields Nothing.
        Me.tableDP = CType(MyBase.Tables("DP"),DPDataTable)
        ' initTable is False only in the binary deserialization path, where the table's own
        ' constructor has already bound its columns.
        If (initTable = true) Then
            ' Guards against a missing DP table, which would otherwise make the column binding
            ' fail.
            If (Not (Me.tableDP) Is Nothing) Then
                Me.tableDP.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' InitClass sets dataset-wide settings before the table is added, so the DP table is
        ' created under them.
        Me.DataSetName = "DsPrintP"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsPrintP.xsd"
        ' The locale is the Japanese culture. DPDataTable inherits it unless its own locale is set
        ' differently.
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        ' Constraint checking is turned on, though InitClass defines no keys or constraints on DP.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is built with all of its columns before being added, so tableDP and the column
        ' fields are valid as soon as the constructor returns.
        Me.tableDP = New DPDataTable
        MyBase.Tables.Add(Me.tableDP)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDP() As Boolean
        ' Keeps designers from writing the DP property out as code; the table is recreated by
        ' InitClass instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a refresh. Removing the DP table makes InitVars find no "DP"
        ' table, so tableDP becomes Nothing. A DP table added later is not cached until another
        ' path calls InitVars.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built only to obtain its namespace and its serialized schema.
        Dim ds As DsPrintP = New DsPrintP
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        ' The returned complex type is a sequence holding a single wildcard element limited to the
        ' dataset's namespace.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The schema is obtained through the same write-then-parse round trip used by XML
        ' serialization.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already holds schemas for this target namespace, each is compared with this
        ' schema byte by byte before anything is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 receives this schema's bytes once; s2 is truncated and refilled for each
                ' candidate in the loop.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' The lengths must match before any bytes are read. For example, 900 bytes
                    ' against 905 skips the candidate at once.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per step while the bytes agree. With
                        ' 5-byte streams that first differ at the third byte, the loop stops with
                        ' s1.Position at 3.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' In that example 3 is not 5, so the search moves to the next schema.
                        ' Reaching the end of s1 returns the type without adding anything to the
                        ' set.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both memory streams whether the loop returned early or ran
                ' out of candidates.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No candidate matched, or none existed for the namespace, so the dataset's schema is
        ' added to the set before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of DPDataTable; the event argument carries the
    ''' typed row and its DataRowAction.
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
        ''' String column "Dno", ordinal 0. InitClass creates it and InitVars rebinds it by name.
        ''' </summary>
        Private columnDno As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column "Sday", ordinal 1.
        ''' </summary>
        Private columnSday As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "PaintSum", ordinal 2. It is a separate column from "Paint_Sum" at
        ''' ordinal 43.
        ''' </summary>
        Private columnPaintSum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "PaintZairyo", ordinal 3.
        ''' </summary>
        Private columnPaintZairyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "PaintBump", ordinal 4.
        ''' </summary>
        Private columnPaintBump As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column "PSort", ordinal 5.
        ''' </summary>
        Private columnPSort As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "KDPNo", ordinal 6.
        ''' </summary>
        Private columnKDPNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "KJNo", ordinal 7.
        ''' </summary>
        Private columnKJNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "SNo", ordinal 8.
        ''' </summary>
        Private columnSNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "KaisyaN", ordinal 9.
        ''' </summary>
        Private columnKaisyaN As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Namae", ordinal 10.
        ''' </summary>
        Private columnNamae As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "IroNo", ordinal 11.
        ''' </summary>
        Private columnIroNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "IroSyurui", ordinal 12.
        ''' </summary>
        Private columnIroSyurui As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Katasiki", ordinal 13.
        ''' </summary>
        Private columnKatasiki As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column "KKubun", ordinal 14.
        ''' </summary>
        Private columnKKubun As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "KNo", ordinal 15.
        ''' </summary>
        Private columnKNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Koukinou", ordinal 16.
        ''' </summary>
        Private columnKoukinou As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "KS", ordinal 17.
        ''' </summary>
        Private columnKS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Meka", ordinal 18.
        ''' </summary>
        Private columnMeka As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column "NyuDay", ordinal 19.
        ''' </summary>
        Private columnNyuDay As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Syamei", ordinal 20.
        ''' </summary>
        Private columnSyamei As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "SyataiNo", ordinal 21.
        ''' </summary>
        Private columnSyataiNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Syonendo", ordinal 22.
        ''' </summary>
        Private columnSyonendo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Touroku", ordinal 23.
        ''' </summary>
        Private columnTouroku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "PKKNo", ordinal 24.
        ''' </summary>
        Private columnPKKNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column named "2S_KS", ordinal 25. The field name needs a leading underscore
        ''' because a VB identifier cannot start with a digit.
        ''' </summary>
        Private column_2S_KS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column named "2T_FS", ordinal 26.
        ''' </summary>
        Private column_2T_FS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column named "2T_Maisu", ordinal 27.
        ''' </summary>
        Private column_2T_Maisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column named "2T_Syurui", ordinal 28.
        ''' </summary>
        Private column_2T_Syurui As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column "Both_Bln", ordinal 29.
        ''' </summary>
        Private columnBoth_Bln As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "Both_FS", ordinal 30.
        ''' </summary>
        Private columnBoth_FS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "Bsring_FS", ordinal 31.
        ''' </summary>
        Private columnBsring_FS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Bsring_Mai", ordinal 32.
        ''' </summary>
        Private columnBsring_Mai As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "BStrp_FS", ordinal 33.
        ''' </summary>
        Private columnBStrp_FS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "BStrp_Maisu", ordinal 34.
        ''' </summary>
        Private columnBStrp_Maisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "Bwax_FS", ordinal 35.
        ''' </summary>
        Private columnBwax_FS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Bwax_Maisu", ordinal 36.
        ''' </summary>
        Private columnBwax_Maisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "DSS_FS", ordinal 37.
        ''' </summary>
        Private columnDSS_FS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "DSS_Maisu", ordinal 38.
        ''' </summary>
        Private columnDSS_Maisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "FS_Ssum", ordinal 39.
        ''' </summary>
        Private columnFS_Ssum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "Kiso_KS", ordinal 40.
        ''' </summary>
        Private columnKiso_KS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Kiso_Maisu", ordinal 41.
        ''' </summary>
        Private columnKiso_Maisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "KK_Ssum", ordinal 42.
        ''' </summary>
        Private columnKK_Ssum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Paint_Sum", ordinal 43, distinct from "PaintSum" at ordinal 2.
        ''' </summary>
        Private columnPaint_Sum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Pint_Kotin_Ssum", ordinal 44.
        ''' </summary>
        Private columnPint_Kotin_Ssum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Pint_Kotin_Sum", ordinal 45.
        ''' </summary>
        Private columnPint_Kotin_Sum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Pint_Zairyo_Sum", ordinal 46.
        ''' </summary>
        Private columnPint_Zairyo_Sum As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Syasyu", ordinal 47.
        ''' </summary>
        Private columnSyasyu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "SyasyuID", ordinal 48.
        ''' </summary>
        Private columnSyasyuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "Teiinpei_KS", ordinal 49.
        ''' </summary>
        Private columnTeiinpei_KS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Toryou", ordinal 50.
        ''' </summary>
        Private columnToryou As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "PampaNo", ordinal 51.
        ''' </summary>
        Private columnPampaNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column "BampaBetuChyousyoku", ordinal 52.
        ''' </summary>
        Private columnBampaBetuChyousyoku As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column "BanpaTantai", ordinal 53.
        ''' </summary>
        Private columnBanpaTantai As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "BetuChosyoku_Color", ordinal 54. The Short "BetuChosyoku_ColorIdx" column
        ''' follows it at ordinal 55.
        ''' </summary>
        Private columnBetuChosyoku_Color As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column "BetuChosyoku_ColorIdx", ordinal 55.
        ''' </summary>
        Private columnBetuChosyoku_ColorIdx As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "BetuChyousyoku_Koutin", ordinal 56.
        ''' </summary>
        Private columnBetuChyousyoku_Koutin As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column "BetuChyousyoku_SinsyaHappyo", ordinal 57.
        ''' </summary>
        Private columnBetuChyousyoku_SinsyaHappyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "BetuChyousyoku_Sisu", ordinal 58.
        ''' </summary>
        Private columnBetuChyousyoku_Sisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column "FrBampaColor", ordinal 59. The six Fr columns (ordinals 59 to 64) mirror
        ''' the six Rr columns (65 to 70) type for type.
        ''' </summary>
        Private columnFrBampaColor As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column "FrBampaKeijyou", ordinal 60.
        ''' </summary>
        Private columnFrBampaKeijyou As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "FrBampaKoutin", ordinal 61.
        ''' </summary>
        Private columnFrBampaKoutin As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column "FrBampaSibori", ordinal 62.
        ''' </summary>
        Private columnFrBampaSibori As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "FrBampaSisu", ordinal 63.
        ''' </summary>
        Private columnFrBampaSisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "FrBampaSyuri", ordinal 64.
        ''' </summary>
        Private columnFrBampaSyuri As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column "RrBampaColor", ordinal 65.
        ''' </summary>
        Private columnRrBampaColor As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column "RrBampaKeijyou", ordinal 66.
        ''' </summary>
        Private columnRrBampaKeijyou As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "RrBampaKoutin", ordinal 67.
        ''' </summary>
        Private columnRrBampaKoutin As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column "RrBampaSibori", ordinal 68.
        ''' </summary>
        Private columnRrBampaSibori As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "RrBampaSisu", ordinal 69.
        ''' </summary>
        Private columnRrBampaSisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "RrBampaSyuri", ordinal 70.
        ''' </summary>
        Private columnRrBampaSyuri As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "PDPNo", ordinal 71.
        ''' </summary>
        Private columnPDPNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "PID", ordinal 72.
        ''' </summary>
        Private columnPID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Bui", ordinal 73.
        ''' </summary>
        Private columnBui As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "BuiName", ordinal 74.
        ''' </summary>
        Private columnBuiName As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Hani", ordinal 75.
        ''' </summary>
        Private columnHani As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column "Panel", ordinal 76.
        ''' </summary>
        Private columnPanel As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Double column "PSisu", ordinal 77.
        ''' </summary>
        Private columnPSisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "PKK", ordinal 78.
        ''' </summary>
        Private columnPKK As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Zairyo", ordinal 79.
        ''' </summary>
        Private columnZairyo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column "Pno", ordinal 80, the last of the 81 columns.
        ''' </summary>
        Private columnPno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table is named "DP" before InitClass, which is the name DsPrintP.InitVars and
            ' the XML paths look up.
            Me.TableName = "DP"
            Me.BeginInit
            ' BeginInit and EndInit wrap the creation of all 81 columns.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies only table-level settings. No columns are created here, so the caller must
            ' supply them, as DsPrintP does through Merge.
            Me.TableName = table.TableName
            ' Case rule, locale and namespace are copied only where they differ from the source's
            ' DataSet; otherwise the table inherits them from the set it joins. table.DataSet must
            ' not be Nothing.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two distinct culture objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' Base deserialization restores the columns, and InitVars then binds the cached column
            ' fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DnoColumn() As Global.System.Data.DataColumn
            Get
                ' The getter returns the cached field, so it is Nothing whenever InitVars found no
                ' column of that name. DPRow reads and writes through this property.
                Return Me.columnDno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSday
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
        Public ReadOnly Property PaintBumpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintBump
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KDPNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDPNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KJNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKJNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NamaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamae
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IroNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IroSyuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroSyurui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KatasikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKatasiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KKubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKKubun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KoukinouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoukinou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MekaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NyuDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyuDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyameiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyamei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyataiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyataiNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyonendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyonendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TourokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTouroku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PKKNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKKNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _2S_KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_2S_KS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _2T_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_2T_FS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _2T_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_2T_Maisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _2T_SyuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_2T_Syurui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Both_BlnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoth_Bln
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Both_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoth_FS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bsring_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsring_FS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bsring_MaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsring_Mai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BStrp_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBStrp_FS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BStrp_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBStrp_Maisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bwax_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBwax_FS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bwax_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBwax_Maisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSS_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSS_FS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSS_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSS_Maisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FS_SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFS_Ssum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kiso_KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiso_KS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Kiso_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiso_Maisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KK_SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKK_Ssum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Paint_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaint_Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pint_Kotin_SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPint_Kotin_Ssum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pint_Kotin_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPint_Kotin_Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pint_Zairyo_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPint_Zairyo_Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyasyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyasyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyasyuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyasyuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Teiinpei_KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeiinpei_KS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToryouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToryou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PampaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPampaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BampaBetuChyousyokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBampaBetuChyousyoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BanpaTantaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBanpaTantai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BetuChosyoku_ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetuChosyoku_Color
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BetuChosyoku_ColorIdxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetuChosyoku_ColorIdx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BetuChyousyoku_KoutinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetuChyousyoku_Koutin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BetuChyousyoku_SinsyaHappyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetuChyousyoku_SinsyaHappyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BetuChyousyoku_SisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetuChyousyoku_Sisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrBampaColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrBampaColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrBampaKeijyouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrBampaKeijyou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrBampaKoutinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrBampaKoutin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrBampaSiboriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrBampaSibori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrBampaSisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrBampaSisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrBampaSyuriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrBampaSyuri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrBampaColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrBampaColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrBampaKeijyouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrBampaKeijyou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrBampaKoutinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrBampaKoutin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrBampaSiboriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrBampaSibori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrBampaSisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrBampaSisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrBampaSyuriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrBampaSyuri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PDPNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDPNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PanelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPanel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PKKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZairyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZairyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PnoColumn() As Global.System.Data.DataColumn
            Get
                ' All 81 column properties follow this pattern: no lookup, just the field set by
                ' InitClass or InitVars.
                Return Me.columnPno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DPRow
            Get
                ' Casts the row at this position. An index outside 0 to Count-1 throws from the
                ' Rows collection.
                Return CType(Me.Rows(index),DPRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, after the base
        ''' DataTable events, and only when a handler is attached.
        ''' </summary>
        Public Event DPRowChanging As DPRowChangeEventHandler
        
        Public Event DPRowChanged As DPRowChangeEventHandler
        
        Public Event DPRowDeleting As DPRowChangeEventHandler
        
        Public Event DPRowDeleted As DPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDPRow(ByVal row As DPRow)
            ' The row should come from NewDPRow on this table; Rows.Add rejects a row that already
            ' belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDPRow( _
                    ByVal Dno As String,  _
                    ByVal Sday As Date,  _
                    ByVal PaintSum As Integer,  _
                    ByVal PaintZairyo As Integer,  _
                    ByVal PaintBump As Integer,  _
                    ByVal PSort As Boolean,  _
                    ByVal KDPNo As String,  _
                    ByVal KJNo As Integer,  _
                    ByVal SNo As Integer,  _
                    ByVal KaisyaN As String,  _
                    ByVal Namae As String,  _
                    ByVal IroNo As String,  _
                    ByVal IroSyurui As String,  _
                    ByVal Katasiki As String,  _
                    ByVal KKubun As Boolean,  _
                    ByVal KNo As Integer,  _
                    ByVal Koukinou As String,  _
                    ByVal KS As String,  _
                    ByVal Meka As String,  _
                    ByVal NyuDay As Date,  _
                    ByVal Syamei As String,  _
                    ByVal SyataiNo As String,  _
                    ByVal Syonendo As String,  _
                    ByVal Touroku As String,  _
                    ByVal PKKNo As String,  _
                    ByVal _2S_KS As Double,  _
                    ByVal _2T_FS As Double,  _
                    ByVal _2T_Maisu As Integer,  _
                    ByVal _2T_Syurui As String,  _
                    ByVal Both_Bln As Boolean,  _
                    ByVal Both_FS As Double,  _
                    ByVal Bsring_FS As Double,  _
                    ByVal Bsring_Mai As Integer,  _
                    ByVal BStrp_FS As Double,  _
                    ByVal BStrp_Maisu As Integer,  _
                    ByVal Bwax_FS As Double,  _
                    ByVal Bwax_Maisu As Integer,  _
                    ByVal DSS_FS As Double,  _
                    ByVal DSS_Maisu As Integer,  _
                    ByVal FS_Ssum As Double,  _
                    ByVal Kiso_KS As Double,  _
                    ByVal Kiso_Maisu As Integer,  _
                    ByVal KK_Ssum As Integer,  _
                    ByVal Paint_Sum As Integer,  _
                    ByVal Pint_Kotin_Ssum As Integer,  _
                    ByVal Pint_Kotin_Sum As Integer,  _
                    ByVal Pint_Zairyo_Sum As Integer,  _
                    ByVal Syasyu As String,  _
                    ByVal SyasyuID As String,  _
                    ByVal Teiinpei_KS As Double,  _
                    ByVal Toryou As String,  _
                    ByVal PampaNo As String,  _
                    ByVal BampaBetuChyousyoku As Boolean,  _
                    ByVal BanpaTantai As Boolean,  _
                    ByVal BetuChosyoku_Color As String,  _
                    ByVal BetuChosyoku_ColorIdx As Short,  _
                    ByVal BetuChyousyoku_Koutin As Integer,  _
                    ByVal BetuChyousyoku_SinsyaHappyo As Boolean,  _
                    ByVal BetuChyousyoku_Sisu As Double,  _
                    ByVal FrBampaColor As Short,  _
                    ByVal FrBampaKeijyou As Short,  _
                    ByVal FrBampaKoutin As Integer,  _
                    ByVal FrBampaSibori As Short,  _
                    ByVal FrBampaSisu As Double,  _
                    ByVal FrBampaSyuri As String,  _
                    ByVal RrBampaColor As Short,  _
                    ByVal RrBampaKeijyou As Short,  _
                    ByVal RrBampaKoutin As Integer,  _
                    ByVal RrBampaSibori As Short,  _
                    ByVal RrBampaSisu As Double,  _
                    ByVal RrBampaSyuri As String,  _
                    ByVal PDPNo As String,  _
                    ByVal PID As Integer,  _
                    ByVal Bui As String,  _
                    ByVal BuiName As String,  _
                    ByVal Hani As String,  _
                    ByVal Panel As String,  _
                    ByVal PSisu As Double,  _
                    ByVal PKK As Integer,  _
                    ByVal Zairyo As Integer,  _
                    ByVal Pno As Integer) As DPRow
            ' NewRow goes through NewRowFromBuilder, so this cast to DPRow holds.
            Dim rowDPRow As DPRow = CType(Me.NewRow,DPRow)
            ' The values are positional: element i lands in column ordinal i, in InitClass order.
            ' For example, PSort goes to index 5, PaintSum to 2, Paint_Sum to 43 and Pno to 80.
            ' Reordering either list shifts values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Dno, Sday, PaintSum, PaintZairyo, PaintBump, PSort, KDPNo, KJNo, SNo, KaisyaN, Namae, IroNo, IroSyurui, Katasiki, KKubun, KNo, Koukinou, KS, Meka, NyuDay, Syamei, SyataiNo, Syonendo, Touroku, PKKNo, _2S_KS, _2T_FS, _2T_Maisu, _2T_Syurui, Both_Bln, Both_FS, Bsring_FS, Bsring_Mai, BStrp_FS, BStrp_Maisu, Bwax_FS, Bwax_Maisu, DSS_FS, DSS_Maisu, FS_Ssum, Kiso_KS, Kiso_Maisu, KK_Ssum, Paint_Sum, Pint_Kotin_Ssum, Pint_Kotin_Sum, Pint_Zairyo_Sum, Syasyu, SyasyuID, Teiinpei_KS, Toryou, PampaNo, BampaBetuChyousyoku, BanpaTantai, BetuChosyoku_Color, BetuChosyoku_ColorIdx, BetuChyousyoku_Koutin, BetuChyousyoku_SinsyaHappyo, BetuChyousyoku_Sisu, FrBampaColor, FrBampaKeijyou, FrBampaKoutin, FrBampaSibori, FrBampaSisu, FrBampaSyuri, RrBampaColor, RrBampaKeijyou, RrBampaKoutin, RrBampaSibori, RrBampaSisu, RrBampaSyuri, PDPNo, PID, Bui, BuiName, Hani, Panel, PSisu, PKK, Zairyo, Pno}
            ' ItemArray converts each value to its column type while the row is still detached, so
            ' a conversion failure throws before the table changes.
            rowDPRow.ItemArray = columnValuesArray
            ' Adding raises the Changing and Changed notifications with action Add through the
            ' overrides below, then the row is returned for further use.
            Me.Rows.Add(rowDPRow)
            Return rowDPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection. Each item is a DPRow, but the enumerator is untyped,
            ' so callers cast.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone copies the columns into a new DPDataTable, and InitVars then binds
            ' the copy's fields to its own columns.
            Dim cln As DPDataTable = CType(MyBase.Clone,DPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone and Copy create a DPDataTable instead of a plain
            ' DataTable.
            Return New DPDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name. A name not found leaves that field Nothing,
            ' after which the matching DPRow accessors fail.
            Me.columnDno = MyBase.Columns("Dno")
            Me.columnSday = MyBase.Columns("Sday")
            Me.columnPaintSum = MyBase.Columns("PaintSum")
            Me.columnPaintZairyo = MyBase.Columns("PaintZairyo")
            Me.columnPaintBump = MyBase.Columns("PaintBump")
            Me.columnPSort = MyBase.Columns("PSort")
            Me.columnKDPNo = MyBase.Columns("KDPNo")
            Me.columnKJNo = MyBase.Columns("KJNo")
            Me.columnSNo = MyBase.Columns("SNo")
            Me.columnKaisyaN = MyBase.Columns("KaisyaN")
            Me.columnNamae = MyBase.Columns("Namae")
            Me.columnIroNo = MyBase.Columns("IroNo")
            Me.columnIroSyurui = MyBase.Columns("IroSyurui")
            Me.columnKatasiki = MyBase.Columns("Katasiki")
            Me.columnKKubun = MyBase.Columns("KKubun")
            Me.columnKNo = MyBase.Columns("KNo")
            Me.columnKoukinou = MyBase.Columns("Koukinou")
            Me.columnKS = MyBase.Columns("KS")
            Me.columnMeka = MyBase.Columns("Meka")
            Me.columnNyuDay = MyBase.Columns("NyuDay")
            Me.columnSyamei = MyBase.Columns("Syamei")
            Me.columnSyataiNo = MyBase.Columns("SyataiNo")
            Me.columnSyonendo = MyBase.Columns("Syonendo")
            Me.columnTouroku = MyBase.Columns("Touroku")
            Me.columnPKKNo = MyBase.Columns("PKKNo")
            ' These four lookups use the raw names beginning with a digit, while the fields carry
            ' a leading underscore.
            Me.column_2S_KS = MyBase.Columns("2S_KS")
            Me.column_2T_FS = MyBase.Columns("2T_FS")
            Me.column_2T_Maisu = MyBase.Columns("2T_Maisu")
            Me.column_2T_Syurui = MyBase.Columns("2T_Syurui")
            Me.columnBoth_Bln = MyBase.Columns("Both_Bln")
            Me.columnBoth_FS = MyBase.Columns("Both_FS")
            Me.columnBsring_FS = MyBase.Columns("Bsring_FS")
            Me.columnBsring_Mai = MyBase.Columns("Bsring_Mai")
            Me.columnBStrp_FS = MyBase.Columns("BStrp_FS")
            Me.columnBStrp_Maisu = MyBase.Columns("BStrp_Maisu")
            Me.columnBwax_FS = MyBase.Columns("Bwax_FS")
            Me.columnBwax_Maisu = MyBase.Columns("Bwax_Maisu")
            Me.columnDSS_FS = MyBase.Columns("DSS_FS")
            Me.columnDSS_Maisu = MyBase.Columns("DSS_Maisu")
            Me.columnFS_Ssum = MyBase.Columns("FS_Ssum")
            Me.columnKiso_KS = MyBase.Columns("Kiso_KS")
            Me.columnKiso_Maisu = MyBase.Columns("Kiso_Maisu")
            Me.columnKK_Ssum = MyBase.Columns("KK_Ssum")
            ' "Paint_Sum" is looked up separately from "PaintSum" above; the two names bind
            ' different columns.
            Me.columnPaint_Sum = MyBase.Columns("Paint_Sum")
            Me.columnPint_Kotin_Ssum = MyBase.Columns("Pint_Kotin_Ssum")
            Me.columnPint_Kotin_Sum = MyBase.Columns("Pint_Kotin_Sum")
            Me.columnPint_Zairyo_Sum = MyBase.Columns("Pint_Zairyo_Sum")
            Me.columnSyasyu = MyBase.Columns("Syasyu")
            Me.columnSyasyuID = MyBase.Columns("SyasyuID")
            Me.columnTeiinpei_KS = MyBase.Columns("Teiinpei_KS")
            Me.columnToryou = MyBase.Columns("Toryou")
            Me.columnPampaNo = MyBase.Columns("PampaNo")
            Me.columnBampaBetuChyousyoku = MyBase.Columns("BampaBetuChyousyoku")
            Me.columnBanpaTantai = MyBase.Columns("BanpaTantai")
            Me.columnBetuChosyoku_Color = MyBase.Columns("BetuChosyoku_Color")
            Me.columnBetuChosyoku_ColorIdx = MyBase.Columns("BetuChosyoku_ColorIdx")
            Me.columnBetuChyousyoku_Koutin = MyBase.Columns("BetuChyousyoku_Koutin")
            Me.columnBetuChyousyoku_SinsyaHappyo = MyBase.Columns("BetuChyousyoku_SinsyaHappyo")
            Me.columnBetuChyousyoku_Sisu = MyBase.Columns("BetuChyousyoku_Sisu")
            Me.columnFrBampaColor = MyBase.Columns("FrBampaColor")
            Me.columnFrBampaKeijyou = MyBase.Columns("FrBampaKeijyou")
            Me.columnFrBampaKoutin = MyBase.Columns("FrBampaKoutin")
            Me.columnFrBampaSibori = MyBase.Columns("FrBampaSibori")
            Me.columnFrBampaSisu = MyBase.Columns("FrBampaSisu")
            Me.columnFrBampaSyuri = MyBase.Columns("FrBampaSyuri")
            Me.columnRrBampaColor = MyBase.Columns("RrBampaColor")
            Me.columnRrBampaKeijyou = MyBase.Columns("RrBampaKeijyou")
            Me.columnRrBampaKoutin = MyBase.Columns("RrBampaKoutin")
            Me.columnRrBampaSibori = MyBase.Columns("RrBampaSibori")
            Me.columnRrBampaSisu = MyBase.Columns("RrBampaSisu")
            Me.columnRrBampaSyuri = MyBase.Columns("RrBampaSyuri")
            Me.columnPDPNo = MyBase.Columns("PDPNo")
            Me.columnPID = MyBase.Columns("PID")
            Me.columnBui = MyBase.Columns("Bui")
            Me.columnBuiName = MyBase.Columns("BuiName")
            Me.columnHani = MyBase.Columns("Hani")
            Me.columnPanel = MyBase.Columns("Panel")
            Me.columnPSisu = MyBase.Columns("PSisu")
            Me.columnPKK = MyBase.Columns("PKK")
            Me.columnZairyo = MyBase.Columns("Zairyo")
            Me.columnPno = MyBase.Columns("Pno")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Each column is created with no expression and Element mapping, then added at once,
            ' so the ordinals follow this order from Dno at 0 to Pno at 80. The AddDPRow value
            ' array depends on that order.
            Me.columnDno = New Global.System.Data.DataColumn("Dno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDno)
            Me.columnSday = New Global.System.Data.DataColumn("Sday", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSday)
            Me.columnPaintSum = New Global.System.Data.DataColumn("PaintSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintSum)
            Me.columnPaintZairyo = New Global.System.Data.DataColumn("PaintZairyo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintZairyo)
            Me.columnPaintBump = New Global.System.Data.DataColumn("PaintBump", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintBump)
            Me.columnPSort = New Global.System.Data.DataColumn("PSort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSort)
            Me.columnKDPNo = New Global.System.Data.DataColumn("KDPNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPNo)
            Me.columnKJNo = New Global.System.Data.DataColumn("KJNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKJNo)
            Me.columnSNo = New Global.System.Data.DataColumn("SNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNo)
            Me.columnKaisyaN = New Global.System.Data.DataColumn("KaisyaN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaN)
            Me.columnNamae = New Global.System.Data.DataColumn("Namae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamae)
            Me.columnIroNo = New Global.System.Data.DataColumn("IroNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroNo)
            Me.columnIroSyurui = New Global.System.Data.DataColumn("IroSyurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroSyurui)
            Me.columnKatasiki = New Global.System.Data.DataColumn("Katasiki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKatasiki)
            Me.columnKKubun = New Global.System.Data.DataColumn("KKubun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKubun)
            Me.columnKNo = New Global.System.Data.DataColumn("KNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNo)
            Me.columnKoukinou = New Global.System.Data.DataColumn("Koukinou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoukinou)
            Me.columnKS = New Global.System.Data.DataColumn("KS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKS)
            Me.columnMeka = New Global.System.Data.DataColumn("Meka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeka)
            Me.columnNyuDay = New Global.System.Data.DataColumn("NyuDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyuDay)
            Me.columnSyamei = New Global.System.Data.DataColumn("Syamei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyamei)
            Me.columnSyataiNo = New Global.System.Data.DataColumn("SyataiNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyataiNo)
            Me.columnSyonendo = New Global.System.Data.DataColumn("Syonendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyonendo)
            Me.columnTouroku = New Global.System.Data.DataColumn("Touroku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTouroku)
            Me.columnPKKNo = New Global.System.Data.DataColumn("PKKNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKKNo)
            ' The column name "2S_KS" starts with a digit; the name is kept as is in the table and
            ' in the XML schema.
            Me.column_2S_KS = New Global.System.Data.DataColumn("2S_KS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_2S_KS)
            Me.column_2T_FS = New Global.System.Data.DataColumn("2T_FS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_2T_FS)
            Me.column_2T_Maisu = New Global.System.Data.DataColumn("2T_Maisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_2T_Maisu)
            Me.column_2T_Syurui = New Global.System.Data.DataColumn("2T_Syurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_2T_Syurui)
            Me.columnBoth_Bln = New Global.System.Data.DataColumn("Both_Bln", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoth_Bln)
            Me.columnBoth_FS = New Global.System.Data.DataColumn("Both_FS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoth_FS)
            Me.columnBsring_FS = New Global.System.Data.DataColumn("Bsring_FS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsring_FS)
            Me.columnBsring_Mai = New Global.System.Data.DataColumn("Bsring_Mai", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsring_Mai)
            Me.columnBStrp_FS = New Global.System.Data.DataColumn("BStrp_FS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBStrp_FS)
            Me.columnBStrp_Maisu = New Global.System.Data.DataColumn("BStrp_Maisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBStrp_Maisu)
            Me.columnBwax_FS = New Global.System.Data.DataColumn("Bwax_FS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBwax_FS)
            Me.columnBwax_Maisu = New Global.System.Data.DataColumn("Bwax_Maisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBwax_Maisu)
            Me.columnDSS_FS = New Global.System.Data.DataColumn("DSS_FS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSS_FS)
            Me.columnDSS_Maisu = New Global.System.Data.DataColumn("DSS_Maisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSS_Maisu)
            Me.columnFS_Ssum = New Global.System.Data.DataColumn("FS_Ssum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFS_Ssum)
            Me.columnKiso_KS = New Global.System.Data.DataColumn("Kiso_KS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiso_KS)
            Me.columnKiso_Maisu = New Global.System.Data.DataColumn("Kiso_Maisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiso_Maisu)
            Me.columnKK_Ssum = New Global.System.Data.DataColumn("KK_Ssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKK_Ssum)
            Me.columnPaint_Sum = New Global.System.Data.DataColumn("Paint_Sum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaint_Sum)
            Me.columnPint_Kotin_Ssum = New Global.System.Data.DataColumn("Pint_Kotin_Ssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPint_Kotin_Ssum)
            Me.columnPint_Kotin_Sum = New Global.System.Data.DataColumn("Pint_Kotin_Sum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPint_Kotin_Sum)
            Me.columnPint_Zairyo_Sum = New Global.System.Data.DataColumn("Pint_Zairyo_Sum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPint_Zairyo_Sum)
            Me.columnSyasyu = New Global.System.Data.DataColumn("Syasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyasyu)
            Me.columnSyasyuID = New Global.System.Data.DataColumn("SyasyuID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyasyuID)
            Me.columnTeiinpei_KS = New Global.System.Data.DataColumn("Teiinpei_KS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeiinpei_KS)
            Me.columnToryou = New Global.System.Data.DataColumn("Toryou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToryou)
            Me.columnPampaNo = New Global.System.Data.DataColumn("PampaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPampaNo)
            Me.columnBampaBetuChyousyoku = New Global.System.Data.DataColumn("BampaBetuChyousyoku", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBampaBetuChyousyoku)
            Me.columnBanpaTantai = New Global.System.Data.DataColumn("BanpaTantai", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanpaTantai)
            Me.columnBetuChosyoku_Color = New Global.System.Data.DataColumn("BetuChosyoku_Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetuChosyoku_Color)
            ' The first Short column. The Short columns accept only values from -32768 to 32767.
            Me.columnBetuChosyoku_ColorIdx = New Global.System.Data.DataColumn("BetuChosyoku_ColorIdx", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetuChosyoku_ColorIdx)
            Me.columnBetuChyousyoku_Koutin = New Global.System.Data.DataColumn("BetuChyousyoku_Koutin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetuChyousyoku_Koutin)
            Me.columnBetuChyousyoku_SinsyaHappyo = New Global.System.Data.DataColumn("BetuChyousyoku_SinsyaHappyo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetuChyousyoku_SinsyaHappyo)
            Me.columnBetuChyousyoku_Sisu = New Global.System.Data.DataColumn("BetuChyousyoku_Sisu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetuChyousyoku_Sisu)
            Me.columnFrBampaColor = New Global.System.Data.DataColumn("FrBampaColor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrBampaColor)
            Me.columnFrBampaKeijyou = New Global.System.Data.DataColumn("FrBampaKeijyou", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrBampaKeijyou)
            Me.columnFrBampaKoutin = New Global.System.Data.DataColumn("FrBampaKoutin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrBampaKoutin)
            Me.columnFrBampaSibori = New Global.System.Data.DataColumn("FrBampaSibori", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrBampaSibori)
            Me.columnFrBampaSisu = New Global.System.Data.DataColumn("FrBampaSisu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrBampaSisu)
            Me.columnFrBampaSyuri = New Global.System.Data.DataColumn("FrBampaSyuri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrBampaSyuri)
            Me.columnRrBampaColor = New Global.System.Data.DataColumn("RrBampaColor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrBampaColor)
            Me.columnRrBampaKeijyou = New Global.System.Data.DataColumn("RrBampaKeijyou", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrBampaKeijyou)
            Me.columnRrBampaKoutin = New Global.System.Data.DataColumn("RrBampaKoutin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrBampaKoutin)
            Me.columnRrBampaSibori = New Global.System.Data.DataColumn("RrBampaSibori", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrBampaSibori)
            Me.columnRrBampaSisu = New Global.System.Data.DataColumn("RrBampaSisu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrBampaSisu)
            Me.columnRrBampaSyuri = New Global.System.Data.DataColumn("RrBampaSyuri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrBampaSyuri)
            Me.columnPDPNo = New Global.System.Data.DataColumn("PDPNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDPNo)
            Me.columnPID = New Global.System.Data.DataColumn("PID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPID)
            Me.columnBui = New Global.System.Data.DataColumn("Bui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBui)
            Me.columnBuiName = New Global.System.Data.DataColumn("BuiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuiName)
            Me.columnHani = New Global.System.Data.DataColumn("Hani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHani)
            Me.columnPanel = New Global.System.Data.DataColumn("Panel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPanel)
            Me.columnPSisu = New Global.System.Data.DataColumn("PSisu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSisu)
            Me.columnPKK = New Global.System.Data.DataColumn("PKK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKK)
            Me.columnZairyo = New Global.System.Data.DataColumn("Zairyo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyo)
            ' Pno is added last, at ordinal 80, matching the last element of the AddDPRow value
            ' array.
            Me.columnPno = New Global.System.Data.DataColumn("Pno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPno)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDPRow() As DPRow
            ' Returns a detached row that joins the table only through AddDPRow or Rows.Add.
            Return CType(Me.NewRow,DPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a DPRow; DPRow caches this table in its constructor.
            Return New DPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table produces.
            Return GetType(DPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base notification runs first. DPRowChangedEvent is the delegate VB keeps for the
            ' event, so the typed wrapper is built only when someone listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.DPRowChangedEvent) Is Nothing) Then
                RaiseEvent DPRowChanged(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern for the before-change notification. A handler that throws here reaches
            ' the base DataTable's change flow.
            MyBase.OnRowChanging(e)
            If (Not (Me.DPRowChangingEvent) Is Nothing) Then
                RaiseEvent DPRowChanging(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is deleted; the row is passed with its DataRowAction.
            MyBase.OnRowDeleted(e)
            If (Not (Me.DPRowDeletedEvent) Is Nothing) Then
                RaiseEvent DPRowDeleted(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before a row is deleted, after the base DataTable's own handler.
            MyBase.OnRowDeleting(e)
            If (Not (Me.DPRowDeletingEvent) Is Nothing) Then
                RaiseEvent DPRowDeleting(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDPRow(ByVal row As DPRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted, so no pending deletion remains for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type for a standalone DP table: two wildcards plus fixed
            ' attributes naming the dataset namespace and the table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsPrintP = New DsPrintP
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' First wildcard: any number of XML Schema elements (0 up to Decimal.MaxValue, which
            ' means unbounded), processed laxly.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' Second wildcard: diffgram content, at least one element; the maximum stays at its
            ' default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The "namespace" attribute is fixed to the dataset's namespace, taken from the
            ' throwaway instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' The "tableTypeName" attribute is fixed to the class name "DPDataTable".
            attribute2.FixedValue = "DPDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole dataset schema is used, since the table's schema lives inside it.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in GetTypedDataSetSchema, existing schemas for the namespace are compared byte by
            ' byte before this one is added.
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
                        ' Candidates of a different length are skipped without reading their
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Steps through both streams while the bytes agree; a difference at
                            ' byte 3 of 5 stops with s1.Position at 3.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Only when the loop reaches the end of s1 is the type returned
                            ' without adding the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed on every exit from the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' The schema is added only after no stored candidate ran the comparison to the end of
            ' s1.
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
        ''' Typed owner table, cached once in the constructor and used by every accessor to reach
        ''' its column.
        ''' </summary>
        Private tableDP As DPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are built by DPDataTable.NewRowFromBuilder, so Me.Table is a DPDataTable at
            ' this point.
            Me.tableDP = CType(Me.Table,DPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dno() As String
            Get
                Try 
                    ' Casts ordinal 0 to String. A DBNull value fails the cast, and the Catch
                    ' rethrows it as StrongTypingException with a message that column 'Dno' of
                    ' table 'DP' is DBNull. Test IsDnoNull first.
                    Return CType(Me(Me.tableDP.DnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Dno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' On a row already in the table, the write passes through OnRowChanging and
                ' OnRowChanged with action Change.
                Me(Me.tableDP.DnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sday() As Date
            Get
                Try 
                    ' Casts ordinal 1 to Date. There is no Date default for DBNull, so a null
                    ' value throws StrongTypingException naming 'Sday'. Check IsSdayNull first.
                    Return CType(Me(Me.tableDP.SdayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Sday' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Date cannot carry DBNull; SetSdayNull is the way to clear it.
                Me(Me.tableDP.SdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintSum() As Integer
            Get
                Try 
                    ' Casts ordinal 2 to Integer. DBNull throws StrongTypingException naming
                    ' 'PaintSum'; this is not the Paint_Sum column.
                    Return CType(Me(Me.tableDP.PaintSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 2 only; Paint_Sum at ordinal 43 is untouched.
                Me(Me.tableDP.PaintSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintZairyo() As Integer
            Get
                Try 
                    ' Casts ordinal 3 to Integer, and DBNull raises StrongTypingException naming
                    ' 'PaintZairyo'.
                    Return CType(Me(Me.tableDP.PaintZairyoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintZairyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' An Integer cannot express DBNull; use SetPaintZairyoNull for that.
                Me(Me.tableDP.PaintZairyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintBump() As Integer
            Get
                Try 
                    ' Casts ordinal 4 to Integer; a DBNull here throws StrongTypingException
                    ' naming 'PaintBump'.
                    Return CType(Me(Me.tableDP.PaintBumpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintBump' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The typed setter accepts only Integer values; clearing goes through
                ' SetPaintBumpNull.
                Me(Me.tableDP.PaintBumpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSort() As Boolean
            Get
                Try 
                    ' Casts ordinal 5 to Boolean. DBNull does not read as False; it throws
                    ' StrongTypingException naming 'PSort'.
                    Return CType(Me(Me.tableDP.PSortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PSort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Boolean value, never DBNull; use SetPSortNull to clear.
                Me(Me.tableDP.PSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDPNo() As String
            Get
                Try 
                    ' Casts ordinal 6 to String. DBNull throws StrongTypingException naming
                    ' 'KDPNo' rather than returning Nothing.
                    Return CType(Me(Me.tableDP.KDPNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KDPNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 6 through the row indexer.
                Me(Me.tableDP.KDPNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KJNo() As Integer
            Get
                Try 
                    ' Casts ordinal 7 to Integer; DBNull throws StrongTypingException naming
                    ' 'KJNo'.
                    Return CType(Me(Me.tableDP.KJNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KJNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' An Integer cannot carry DBNull; use SetKJNoNull.
                Me(Me.tableDP.KJNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNo() As Integer
            Get
                Try 
                    ' Casts ordinal 8 to Integer; a null value throws StrongTypingException naming
                    ' 'SNo'.
                    Return CType(Me(Me.tableDP.SNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'SNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 8 through the row indexer.
                Me(Me.tableDP.SNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaN() As String
            Get
                Try 
                    ' Casts ordinal 9 to String; DBNull throws StrongTypingException naming
                    ' 'KaisyaN'. Test IsKaisyaNNull first.
                    Return CType(Me(Me.tableDP.KaisyaNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KaisyaN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 9 through the row indexer.
                Me(Me.tableDP.KaisyaNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Namae() As String
            Get
                Try 
                    ' Casts ordinal 10 to String; DBNull throws StrongTypingException naming
                    ' 'Namae'.
                    Return CType(Me(Me.tableDP.NamaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Namae' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 10 through the row indexer.
                Me(Me.tableDP.NamaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroNo() As String
            Get
                Try 
                    ' Casts ordinal 11 to String. A string column holding DBNull still throws,
                    ' naming 'IroNo'.
                    Return CType(Me(Me.tableDP.IroNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'IroNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 11 through the row indexer.
                Me(Me.tableDP.IroNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroSyurui() As String
            Get
                Try 
                    ' Casts ordinal 12 to String; DBNull throws StrongTypingException naming
                    ' 'IroSyurui'.
                    Return CType(Me(Me.tableDP.IroSyuruiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'IroSyurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 12 through the row indexer.
                Me(Me.tableDP.IroSyuruiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Katasiki() As String
            Get
                Try 
                    ' Casts ordinal 13 to String; DBNull throws StrongTypingException naming
                    ' 'Katasiki'.
                    Return CType(Me(Me.tableDP.KatasikiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Katasiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 13 through the row indexer.
                Me(Me.tableDP.KatasikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KKubun() As Boolean
            Get
                Try 
                    ' Casts ordinal 14 to Boolean. DBNull throws StrongTypingException naming
                    ' 'KKubun' instead of yielding False.
                    Return CType(Me(Me.tableDP.KKubunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KKubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Boolean cannot represent DBNull; use SetKKubunNull.
                Me(Me.tableDP.KKubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KNo() As Integer
            Get
                Try 
                    ' Casts ordinal 15 to Integer; DBNull throws StrongTypingException naming
                    ' 'KNo'.
                    Return CType(Me(Me.tableDP.KNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetKNoNull, since an Integer cannot hold DBNull.
                Me(Me.tableDP.KNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koukinou() As String
            Get
                Try 
                    ' Casts ordinal 16 to String; DBNull throws StrongTypingException naming
                    ' 'Koukinou'.
                    Return CType(Me(Me.tableDP.KoukinouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Koukinou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 16 through the row indexer.
                Me(Me.tableDP.KoukinouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KS() As String
            Get
                Try 
                    ' Casts ordinal 17 to String; a DBNull value raises StrongTypingException
                    ' naming 'KS'.
                    Return CType(Me(Me.tableDP.KSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 17 through the row indexer.
                Me(Me.tableDP.KSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meka() As String
            Get
                Try 
                    ' Casts ordinal 18 to String; DBNull raises StrongTypingException naming
                    ' 'Meka'.
                    Return CType(Me(Me.tableDP.MekaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Meka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 18 through the row indexer.
                Me(Me.tableDP.MekaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NyuDay() As Date
            Get
                Try 
                    ' Casts ordinal 19 to Date; a DBNull value raises StrongTypingException naming
                    ' 'NyuDay'. Check IsNyuDayNull first.
                    Return CType(Me(Me.tableDP.NyuDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'NyuDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Date cannot carry DBNull; use SetNyuDayNull to clear.
                Me(Me.tableDP.NyuDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syamei() As String
            Get
                Try 
                    ' Casts ordinal 20 to String; DBNull raises StrongTypingException naming
                    ' 'Syamei'.
                    Return CType(Me(Me.tableDP.SyameiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Syamei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 20 through the row indexer.
                Me(Me.tableDP.SyameiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyataiNo() As String
            Get
                Try 
                    ' Casts ordinal 21 to String; DBNull raises StrongTypingException naming
                    ' 'SyataiNo'.
                    Return CType(Me(Me.tableDP.SyataiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'SyataiNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 21 through the row indexer.
                Me(Me.tableDP.SyataiNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syonendo() As String
            Get
                Try 
                    ' Casts ordinal 22 to String; DBNull raises StrongTypingException naming
                    ' 'Syonendo'.
                    Return CType(Me(Me.tableDP.SyonendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Syonendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 22 through the row indexer.
                Me(Me.tableDP.SyonendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Touroku() As String
            Get
                Try 
                    ' Casts ordinal 23 to String; DBNull raises StrongTypingException naming
                    ' 'Touroku'.
                    Return CType(Me(Me.tableDP.TourokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Touroku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 23 through the row indexer.
                Me(Me.tableDP.TourokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKKNo() As String
            Get
                Try 
                    ' Casts ordinal 24 to String; DBNull raises StrongTypingException naming
                    ' 'PKKNo'.
                    Return CType(Me(Me.tableDP.PKKNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PKKNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 24 through the row indexer.
                Me(Me.tableDP.PKKNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2S_KS() As Double
            Get
                Try 
                    ' Casts ordinal 25 to Double. The error message uses the column's real name
                    ' '2S_KS', without the underscore the property needs.
                    Return CType(Me(Me.tableDP._2S_KSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 '2S_KS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Double cannot express DBNull; use Set_2S_KSNull.
                Me(Me.tableDP._2S_KSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2T_FS() As Double
            Get
                Try 
                    ' Casts ordinal 26 to Double; DBNull raises StrongTypingException naming
                    ' '2T_FS'.
                    Return CType(Me(Me.tableDP._2T_FSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 '2T_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs Set_2T_FSNull.
                Me(Me.tableDP._2T_FSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2T_Maisu() As Integer
            Get
                Try 
                    ' Casts ordinal 27 to Integer; DBNull raises StrongTypingException naming
                    ' '2T_Maisu'.
                    Return CType(Me(Me.tableDP._2T_MaisuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 '2T_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs Set_2T_MaisuNull.
                Me(Me.tableDP._2T_MaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _2T_Syurui() As String
            Get
                Try 
                    ' Casts ordinal 28 to String; DBNull raises StrongTypingException naming
                    ' '2T_Syurui'.
                    Return CType(Me(Me.tableDP._2T_SyuruiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 '2T_Syurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 28 through the row indexer.
                Me(Me.tableDP._2T_SyuruiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Both_Bln() As Boolean
            Get
                Try 
                    ' Casts ordinal 29 to Boolean; DBNull raises StrongTypingException naming
                    ' 'Both_Bln' rather than reading as False.
                    Return CType(Me(Me.tableDP.Both_BlnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Both_Bln' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Boolean cannot carry DBNull; use SetBoth_BlnNull.
                Me(Me.tableDP.Both_BlnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Both_FS() As Double
            Get
                Try 
                    ' Casts ordinal 30 to Double; DBNull raises StrongTypingException naming
                    ' 'Both_FS'.
                    Return CType(Me(Me.tableDP.Both_FSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Both_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBoth_FSNull.
                Me(Me.tableDP.Both_FSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsring_FS() As Double
            Get
                Try 
                    ' Casts ordinal 31 to Double; DBNull raises StrongTypingException naming
                    ' 'Bsring_FS'.
                    Return CType(Me(Me.tableDP.Bsring_FSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bsring_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBsring_FSNull.
                Me(Me.tableDP.Bsring_FSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsring_Mai() As Integer
            Get
                Try 
                    ' Casts ordinal 32 to Integer; DBNull raises StrongTypingException naming
                    ' 'Bsring_Mai'.
                    Return CType(Me(Me.tableDP.Bsring_MaiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bsring_Mai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBsring_MaiNull.
                Me(Me.tableDP.Bsring_MaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BStrp_FS() As Double
            Get
                Try 
                    ' Casts ordinal 33 to Double; DBNull raises StrongTypingException naming
                    ' 'BStrp_FS'.
                    Return CType(Me(Me.tableDP.BStrp_FSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BStrp_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBStrp_FSNull.
                Me(Me.tableDP.BStrp_FSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BStrp_Maisu() As Integer
            Get
                Try 
                    ' Casts ordinal 34 to Integer; DBNull raises StrongTypingException naming
                    ' 'BStrp_Maisu'.
                    Return CType(Me(Me.tableDP.BStrp_MaisuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BStrp_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBStrp_MaisuNull.
                Me(Me.tableDP.BStrp_MaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bwax_FS() As Double
            Get
                Try 
                    ' Casts ordinal 35 to Double; DBNull raises StrongTypingException naming
                    ' 'Bwax_FS'.
                    Return CType(Me(Me.tableDP.Bwax_FSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bwax_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBwax_FSNull.
                Me(Me.tableDP.Bwax_FSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bwax_Maisu() As Integer
            Get
                Try 
                    ' Casts ordinal 36 to Integer; DBNull raises StrongTypingException naming
                    ' 'Bwax_Maisu'.
                    Return CType(Me(Me.tableDP.Bwax_MaisuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bwax_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBwax_MaisuNull.
                Me(Me.tableDP.Bwax_MaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSS_FS() As Double
            Get
                Try 
                    ' Casts ordinal 37 to Double; DBNull raises StrongTypingException naming
                    ' 'DSS_FS'.
                    Return CType(Me(Me.tableDP.DSS_FSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'DSS_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetDSS_FSNull.
                Me(Me.tableDP.DSS_FSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DSS_Maisu() As Integer
            Get
                Try 
                    ' Casts ordinal 38 to Integer; DBNull raises StrongTypingException naming
                    ' 'DSS_Maisu'.
                    Return CType(Me(Me.tableDP.DSS_MaisuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'DSS_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetDSS_MaisuNull.
                Me(Me.tableDP.DSS_MaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FS_Ssum() As Double
            Get
                Try 
                    ' Casts ordinal 39 to Double; DBNull raises StrongTypingException naming
                    ' 'FS_Ssum'.
                    Return CType(Me(Me.tableDP.FS_SsumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'FS_Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetFS_SsumNull.
                Me(Me.tableDP.FS_SsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kiso_KS() As Double
            Get
                Try 
                    ' Casts ordinal 40 to Double; DBNull raises StrongTypingException naming
                    ' 'Kiso_KS'.
                    Return CType(Me(Me.tableDP.Kiso_KSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Kiso_KS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetKiso_KSNull.
                Me(Me.tableDP.Kiso_KSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kiso_Maisu() As Integer
            Get
                Try 
                    ' Casts ordinal 41 to Integer; DBNull raises StrongTypingException naming
                    ' 'Kiso_Maisu'.
                    Return CType(Me(Me.tableDP.Kiso_MaisuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Kiso_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetKiso_MaisuNull.
                Me(Me.tableDP.Kiso_MaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KK_Ssum() As Integer
            Get
                Try 
                    ' Casts ordinal 42 to Integer; DBNull raises StrongTypingException naming
                    ' 'KK_Ssum'.
                    Return CType(Me(Me.tableDP.KK_SsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KK_Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetKK_SsumNull.
                Me(Me.tableDP.KK_SsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paint_Sum() As Integer
            Get
                Try 
                    ' Casts ordinal 43 to Integer; DBNull raises StrongTypingException naming
                    ' 'Paint_Sum'. This is not the PaintSum column at ordinal 2.
                    Return CType(Me(Me.tableDP.Paint_SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Paint_Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 43 only; PaintSum at ordinal 2 is untouched.
                Me(Me.tableDP.Paint_SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pint_Kotin_Ssum() As Integer
            Get
                Try 
                    ' Casts ordinal 44 to Integer; DBNull raises StrongTypingException naming
                    ' 'Pint_Kotin_Ssum'.
                    Return CType(Me(Me.tableDP.Pint_Kotin_SsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Pint_Kotin_Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetPint_Kotin_SsumNull.
                Me(Me.tableDP.Pint_Kotin_SsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pint_Kotin_Sum() As Integer
            Get
                Try 
                    ' Casts ordinal 45 to Integer; DBNull raises StrongTypingException naming
                    ' 'Pint_Kotin_Sum'.
                    Return CType(Me(Me.tableDP.Pint_Kotin_SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Pint_Kotin_Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetPint_Kotin_SumNull.
                Me(Me.tableDP.Pint_Kotin_SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pint_Zairyo_Sum() As Integer
            Get
                Try 
                    ' Casts ordinal 46 to Integer; DBNull raises StrongTypingException naming
                    ' 'Pint_Zairyo_Sum'.
                    Return CType(Me(Me.tableDP.Pint_Zairyo_SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Pint_Zairyo_Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetPint_Zairyo_SumNull.
                Me(Me.tableDP.Pint_Zairyo_SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syasyu() As String
            Get
                Try 
                    ' Casts ordinal 47 to String; DBNull raises StrongTypingException naming
                    ' 'Syasyu'.
                    Return CType(Me(Me.tableDP.SyasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Syasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 47 through the row indexer.
                Me(Me.tableDP.SyasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyasyuID() As String
            Get
                Try 
                    ' Casts ordinal 48 to String. The column is String-typed despite its name, and
                    ' DBNull raises StrongTypingException naming 'SyasyuID'.
                    Return CType(Me(Me.tableDP.SyasyuIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'SyasyuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 48 through the row indexer.
                Me(Me.tableDP.SyasyuIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Teiinpei_KS() As Double
            Get
                Try 
                    ' Casts ordinal 49 to Double; DBNull raises StrongTypingException naming
                    ' 'Teiinpei_KS'.
                    Return CType(Me(Me.tableDP.Teiinpei_KSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Teiinpei_KS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetTeiinpei_KSNull.
                Me(Me.tableDP.Teiinpei_KSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Toryou() As String
            Get
                Try 
                    ' Casts ordinal 50 to String; DBNull raises StrongTypingException naming
                    ' 'Toryou'.
                    Return CType(Me(Me.tableDP.ToryouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Toryou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 50 through the row indexer.
                Me(Me.tableDP.ToryouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PampaNo() As String
            Get
                Try 
                    ' Casts ordinal 51 to String; DBNull raises StrongTypingException naming
                    ' 'PampaNo'.
                    Return CType(Me(Me.tableDP.PampaNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PampaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 51 through the row indexer.
                Me(Me.tableDP.PampaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BampaBetuChyousyoku() As Boolean
            Get
                Try 
                    ' Casts ordinal 52 to Boolean; DBNull raises StrongTypingException naming
                    ' 'BampaBetuChyousyoku'.
                    Return CType(Me(Me.tableDP.BampaBetuChyousyokuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BampaBetuChyousyoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBampaBetuChyousyokuNull.
                Me(Me.tableDP.BampaBetuChyousyokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BanpaTantai() As Boolean
            Get
                Try 
                    ' Casts ordinal 53 to Boolean; DBNull raises StrongTypingException naming
                    ' 'BanpaTantai'.
                    Return CType(Me(Me.tableDP.BanpaTantaiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BanpaTantai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBanpaTantaiNull.
                Me(Me.tableDP.BanpaTantaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChosyoku_Color() As String
            Get
                Try 
                    ' Casts ordinal 54 to String; DBNull raises StrongTypingException naming
                    ' 'BetuChosyoku_Color'.
                    Return CType(Me(Me.tableDP.BetuChosyoku_ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BetuChosyoku_Color' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 54 only; the Short column at ordinal 55 is set separately.
                Me(Me.tableDP.BetuChosyoku_ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChosyoku_ColorIdx() As Short
            Get
                Try 
                    ' Casts ordinal 55 to Short; DBNull raises StrongTypingException naming
                    ' 'BetuChosyoku_ColorIdx'.
                    Return CType(Me(Me.tableDP.BetuChosyoku_ColorIdxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BetuChosyoku_ColorIdx' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Takes a Short (-32768 to 32767); use SetBetuChosyoku_ColorIdxNull to clear.
                Me(Me.tableDP.BetuChosyoku_ColorIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChyousyoku_Koutin() As Integer
            Get
                Try 
                    ' Casts ordinal 56 to Integer; DBNull raises StrongTypingException naming
                    ' 'BetuChyousyoku_Koutin'.
                    Return CType(Me(Me.tableDP.BetuChyousyoku_KoutinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BetuChyousyoku_Koutin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBetuChyousyoku_KoutinNull.
                Me(Me.tableDP.BetuChyousyoku_KoutinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChyousyoku_SinsyaHappyo() As Boolean
            Get
                Try 
                    ' Casts ordinal 57 to Boolean; DBNull raises StrongTypingException naming
                    ' 'BetuChyousyoku_SinsyaHappyo'.
                    Return CType(Me(Me.tableDP.BetuChyousyoku_SinsyaHappyoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BetuChyousyoku_SinsyaHappyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBetuChyousyoku_SinsyaHappyoNull.
                Me(Me.tableDP.BetuChyousyoku_SinsyaHappyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChyousyoku_Sisu() As Double
            Get
                Try 
                    ' Casts ordinal 58 to Double; DBNull raises StrongTypingException naming
                    ' 'BetuChyousyoku_Sisu'.
                    Return CType(Me(Me.tableDP.BetuChyousyoku_SisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BetuChyousyoku_Sisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetBetuChyousyoku_SisuNull.
                Me(Me.tableDP.BetuChyousyoku_SisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaColor() As Short
            Get
                Try 
                    ' Casts ordinal 59 to Short; DBNull raises StrongTypingException naming
                    ' 'FrBampaColor'.
                    Return CType(Me(Me.tableDP.FrBampaColorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'FrBampaColor' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Takes a Short; clearing needs SetFrBampaColorNull.
                Me(Me.tableDP.FrBampaColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaKeijyou() As Short
            Get
                Try 
                    ' Casts ordinal 60 to Short; DBNull raises StrongTypingException naming
                    ' 'FrBampaKeijyou'.
                    Return CType(Me(Me.tableDP.FrBampaKeijyouColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'FrBampaKeijyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Takes a Short; clearing needs SetFrBampaKeijyouNull.
                Me(Me.tableDP.FrBampaKeijyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaKoutin() As Integer
            Get
                Try 
                    ' Casts ordinal 61 to Integer; DBNull raises StrongTypingException naming
                    ' 'FrBampaKoutin'.
                    Return CType(Me(Me.tableDP.FrBampaKoutinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'FrBampaKoutin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetFrBampaKoutinNull.
                Me(Me.tableDP.FrBampaKoutinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaSibori() As Short
            Get
                Try 
                    ' Casts ordinal 62 to Short; DBNull raises StrongTypingException naming
                    ' 'FrBampaSibori'.
                    Return CType(Me(Me.tableDP.FrBampaSiboriColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'FrBampaSibori' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Takes a Short; clearing needs SetFrBampaSiboriNull.
                Me(Me.tableDP.FrBampaSiboriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaSisu() As Double
            Get
                Try 
                    ' Casts ordinal 63 to Double; DBNull raises StrongTypingException naming
                    ' 'FrBampaSisu'.
                    Return CType(Me(Me.tableDP.FrBampaSisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'FrBampaSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetFrBampaSisuNull.
                Me(Me.tableDP.FrBampaSisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaSyuri() As String
            Get
                Try 
                    ' Casts ordinal 64 to String; DBNull raises StrongTypingException naming
                    ' 'FrBampaSyuri'.
                    Return CType(Me(Me.tableDP.FrBampaSyuriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'FrBampaSyuri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 64 through the row indexer.
                Me(Me.tableDP.FrBampaSyuriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaColor() As Short
            Get
                Try 
                    ' Casts ordinal 65 to Short, the Rr counterpart of FrBampaColor; DBNull raises
                    ' StrongTypingException naming 'RrBampaColor'.
                    Return CType(Me(Me.tableDP.RrBampaColorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'RrBampaColor' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Takes a Short; clearing needs SetRrBampaColorNull.
                Me(Me.tableDP.RrBampaColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaKeijyou() As Short
            Get
                Try 
                    ' Casts ordinal 66 to Short; DBNull raises StrongTypingException naming
                    ' 'RrBampaKeijyou'.
                    Return CType(Me(Me.tableDP.RrBampaKeijyouColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'RrBampaKeijyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Takes a Short; clearing needs SetRrBampaKeijyouNull.
                Me(Me.tableDP.RrBampaKeijyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaKoutin() As Integer
            Get
                Try 
                    ' Casts ordinal 67 to Integer; DBNull raises StrongTypingException naming
                    ' 'RrBampaKoutin'.
                    Return CType(Me(Me.tableDP.RrBampaKoutinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'RrBampaKoutin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetRrBampaKoutinNull.
                Me(Me.tableDP.RrBampaKoutinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaSibori() As Short
            Get
                Try 
                    ' Casts ordinal 68 to Short; DBNull raises StrongTypingException naming
                    ' 'RrBampaSibori'.
                    Return CType(Me(Me.tableDP.RrBampaSiboriColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'RrBampaSibori' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Takes a Short; clearing needs SetRrBampaSiboriNull.
                Me(Me.tableDP.RrBampaSiboriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaSisu() As Double
            Get
                Try 
                    ' Casts ordinal 69 to Double; DBNull raises StrongTypingException naming
                    ' 'RrBampaSisu'.
                    Return CType(Me(Me.tableDP.RrBampaSisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'RrBampaSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetRrBampaSisuNull.
                Me(Me.tableDP.RrBampaSisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaSyuri() As String
            Get
                Try 
                    ' Casts ordinal 70 to String; DBNull raises StrongTypingException naming
                    ' 'RrBampaSyuri'.
                    Return CType(Me(Me.tableDP.RrBampaSyuriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'RrBampaSyuri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 70 through the row indexer.
                Me(Me.tableDP.RrBampaSyuriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PDPNo() As String
            Get
                Try 
                    ' Casts ordinal 71 to String; DBNull raises StrongTypingException naming
                    ' 'PDPNo'.
                    Return CType(Me(Me.tableDP.PDPNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PDPNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 71 through the row indexer.
                Me(Me.tableDP.PDPNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PID() As Integer
            Get
                Try 
                    ' Casts ordinal 72 to Integer; DBNull raises StrongTypingException naming
                    ' 'PID'.
                    Return CType(Me(Me.tableDP.PIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetPIDNull.
                Me(Me.tableDP.PIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bui() As String
            Get
                Try 
                    ' Casts ordinal 73 to String; DBNull raises StrongTypingException naming
                    ' 'Bui'.
                    Return CType(Me(Me.tableDP.BuiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 73 through the row indexer.
                Me(Me.tableDP.BuiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BuiName() As String
            Get
                Try 
                    ' Casts ordinal 74 to String; DBNull raises StrongTypingException naming
                    ' 'BuiName'.
                    Return CType(Me(Me.tableDP.BuiNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BuiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 74 through the row indexer.
                Me(Me.tableDP.BuiNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hani() As String
            Get
                Try 
                    ' Casts ordinal 75 to String; DBNull raises StrongTypingException naming
                    ' 'Hani'.
                    Return CType(Me(Me.tableDP.HaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Hani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 75 through the row indexer.
                Me(Me.tableDP.HaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Panel() As String
            Get
                Try 
                    ' Casts ordinal 76 to String; DBNull raises StrongTypingException naming
                    ' 'Panel'.
                    Return CType(Me(Me.tableDP.PanelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Panel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes ordinal 76 through the row indexer.
                Me(Me.tableDP.PanelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSisu() As Double
            Get
                Try 
                    ' Casts ordinal 77 to Double; DBNull raises StrongTypingException naming
                    ' 'PSisu'.
                    Return CType(Me(Me.tableDP.PSisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetPSisuNull.
                Me(Me.tableDP.PSisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKK() As Integer
            Get
                Try 
                    ' Casts ordinal 78 to Integer; DBNull raises StrongTypingException naming
                    ' 'PKK'.
                    Return CType(Me(Me.tableDP.PKKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PKK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetPKKNull.
                Me(Me.tableDP.PKKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zairyo() As Integer
            Get
                Try 
                    ' Casts ordinal 79 to Integer; DBNull raises StrongTypingException naming
                    ' 'Zairyo'.
                    Return CType(Me(Me.tableDP.ZairyoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Zairyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetZairyoNull.
                Me(Me.tableDP.ZairyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pno() As Integer
            Get
                Try 
                    ' Casts ordinal 80, the last column, to Integer; DBNull raises
                    ' StrongTypingException naming 'Pno'.
                    Return CType(Me(Me.tableDP.PnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Pno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing needs SetPnoNull.
                Me(Me.tableDP.PnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDnoNull() As Boolean
            ' True when Dno holds DBNull. Checking it avoids the getter's StrongTypingException.
            Return Me.IsNull(Me.tableDP.DnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDnoNull()
            ' Stores Convert.DBNull in Dno; afterwards IsDnoNull returns True and the getter
            ' throws until a value is assigned.
            Me(Me.tableDP.DnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSdayNull() As Boolean
            ' True when Sday holds DBNull, which the Date getter cannot return.
            Return Me.IsNull(Me.tableDP.SdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSdayNull()
            ' The Date setter cannot store DBNull, so clearing Sday goes through this call.
            Me(Me.tableDP.SdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintSumNull() As Boolean
            ' Tests ordinal 2 (PaintSum), not Paint_Sum.
            Return Me.IsNull(Me.tableDP.PaintSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintSumNull()
            ' Clears PaintSum; the Integer getter then throws until a new value is set.
            Me(Me.tableDP.PaintSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintZairyoNull() As Boolean
            ' True when PaintZairyo holds DBNull.
            Return Me.IsNull(Me.tableDP.PaintZairyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintZairyoNull()
            ' Clears PaintZairyo to DBNull.
            Me(Me.tableDP.PaintZairyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintBumpNull() As Boolean
            ' True when PaintBump holds DBNull.
            Return Me.IsNull(Me.tableDP.PaintBumpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintBumpNull()
            ' Clears PaintBump to DBNull.
            Me(Me.tableDP.PaintBumpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSortNull() As Boolean
            ' Distinguishes DBNull in PSort from False, which the Boolean getter cannot do.
            Return Me.IsNull(Me.tableDP.PSortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSortNull()
            ' Clears PSort to DBNull, a third state besides True and False.
            Me(Me.tableDP.PSortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDPNoNull() As Boolean
            ' True when KDPNo holds DBNull.
            Return Me.IsNull(Me.tableDP.KDPNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDPNoNull()
            ' Clears KDPNo to DBNull.
            Me(Me.tableDP.KDPNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKJNoNull() As Boolean
            ' True when KJNo holds DBNull.
            Return Me.IsNull(Me.tableDP.KJNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKJNoNull()
            ' Clears KJNo to DBNull.
            Me(Me.tableDP.KJNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNoNull() As Boolean
            ' True when SNo holds DBNull.
            Return Me.IsNull(Me.tableDP.SNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNoNull()
            ' Clears SNo to DBNull.
            Me(Me.tableDP.SNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaNNull() As Boolean
            ' True when KaisyaN holds DBNull.
            Return Me.IsNull(Me.tableDP.KaisyaNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaNNull()
            ' Clears KaisyaN to DBNull.
            Me(Me.tableDP.KaisyaNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNamaeNull() As Boolean
            ' True when Namae holds DBNull.
            Return Me.IsNull(Me.tableDP.NamaeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNamaeNull()
            ' Clears Namae to DBNull.
            Me(Me.tableDP.NamaeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroNoNull() As Boolean
            ' True when IroNo holds DBNull.
            Return Me.IsNull(Me.tableDP.IroNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroNoNull()
            ' Clears IroNo to DBNull.
            Me(Me.tableDP.IroNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroSyuruiNull() As Boolean
            ' True when IroSyurui holds DBNull.
            Return Me.IsNull(Me.tableDP.IroSyuruiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroSyuruiNull()
            ' Clears IroSyurui to DBNull.
            Me(Me.tableDP.IroSyuruiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKatasikiNull() As Boolean
            ' True when Katasiki holds DBNull.
            Return Me.IsNull(Me.tableDP.KatasikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKatasikiNull()
            ' Clears Katasiki to DBNull.
            Me(Me.tableDP.KatasikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKKubunNull() As Boolean
            ' Distinguishes DBNull in KKubun from False.
            Return Me.IsNull(Me.tableDP.KKubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKKubunNull()
            ' Clears KKubun to DBNull.
            Me(Me.tableDP.KKubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKNoNull() As Boolean
            ' True when KNo holds DBNull.
            Return Me.IsNull(Me.tableDP.KNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKNoNull()
            ' Clears KNo to DBNull.
            Me(Me.tableDP.KNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoukinouNull() As Boolean
            ' True when Koukinou holds DBNull.
            Return Me.IsNull(Me.tableDP.KoukinouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoukinouNull()
            ' Clears Koukinou to DBNull.
            Me(Me.tableDP.KoukinouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKSNull() As Boolean
            ' True when KS holds DBNull.
            Return Me.IsNull(Me.tableDP.KSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKSNull()
            ' Clears KS to DBNull.
            Me(Me.tableDP.KSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMekaNull() As Boolean
            ' True when Meka holds DBNull.
            Return Me.IsNull(Me.tableDP.MekaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMekaNull()
            ' Clears Meka to DBNull.
            Me(Me.tableDP.MekaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNyuDayNull() As Boolean
            ' True when NyuDay holds DBNull, which the Date getter cannot return.
            Return Me.IsNull(Me.tableDP.NyuDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNyuDayNull()
            ' Clears NyuDay; the Date setter cannot do this itself.
            Me(Me.tableDP.NyuDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyameiNull() As Boolean
            ' True when Syamei holds DBNull.
            Return Me.IsNull(Me.tableDP.SyameiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyameiNull()
            ' Clears Syamei to DBNull.
            Me(Me.tableDP.SyameiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyataiNoNull() As Boolean
            ' True when SyataiNo holds DBNull.
            Return Me.IsNull(Me.tableDP.SyataiNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyataiNoNull()
            ' Clears SyataiNo to DBNull.
            Me(Me.tableDP.SyataiNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyonendoNull() As Boolean
            ' True when Syonendo holds DBNull.
            Return Me.IsNull(Me.tableDP.SyonendoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyonendoNull()
            ' Clears Syonendo to DBNull.
            Me(Me.tableDP.SyonendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourokuNull() As Boolean
            ' True when Touroku holds DBNull.
            Return Me.IsNull(Me.tableDP.TourokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourokuNull()
            ' Clears Touroku to DBNull.
            Me(Me.tableDP.TourokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPKKNoNull() As Boolean
            ' True when PKKNo holds DBNull.
            Return Me.IsNull(Me.tableDP.PKKNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPKKNoNull()
            ' Clears PKKNo to DBNull.
            Me(Me.tableDP.PKKNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2S_KSNull() As Boolean
            ' Tests the column named "2S_KS" through its underscored property.
            Return Me.IsNull(Me.tableDP._2S_KSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2S_KSNull()
            ' Clears "2S_KS" to DBNull.
            Me(Me.tableDP._2S_KSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2T_FSNull() As Boolean
            ' True when "2T_FS" holds DBNull.
            Return Me.IsNull(Me.tableDP._2T_FSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2T_FSNull()
            ' Clears "2T_FS" to DBNull.
            Me(Me.tableDP._2T_FSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2T_MaisuNull() As Boolean
            ' True when "2T_Maisu" holds DBNull.
            Return Me.IsNull(Me.tableDP._2T_MaisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2T_MaisuNull()
            ' Clears "2T_Maisu" to DBNull.
            Me(Me.tableDP._2T_MaisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_2T_SyuruiNull() As Boolean
            ' True when "2T_Syurui" holds DBNull.
            Return Me.IsNull(Me.tableDP._2T_SyuruiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_2T_SyuruiNull()
            ' Clears "2T_Syurui" to DBNull.
            Me(Me.tableDP._2T_SyuruiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoth_BlnNull() As Boolean
            ' Distinguishes DBNull in Both_Bln from False.
            Return Me.IsNull(Me.tableDP.Both_BlnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoth_BlnNull()
            ' Clears Both_Bln to DBNull.
            Me(Me.tableDP.Both_BlnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBoth_FSNull() As Boolean
            ' True when Both_FS holds DBNull.
            Return Me.IsNull(Me.tableDP.Both_FSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBoth_FSNull()
            ' Clears Both_FS to DBNull.
            Me(Me.tableDP.Both_FSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsring_FSNull() As Boolean
            ' True when Bsring_FS holds DBNull.
            Return Me.IsNull(Me.tableDP.Bsring_FSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsring_FSNull()
            ' Clears Bsring_FS to DBNull.
            Me(Me.tableDP.Bsring_FSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsring_MaiNull() As Boolean
            ' True when Bsring_Mai holds DBNull.
            Return Me.IsNull(Me.tableDP.Bsring_MaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsring_MaiNull()
            ' Clears Bsring_Mai to DBNull.
            Me(Me.tableDP.Bsring_MaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBStrp_FSNull() As Boolean
            ' True when BStrp_FS holds DBNull.
            Return Me.IsNull(Me.tableDP.BStrp_FSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBStrp_FSNull()
            ' Clears BStrp_FS to DBNull.
            Me(Me.tableDP.BStrp_FSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBStrp_MaisuNull() As Boolean
            ' True when BStrp_Maisu holds DBNull.
            Return Me.IsNull(Me.tableDP.BStrp_MaisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBStrp_MaisuNull()
            ' Clears BStrp_Maisu to DBNull.
            Me(Me.tableDP.BStrp_MaisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBwax_FSNull() As Boolean
            ' True when Bwax_FS holds DBNull.
            Return Me.IsNull(Me.tableDP.Bwax_FSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBwax_FSNull()
            ' Clears Bwax_FS to DBNull.
            Me(Me.tableDP.Bwax_FSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBwax_MaisuNull() As Boolean
            ' True when Bwax_Maisu holds DBNull.
            Return Me.IsNull(Me.tableDP.Bwax_MaisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBwax_MaisuNull()
            ' Clears Bwax_Maisu to DBNull.
            Me(Me.tableDP.Bwax_MaisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSS_FSNull() As Boolean
            ' True when DSS_FS holds DBNull.
            Return Me.IsNull(Me.tableDP.DSS_FSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSS_FSNull()
            ' Clears DSS_FS to DBNull.
            Me(Me.tableDP.DSS_FSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSS_MaisuNull() As Boolean
            ' True when DSS_Maisu holds DBNull.
            Return Me.IsNull(Me.tableDP.DSS_MaisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSS_MaisuNull()
            ' Clears DSS_Maisu to DBNull.
            Me(Me.tableDP.DSS_MaisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFS_SsumNull() As Boolean
            ' True when FS_Ssum holds DBNull.
            Return Me.IsNull(Me.tableDP.FS_SsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFS_SsumNull()
            ' Clears FS_Ssum to DBNull.
            Me(Me.tableDP.FS_SsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKiso_KSNull() As Boolean
            ' True when Kiso_KS holds DBNull.
            Return Me.IsNull(Me.tableDP.Kiso_KSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKiso_KSNull()
            ' Clears Kiso_KS to DBNull.
            Me(Me.tableDP.Kiso_KSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKiso_MaisuNull() As Boolean
            ' True when Kiso_Maisu holds DBNull.
            Return Me.IsNull(Me.tableDP.Kiso_MaisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKiso_MaisuNull()
            ' Clears Kiso_Maisu to DBNull.
            Me(Me.tableDP.Kiso_MaisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKK_SsumNull() As Boolean
            ' True when KK_Ssum holds DBNull.
            Return Me.IsNull(Me.tableDP.KK_SsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKK_SsumNull()
            ' Clears KK_Ssum to DBNull.
            Me(Me.tableDP.KK_SsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaint_SumNull() As Boolean
            ' Tests ordinal 43 (Paint_Sum), not PaintSum.
            Return Me.IsNull(Me.tableDP.Paint_SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaint_SumNull()
            ' Clears Paint_Sum only; PaintSum keeps its value.
            Me(Me.tableDP.Paint_SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPint_Kotin_SsumNull() As Boolean
            ' True when Pint_Kotin_Ssum holds DBNull.
            Return Me.IsNull(Me.tableDP.Pint_Kotin_SsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPint_Kotin_SsumNull()
            ' Clears Pint_Kotin_Ssum to DBNull.
            Me(Me.tableDP.Pint_Kotin_SsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPint_Kotin_SumNull() As Boolean
            ' True when Pint_Kotin_Sum holds DBNull.
            Return Me.IsNull(Me.tableDP.Pint_Kotin_SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPint_Kotin_SumNull()
            ' Clears Pint_Kotin_Sum to DBNull.
            Me(Me.tableDP.Pint_Kotin_SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPint_Zairyo_SumNull() As Boolean
            ' True when Pint_Zairyo_Sum holds DBNull.
            Return Me.IsNull(Me.tableDP.Pint_Zairyo_SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPint_Zairyo_SumNull()
            ' Clears Pint_Zairyo_Sum to DBNull.
            Me(Me.tableDP.Pint_Zairyo_SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyasyuNull() As Boolean
            ' True when Syasyu holds DBNull.
            Return Me.IsNull(Me.tableDP.SyasyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyasyuNull()
            ' Clears Syasyu to DBNull.
            Me(Me.tableDP.SyasyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyasyuIDNull() As Boolean
            ' True when SyasyuID holds DBNull.
            Return Me.IsNull(Me.tableDP.SyasyuIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyasyuIDNull()
            ' Clears SyasyuID to DBNull.
            Me(Me.tableDP.SyasyuIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTeiinpei_KSNull() As Boolean
            ' True when Teiinpei_KS holds DBNull.
            Return Me.IsNull(Me.tableDP.Teiinpei_KSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTeiinpei_KSNull()
            ' Clears Teiinpei_KS to DBNull.
            Me(Me.tableDP.Teiinpei_KSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToryouNull() As Boolean
            ' True when Toryou holds DBNull.
            Return Me.IsNull(Me.tableDP.ToryouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToryouNull()
            ' Clears Toryou to DBNull.
            Me(Me.tableDP.ToryouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPampaNoNull() As Boolean
            ' True when PampaNo holds DBNull.
            Return Me.IsNull(Me.tableDP.PampaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPampaNoNull()
            ' Clears PampaNo to DBNull.
            Me(Me.tableDP.PampaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBampaBetuChyousyokuNull() As Boolean
            ' Distinguishes DBNull in BampaBetuChyousyoku from False.
            Return Me.IsNull(Me.tableDP.BampaBetuChyousyokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBampaBetuChyousyokuNull()
            ' Clears BampaBetuChyousyoku to DBNull.
            Me(Me.tableDP.BampaBetuChyousyokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanpaTantaiNull() As Boolean
            ' Distinguishes DBNull in BanpaTantai from False.
            Return Me.IsNull(Me.tableDP.BanpaTantaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanpaTantaiNull()
            ' Clears BanpaTantai to DBNull.
            Me(Me.tableDP.BanpaTantaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChosyoku_ColorNull() As Boolean
            ' True when BetuChosyoku_Color holds DBNull, independent of the Short index column.
            Return Me.IsNull(Me.tableDP.BetuChosyoku_ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChosyoku_ColorNull()
            ' Clears BetuChosyoku_Color only; BetuChosyoku_ColorIdx keeps its value.
            Me(Me.tableDP.BetuChosyoku_ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChosyoku_ColorIdxNull() As Boolean
            ' True when BetuChosyoku_ColorIdx holds DBNull.
            Return Me.IsNull(Me.tableDP.BetuChosyoku_ColorIdxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChosyoku_ColorIdxNull()
            ' Clears BetuChosyoku_ColorIdx to DBNull.
            Me(Me.tableDP.BetuChosyoku_ColorIdxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChyousyoku_KoutinNull() As Boolean
            ' True when BetuChyousyoku_Koutin holds DBNull.
            Return Me.IsNull(Me.tableDP.BetuChyousyoku_KoutinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChyousyoku_KoutinNull()
            ' Clears BetuChyousyoku_Koutin to DBNull.
            Me(Me.tableDP.BetuChyousyoku_KoutinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChyousyoku_SinsyaHappyoNull() As Boolean
            ' Distinguishes DBNull in BetuChyousyoku_SinsyaHappyo from False.
            Return Me.IsNull(Me.tableDP.BetuChyousyoku_SinsyaHappyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChyousyoku_SinsyaHappyoNull()
            ' Clears BetuChyousyoku_SinsyaHappyo to DBNull.
            Me(Me.tableDP.BetuChyousyoku_SinsyaHappyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChyousyoku_SisuNull() As Boolean
            ' True when BetuChyousyoku_Sisu holds DBNull.
            Return Me.IsNull(Me.tableDP.BetuChyousyoku_SisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChyousyoku_SisuNull()
            ' Clears BetuChyousyoku_Sisu to DBNull.
            Me(Me.tableDP.BetuChyousyoku_SisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaColorNull() As Boolean
            ' True when FrBampaColor holds DBNull.
            Return Me.IsNull(Me.tableDP.FrBampaColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaColorNull()
            ' Clears FrBampaColor; RrBampaColor is separate.
            Me(Me.tableDP.FrBampaColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaKeijyouNull() As Boolean
            ' True when FrBampaKeijyou holds DBNull.
            Return Me.IsNull(Me.tableDP.FrBampaKeijyouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaKeijyouNull()
            ' Clears FrBampaKeijyou to DBNull.
            Me(Me.tableDP.FrBampaKeijyouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaKoutinNull() As Boolean
            ' True when FrBampaKoutin holds DBNull.
            Return Me.IsNull(Me.tableDP.FrBampaKoutinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaKoutinNull()
            ' Clears FrBampaKoutin to DBNull.
            Me(Me.tableDP.FrBampaKoutinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaSiboriNull() As Boolean
            ' True when FrBampaSibori holds DBNull.
            Return Me.IsNull(Me.tableDP.FrBampaSiboriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaSiboriNull()
            ' Clears FrBampaSibori to DBNull.
            Me(Me.tableDP.FrBampaSiboriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaSisuNull() As Boolean
            ' True when FrBampaSisu holds DBNull.
            Return Me.IsNull(Me.tableDP.FrBampaSisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaSisuNull()
            ' Clears FrBampaSisu to DBNull.
            Me(Me.tableDP.FrBampaSisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaSyuriNull() As Boolean
            ' True when FrBampaSyuri holds DBNull.
            Return Me.IsNull(Me.tableDP.FrBampaSyuriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaSyuriNull()
            ' Clears FrBampaSyuri to DBNull.
            Me(Me.tableDP.FrBampaSyuriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaColorNull() As Boolean
            ' True when RrBampaColor holds DBNull.
            Return Me.IsNull(Me.tableDP.RrBampaColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaColorNull()
            ' Clears RrBampaColor; FrBampaColor is separate.
            Me(Me.tableDP.RrBampaColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaKeijyouNull() As Boolean
            ' True when RrBampaKeijyou holds DBNull.
            Return Me.IsNull(Me.tableDP.RrBampaKeijyouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaKeijyouNull()
            ' Clears RrBampaKeijyou to DBNull.
            Me(Me.tableDP.RrBampaKeijyouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaKoutinNull() As Boolean
            ' True when RrBampaKoutin holds DBNull.
            Return Me.IsNull(Me.tableDP.RrBampaKoutinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaKoutinNull()
            ' Clears RrBampaKoutin to DBNull.
            Me(Me.tableDP.RrBampaKoutinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaSiboriNull() As Boolean
            ' True when RrBampaSibori holds DBNull.
            Return Me.IsNull(Me.tableDP.RrBampaSiboriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaSiboriNull()
            ' Clears RrBampaSibori to DBNull.
            Me(Me.tableDP.RrBampaSiboriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaSisuNull() As Boolean
            ' True when RrBampaSisu holds DBNull.
            Return Me.IsNull(Me.tableDP.RrBampaSisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaSisuNull()
            ' Clears RrBampaSisu to DBNull.
            Me(Me.tableDP.RrBampaSisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaSyuriNull() As Boolean
            ' True when RrBampaSyuri holds DBNull.
            Return Me.IsNull(Me.tableDP.RrBampaSyuriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaSyuriNull()
            ' Clears RrBampaSyuri to DBNull.
            Me(Me.tableDP.RrBampaSyuriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPDPNoNull() As Boolean
            ' True when PDPNo holds DBNull.
            Return Me.IsNull(Me.tableDP.PDPNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPDPNoNull()
            ' Clears PDPNo to DBNull.
            Me(Me.tableDP.PDPNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIDNull() As Boolean
            ' True when PID holds DBNull.
            Return Me.IsNull(Me.tableDP.PIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIDNull()
            ' Clears PID to DBNull.
            Me(Me.tableDP.PIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuiNull() As Boolean
            ' True when Bui holds DBNull.
            Return Me.IsNull(Me.tableDP.BuiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuiNull()
            ' Clears Bui to DBNull.
            Me(Me.tableDP.BuiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuiNameNull() As Boolean
            ' True when BuiName holds DBNull.
            Return Me.IsNull(Me.tableDP.BuiNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuiNameNull()
            ' Clears BuiName to DBNull.
            Me(Me.tableDP.BuiNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaniNull() As Boolean
            ' True when Hani holds DBNull.
            Return Me.IsNull(Me.tableDP.HaniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaniNull()
            ' Clears Hani to DBNull.
            Me(Me.tableDP.HaniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPanelNull() As Boolean
            ' True when Panel holds DBNull.
            Return Me.IsNull(Me.tableDP.PanelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPanelNull()
            ' Clears Panel to DBNull.
            Me(Me.tableDP.PanelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSisuNull() As Boolean
            ' True when PSisu holds DBNull.
            Return Me.IsNull(Me.tableDP.PSisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSisuNull()
            ' Clears PSisu to DBNull.
            Me(Me.tableDP.PSisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPKKNull() As Boolean
            ' True when PKK holds DBNull.
            Return Me.IsNull(Me.tableDP.PKKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPKKNull()
            ' Clears PKK to DBNull.
            Me(Me.tableDP.PKKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZairyoNull() As Boolean
            ' True when Zairyo holds DBNull.
            Return Me.IsNull(Me.tableDP.ZairyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZairyoNull()
            ' Clears Zairyo to DBNull.
            Me(Me.tableDP.ZairyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPnoNull() As Boolean
            ' True when Pno, the last column, holds DBNull.
            Return Me.IsNull(Me.tableDP.PnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPnoNull()
            ' Clears Pno to DBNull; the Integer getter then throws until a value is assigned.
            Me(Me.tableDP.PnoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DPRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that the DPDataTable overrides were notified about, cast to DPRow before the
        ''' event is raised.
        ''' </summary>
        Private eventRow As DPRow
        
        ''' <summary>
        ''' The DataRowAction passed through unchanged from the base notification, for example Add,
        ''' Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are fixed at construction; the class exposes them read-only.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DPRow
            Get
                ' The same DPRow instance that is in the table, not a copy of its values.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets one handler tell an Add from a Change when it listens to DPRowChanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
