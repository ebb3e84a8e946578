'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsYotesInfo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DsYotesInfo
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Yotes As tbl_YotesDataTable
    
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
            If (Not (ds.Tables("tbl_Yotes")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_YotesDataTable(ds.Tables("tbl_Yotes")))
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
    Public ReadOnly Property tbl_Yotes() As tbl_YotesDataTable
        Get
            Return Me.tabletbl_Yotes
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
        Dim cln As DsYotesInfo = CType(MyBase.Clone,DsYotesInfo)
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
            If (Not (ds.Tables("tbl_Yotes")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_YotesDataTable(ds.Tables("tbl_Yotes")))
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
        Me.tabletbl_Yotes = CType(MyBase.Tables("tbl_Yotes"),tbl_YotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Yotes) Is Nothing) Then
                Me.tabletbl_Yotes.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsYotesInfo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsYotesInfo.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_Yotes = New tbl_YotesDataTable()
        MyBase.Tables.Add(Me.tabletbl_Yotes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Yotes() As Boolean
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
        Dim ds As DsYotesInfo = New DsYotesInfo()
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
    Public Delegate Sub tbl_YotesRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_YotesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_YotesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPampaNo As Global.System.Data.DataColumn
        
        Private columnYotesBampaBetuChyousyoku As Global.System.Data.DataColumn
        
        Private columnYotesBampaColor As Global.System.Data.DataColumn
        
        Private columnYotesBampaKeijyou As Global.System.Data.DataColumn
        
        Private columnYotesBampaKoutin As Global.System.Data.DataColumn
        
        Private columnYotesBampaSibori As Global.System.Data.DataColumn
        
        Private columnYotesBampaSisu As Global.System.Data.DataColumn
        
        Private columnYotesBampaSyuri As Global.System.Data.DataColumn
        
        Private columnYotesBampaTantai As Global.System.Data.DataColumn
        
        Private columnYotesHuri As Global.System.Data.DataColumn
        
        Private columnYotesHyousuCyoku As Global.System.Data.DataColumn
        
        Private columnYotesKoutinSum As Global.System.Data.DataColumn
        
        Private columnYotesScale As Global.System.Data.DataColumn
        
        Private columnYotesSisuSum As Global.System.Data.DataColumn
        
        Private columnYotesTitle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Yotes"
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
        Public ReadOnly Property PampaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPampaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesBampaBetuChyousyokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesBampaBetuChyousyoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesBampaColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesBampaColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesBampaKeijyouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesBampaKeijyou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesBampaKoutinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesBampaKoutin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesBampaSiboriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesBampaSibori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesBampaSisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesBampaSisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesBampaSyuriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesBampaSyuri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesBampaTantaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesBampaTantai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesHuriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesHuri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesHyousuCyokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesHyousuCyoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesKoutinSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesKoutinSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesScale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesSisuSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesSisuSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YotesTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYotesTitle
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_YotesRow
            Get
                Return CType(Me.Rows(index),tbl_YotesRow)
            End Get
        End Property
        
        Public Event tbl_YotesRowChanging As tbl_YotesRowChangeEventHandler
        
        Public Event tbl_YotesRowChanged As tbl_YotesRowChangeEventHandler
        
        Public Event tbl_YotesRowDeleting As tbl_YotesRowChangeEventHandler
        
        Public Event tbl_YotesRowDeleted As tbl_YotesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_YotesRow(ByVal row As tbl_YotesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_YotesRow( _
                    ByVal PampaNo As String,  _
                    ByVal YotesBampaBetuChyousyoku As Boolean,  _
                    ByVal YotesBampaColor As Short,  _
                    ByVal YotesBampaKeijyou As Short,  _
                    ByVal YotesBampaKoutin As Integer,  _
                    ByVal YotesBampaSibori As Short,  _
                    ByVal YotesBampaSisu As Double,  _
                    ByVal YotesBampaSyuri As String,  _
                    ByVal YotesBampaTantai As Boolean,  _
                    ByVal YotesHuri As Boolean,  _
                    ByVal YotesHyousuCyoku As Boolean,  _
                    ByVal YotesKoutinSum As Integer,  _
                    ByVal YotesScale As Double,  _
                    ByVal YotesSisuSum As Double,  _
                    ByVal YotesTitle As String) As tbl_YotesRow
            Dim rowtbl_YotesRow As tbl_YotesRow = CType(Me.NewRow,tbl_YotesRow)
            Dim columnValuesArray() As Object = New Object() {PampaNo, YotesBampaBetuChyousyoku, YotesBampaColor, YotesBampaKeijyou, YotesBampaKoutin, YotesBampaSibori, YotesBampaSisu, YotesBampaSyuri, YotesBampaTantai, YotesHuri, YotesHyousuCyoku, YotesKoutinSum, YotesScale, YotesSisuSum, YotesTitle}
            rowtbl_YotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_YotesRow)
            Return rowtbl_YotesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPampaNo(ByVal PampaNo As String) As tbl_YotesRow
            Return CType(Me.Rows.Find(New Object() {PampaNo}),tbl_YotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_YotesDataTable = CType(MyBase.Clone,tbl_YotesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_YotesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPampaNo = MyBase.Columns("PampaNo")
            Me.columnYotesBampaBetuChyousyoku = MyBase.Columns("YotesBampaBetuChyousyoku")
            Me.columnYotesBampaColor = MyBase.Columns("YotesBampaColor")
            Me.columnYotesBampaKeijyou = MyBase.Columns("YotesBampaKeijyou")
            Me.columnYotesBampaKoutin = MyBase.Columns("YotesBampaKoutin")
            Me.columnYotesBampaSibori = MyBase.Columns("YotesBampaSibori")
            Me.columnYotesBampaSisu = MyBase.Columns("YotesBampaSisu")
            Me.columnYotesBampaSyuri = MyBase.Columns("YotesBampaSyuri")
            Me.columnYotesBampaTantai = MyBase.Columns("YotesBampaTantai")
            Me.columnYotesHuri = MyBase.Columns("YotesHuri")
            Me.columnYotesHyousuCyoku = MyBase.Columns("YotesHyousuCyoku")
            Me.columnYotesKoutinSum = MyBase.Columns("YotesKoutinSum")
            Me.columnYotesScale = MyBase.Columns("YotesScale")
            Me.columnYotesSisuSum = MyBase.Columns("YotesSisuSum")
            Me.columnYotesTitle = MyBase.Columns("YotesTitle")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPampaNo = New Global.System.Data.DataColumn("PampaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPampaNo)
            Me.columnYotesBampaBetuChyousyoku = New Global.System.Data.DataColumn("YotesBampaBetuChyousyoku", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesBampaBetuChyousyoku)
            Me.columnYotesBampaColor = New Global.System.Data.DataColumn("YotesBampaColor", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesBampaColor)
            Me.columnYotesBampaKeijyou = New Global.System.Data.DataColumn("YotesBampaKeijyou", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesBampaKeijyou)
            Me.columnYotesBampaKoutin = New Global.System.Data.DataColumn("YotesBampaKoutin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesBampaKoutin)
            Me.columnYotesBampaSibori = New Global.System.Data.DataColumn("YotesBampaSibori", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesBampaSibori)
            Me.columnYotesBampaSisu = New Global.System.Data.DataColumn("YotesBampaSisu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesBampaSisu)
            Me.columnYotesBampaSyuri = New Global.System.Data.DataColumn("YotesBampaSyuri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesBampaSyuri)
            Me.columnYotesBampaTantai = New Global.System.Data.DataColumn("YotesBampaTantai", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesBampaTantai)
            Me.columnYotesHuri = New Global.System.Data.DataColumn("YotesHuri", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesHuri)
            Me.columnYotesHyousuCyoku = New Global.System.Data.DataColumn("YotesHyousuCyoku", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesHyousuCyoku)
            Me.columnYotesKoutinSum = New Global.System.Data.DataColumn("YotesKoutinSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesKoutinSum)
            Me.columnYotesScale = New Global.System.Data.DataColumn("YotesScale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesScale)
            Me.columnYotesSisuSum = New Global.System.Data.DataColumn("YotesSisuSum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesSisuSum)
            Me.columnYotesTitle = New Global.System.Data.DataColumn("YotesTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYotesTitle)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPampaNo}, true))
            Me.columnPampaNo.AllowDBNull = false
            Me.columnPampaNo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_YotesRow() As tbl_YotesRow
            Return CType(Me.NewRow,tbl_YotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_YotesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_YotesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_YotesRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_YotesRowChanged(Me, New tbl_YotesRowChangeEvent(CType(e.Row,tbl_YotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_YotesRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_YotesRowChanging(Me, New tbl_YotesRowChangeEvent(CType(e.Row,tbl_YotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_YotesRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_YotesRowDeleted(Me, New tbl_YotesRowChangeEvent(CType(e.Row,tbl_YotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_YotesRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_YotesRowDeleting(Me, New tbl_YotesRowChangeEvent(CType(e.Row,tbl_YotesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_YotesRow(ByVal row As tbl_YotesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsYotesInfo = New DsYotesInfo()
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
            attribute2.FixedValue = "tbl_YotesDataTable"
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
    Partial Public Class tbl_YotesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Yotes As tbl_YotesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Yotes = CType(Me.Table,tbl_YotesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PampaNo() As String
            Get
                Return CType(Me(Me.tabletbl_Yotes.PampaNoColumn),String)
            End Get
            Set
                Me(Me.tabletbl_Yotes.PampaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesBampaBetuChyousyoku() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesBampaBetuChyousyokuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesBampaBetuChyousyoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesBampaBetuChyousyokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesBampaColor() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesBampaColorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesBampaColor' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesBampaColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesBampaKeijyou() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesBampaKeijyouColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesBampaKeijyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesBampaKeijyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesBampaKoutin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesBampaKoutinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesBampaKoutin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesBampaKoutinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesBampaSibori() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesBampaSiboriColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesBampaSibori' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesBampaSiboriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesBampaSisu() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesBampaSisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesBampaSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesBampaSisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesBampaSyuri() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesBampaSyuriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesBampaSyuri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesBampaSyuriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesBampaTantai() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesBampaTantaiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesBampaTantai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesBampaTantaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesHuri() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesHuriColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesHuri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesHuriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesHyousuCyoku() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesHyousuCyokuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesHyousuCyoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesHyousuCyokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesKoutinSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesKoutinSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesKoutinSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesKoutinSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesScale() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesScaleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesScale' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesScaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesSisuSum() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesSisuSumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesSisuSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesSisuSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YotesTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Yotes.YotesTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Yotes' にある列 'YotesTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Yotes.YotesTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesBampaBetuChyousyokuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesBampaBetuChyousyokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesBampaBetuChyousyokuNull()
            Me(Me.tabletbl_Yotes.YotesBampaBetuChyousyokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesBampaColorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesBampaColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesBampaColorNull()
            Me(Me.tabletbl_Yotes.YotesBampaColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesBampaKeijyouNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesBampaKeijyouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesBampaKeijyouNull()
            Me(Me.tabletbl_Yotes.YotesBampaKeijyouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesBampaKoutinNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesBampaKoutinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesBampaKoutinNull()
            Me(Me.tabletbl_Yotes.YotesBampaKoutinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesBampaSiboriNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesBampaSiboriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesBampaSiboriNull()
            Me(Me.tabletbl_Yotes.YotesBampaSiboriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesBampaSisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesBampaSisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesBampaSisuNull()
            Me(Me.tabletbl_Yotes.YotesBampaSisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesBampaSyuriNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesBampaSyuriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesBampaSyuriNull()
            Me(Me.tabletbl_Yotes.YotesBampaSyuriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesBampaTantaiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesBampaTantaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesBampaTantaiNull()
            Me(Me.tabletbl_Yotes.YotesBampaTantaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesHuriNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesHuriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesHuriNull()
            Me(Me.tabletbl_Yotes.YotesHuriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesHyousuCyokuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesHyousuCyokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesHyousuCyokuNull()
            Me(Me.tabletbl_Yotes.YotesHyousuCyokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesKoutinSumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesKoutinSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesKoutinSumNull()
            Me(Me.tabletbl_Yotes.YotesKoutinSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesScaleNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesScaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesScaleNull()
            Me(Me.tabletbl_Yotes.YotesScaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesSisuSumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesSisuSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesSisuSumNull()
            Me(Me.tabletbl_Yotes.YotesSisuSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYotesTitleNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Yotes.YotesTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYotesTitleNull()
            Me(Me.tabletbl_Yotes.YotesTitleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_YotesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_YotesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_YotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_YotesRow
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
