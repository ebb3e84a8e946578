'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsBampaFile"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DsBampaFile
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Bampa As tbl_BampaDataTable
    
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
            If (Not (ds.Tables("tbl_Bampa")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_BampaDataTable(ds.Tables("tbl_Bampa")))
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
    Public ReadOnly Property tbl_Bampa() As tbl_BampaDataTable
        Get
            Return Me.tabletbl_Bampa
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
        Dim cln As DsBampaFile = CType(MyBase.Clone,DsBampaFile)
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
            If (Not (ds.Tables("tbl_Bampa")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_BampaDataTable(ds.Tables("tbl_Bampa")))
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
        Me.tabletbl_Bampa = CType(MyBase.Tables("tbl_Bampa"),tbl_BampaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Bampa) Is Nothing) Then
                Me.tabletbl_Bampa.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsBampaFile"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsBampaFile.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_Bampa = New tbl_BampaDataTable()
        MyBase.Tables.Add(Me.tabletbl_Bampa)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Bampa() As Boolean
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
        Dim ds As DsBampaFile = New DsBampaFile()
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
    Public Delegate Sub tbl_BampaRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_BampaRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_BampaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBampaBetuChyousyoku As Global.System.Data.DataColumn
        
        Private columnBampaKoutin_Sum As Global.System.Data.DataColumn
        
        Private columnBampaSisu_Sum As Global.System.Data.DataColumn
        
        Private columnBanpaTantai As Global.System.Data.DataColumn
        
        Private columnBetuChosyoku_Color As Global.System.Data.DataColumn
        
        Private columnBetuChosyoku_ColorIdx As Global.System.Data.DataColumn
        
        Private columnBetuChyousyoku_Koutin As Global.System.Data.DataColumn
        
        Private columnBetuChyousyoku_SinsyaHappyo As Global.System.Data.DataColumn
        
        Private columnBetuChyousyoku_Sisu As Global.System.Data.DataColumn
        
        Private columnFrBampaColor As Global.System.Data.DataColumn
        
        Private columnFrBampaKeijyou As Global.System.Data.DataColumn
        
        Private columnFrBampaKoutin As Global.System.Data.DataColumn
        
        Private columnFrBampaSibori As Global.System.Data.DataColumn
        
        Private columnFrBampaSisu As Global.System.Data.DataColumn
        
        Private columnFrBampaSyuri As Global.System.Data.DataColumn
        
        Private columnPampaNo As Global.System.Data.DataColumn
        
        Private columnRrBampaColor As Global.System.Data.DataColumn
        
        Private columnRrBampaKeijyou As Global.System.Data.DataColumn
        
        Private columnRrBampaKoutin As Global.System.Data.DataColumn
        
        Private columnRrBampaSibori As Global.System.Data.DataColumn
        
        Private columnRrBampaSisu As Global.System.Data.DataColumn
        
        Private columnRrBampaSyuri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Bampa"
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
        Public ReadOnly Property BampaBetuChyousyokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBampaBetuChyousyoku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BampaKoutin_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBampaKoutin_Sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BampaSisu_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBampaSisu_Sum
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
        Public ReadOnly Property PampaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPampaNo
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_BampaRow
            Get
                Return CType(Me.Rows(index),tbl_BampaRow)
            End Get
        End Property
        
        Public Event tbl_BampaRowChanging As tbl_BampaRowChangeEventHandler
        
        Public Event tbl_BampaRowChanged As tbl_BampaRowChangeEventHandler
        
        Public Event tbl_BampaRowDeleting As tbl_BampaRowChangeEventHandler
        
        Public Event tbl_BampaRowDeleted As tbl_BampaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_BampaRow(ByVal row As tbl_BampaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_BampaRow( _
                    ByVal BampaBetuChyousyoku As Boolean,  _
                    ByVal BampaKoutin_Sum As Integer,  _
                    ByVal BampaSisu_Sum As Double,  _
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
                    ByVal PampaNo As String,  _
                    ByVal RrBampaColor As Short,  _
                    ByVal RrBampaKeijyou As Short,  _
                    ByVal RrBampaKoutin As Integer,  _
                    ByVal RrBampaSibori As Short,  _
                    ByVal RrBampaSisu As Double,  _
                    ByVal RrBampaSyuri As String) As tbl_BampaRow
            Dim rowtbl_BampaRow As tbl_BampaRow = CType(Me.NewRow,tbl_BampaRow)
            Dim columnValuesArray() As Object = New Object() {BampaBetuChyousyoku, BampaKoutin_Sum, BampaSisu_Sum, BanpaTantai, BetuChosyoku_Color, BetuChosyoku_ColorIdx, BetuChyousyoku_Koutin, BetuChyousyoku_SinsyaHappyo, BetuChyousyoku_Sisu, FrBampaColor, FrBampaKeijyou, FrBampaKoutin, FrBampaSibori, FrBampaSisu, FrBampaSyuri, PampaNo, RrBampaColor, RrBampaKeijyou, RrBampaKoutin, RrBampaSibori, RrBampaSisu, RrBampaSyuri}
            rowtbl_BampaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_BampaRow)
            Return rowtbl_BampaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPampaNo(ByVal PampaNo As String) As tbl_BampaRow
            Return CType(Me.Rows.Find(New Object() {PampaNo}),tbl_BampaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_BampaDataTable = CType(MyBase.Clone,tbl_BampaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_BampaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBampaBetuChyousyoku = MyBase.Columns("BampaBetuChyousyoku")
            Me.columnBampaKoutin_Sum = MyBase.Columns("BampaKoutin_Sum")
            Me.columnBampaSisu_Sum = MyBase.Columns("BampaSisu_Sum")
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
            Me.columnPampaNo = MyBase.Columns("PampaNo")
            Me.columnRrBampaColor = MyBase.Columns("RrBampaColor")
            Me.columnRrBampaKeijyou = MyBase.Columns("RrBampaKeijyou")
            Me.columnRrBampaKoutin = MyBase.Columns("RrBampaKoutin")
            Me.columnRrBampaSibori = MyBase.Columns("RrBampaSibori")
            Me.columnRrBampaSisu = MyBase.Columns("RrBampaSisu")
            Me.columnRrBampaSyuri = MyBase.Columns("RrBampaSyuri")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBampaBetuChyousyoku = New Global.System.Data.DataColumn("BampaBetuChyousyoku", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBampaBetuChyousyoku)
            Me.columnBampaKoutin_Sum = New Global.System.Data.DataColumn("BampaKoutin_Sum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBampaKoutin_Sum)
            Me.columnBampaSisu_Sum = New Global.System.Data.DataColumn("BampaSisu_Sum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBampaSisu_Sum)
            Me.columnBanpaTantai = New Global.System.Data.DataColumn("BanpaTantai", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanpaTantai)
            Me.columnBetuChosyoku_Color = New Global.System.Data.DataColumn("BetuChosyoku_Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetuChosyoku_Color)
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
            Me.columnPampaNo = New Global.System.Data.DataColumn("PampaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPampaNo)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPampaNo}, true))
            Me.columnPampaNo.AllowDBNull = false
            Me.columnPampaNo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_BampaRow() As tbl_BampaRow
            Return CType(Me.NewRow,tbl_BampaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_BampaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_BampaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_BampaRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_BampaRowChanged(Me, New tbl_BampaRowChangeEvent(CType(e.Row,tbl_BampaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_BampaRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_BampaRowChanging(Me, New tbl_BampaRowChangeEvent(CType(e.Row,tbl_BampaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_BampaRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_BampaRowDeleted(Me, New tbl_BampaRowChangeEvent(CType(e.Row,tbl_BampaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_BampaRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_BampaRowDeleting(Me, New tbl_BampaRowChangeEvent(CType(e.Row,tbl_BampaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_BampaRow(ByVal row As tbl_BampaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsBampaFile = New DsBampaFile()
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
            attribute2.FixedValue = "tbl_BampaDataTable"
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
    Public Class tbl_BampaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Bampa As tbl_BampaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Bampa = CType(Me.Table,tbl_BampaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BampaBetuChyousyoku() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BampaBetuChyousyokuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BampaBetuChyousyoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BampaBetuChyousyokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BampaKoutin_Sum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BampaKoutin_SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BampaKoutin_Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BampaKoutin_SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BampaSisu_Sum() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BampaSisu_SumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BampaSisu_Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BampaSisu_SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BanpaTantai() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BanpaTantaiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BanpaTantai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BanpaTantaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChosyoku_Color() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BetuChosyoku_ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BetuChosyoku_Color' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BetuChosyoku_ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChosyoku_ColorIdx() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BetuChosyoku_ColorIdxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BetuChosyoku_ColorIdx' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BetuChosyoku_ColorIdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChyousyoku_Koutin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BetuChyousyoku_KoutinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BetuChyousyoku_Koutin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BetuChyousyoku_KoutinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChyousyoku_SinsyaHappyo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BetuChyousyoku_SinsyaHappyoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BetuChyousyoku_SinsyaHappyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BetuChyousyoku_SinsyaHappyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BetuChyousyoku_Sisu() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.BetuChyousyoku_SisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'BetuChyousyoku_Sisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.BetuChyousyoku_SisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaColor() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.FrBampaColorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'FrBampaColor' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.FrBampaColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaKeijyou() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.FrBampaKeijyouColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'FrBampaKeijyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.FrBampaKeijyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaKoutin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.FrBampaKoutinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'FrBampaKoutin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.FrBampaKoutinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaSibori() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.FrBampaSiboriColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'FrBampaSibori' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.FrBampaSiboriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaSisu() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.FrBampaSisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'FrBampaSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.FrBampaSisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrBampaSyuri() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.FrBampaSyuriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'FrBampaSyuri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.FrBampaSyuriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PampaNo() As String
            Get
                Return CType(Me(Me.tabletbl_Bampa.PampaNoColumn),String)
            End Get
            Set
                Me(Me.tabletbl_Bampa.PampaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaColor() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.RrBampaColorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'RrBampaColor' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.RrBampaColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaKeijyou() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.RrBampaKeijyouColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'RrBampaKeijyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.RrBampaKeijyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaKoutin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.RrBampaKoutinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'RrBampaKoutin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.RrBampaKoutinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaSibori() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.RrBampaSiboriColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'RrBampaSibori' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.RrBampaSiboriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaSisu() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.RrBampaSisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'RrBampaSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.RrBampaSisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RrBampaSyuri() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Bampa.RrBampaSyuriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Bampa' にある列 'RrBampaSyuri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Bampa.RrBampaSyuriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBampaBetuChyousyokuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BampaBetuChyousyokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBampaBetuChyousyokuNull()
            Me(Me.tabletbl_Bampa.BampaBetuChyousyokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBampaKoutin_SumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BampaKoutin_SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBampaKoutin_SumNull()
            Me(Me.tabletbl_Bampa.BampaKoutin_SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBampaSisu_SumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BampaSisu_SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBampaSisu_SumNull()
            Me(Me.tabletbl_Bampa.BampaSisu_SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBanpaTantaiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BanpaTantaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBanpaTantaiNull()
            Me(Me.tabletbl_Bampa.BanpaTantaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChosyoku_ColorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BetuChosyoku_ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChosyoku_ColorNull()
            Me(Me.tabletbl_Bampa.BetuChosyoku_ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChosyoku_ColorIdxNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BetuChosyoku_ColorIdxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChosyoku_ColorIdxNull()
            Me(Me.tabletbl_Bampa.BetuChosyoku_ColorIdxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChyousyoku_KoutinNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BetuChyousyoku_KoutinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChyousyoku_KoutinNull()
            Me(Me.tabletbl_Bampa.BetuChyousyoku_KoutinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChyousyoku_SinsyaHappyoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BetuChyousyoku_SinsyaHappyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChyousyoku_SinsyaHappyoNull()
            Me(Me.tabletbl_Bampa.BetuChyousyoku_SinsyaHappyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBetuChyousyoku_SisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.BetuChyousyoku_SisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBetuChyousyoku_SisuNull()
            Me(Me.tabletbl_Bampa.BetuChyousyoku_SisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaColorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.FrBampaColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaColorNull()
            Me(Me.tabletbl_Bampa.FrBampaColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaKeijyouNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.FrBampaKeijyouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaKeijyouNull()
            Me(Me.tabletbl_Bampa.FrBampaKeijyouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaKoutinNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.FrBampaKoutinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaKoutinNull()
            Me(Me.tabletbl_Bampa.FrBampaKoutinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaSiboriNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.FrBampaSiboriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaSiboriNull()
            Me(Me.tabletbl_Bampa.FrBampaSiboriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaSisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.FrBampaSisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaSisuNull()
            Me(Me.tabletbl_Bampa.FrBampaSisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrBampaSyuriNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.FrBampaSyuriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrBampaSyuriNull()
            Me(Me.tabletbl_Bampa.FrBampaSyuriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaColorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.RrBampaColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaColorNull()
            Me(Me.tabletbl_Bampa.RrBampaColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaKeijyouNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.RrBampaKeijyouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaKeijyouNull()
            Me(Me.tabletbl_Bampa.RrBampaKeijyouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaKoutinNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.RrBampaKoutinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaKoutinNull()
            Me(Me.tabletbl_Bampa.RrBampaKoutinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaSiboriNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.RrBampaSiboriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaSiboriNull()
            Me(Me.tabletbl_Bampa.RrBampaSiboriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaSisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.RrBampaSisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaSisuNull()
            Me(Me.tabletbl_Bampa.RrBampaSisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrBampaSyuriNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Bampa.RrBampaSyuriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrBampaSyuriNull()
            Me(Me.tabletbl_Bampa.RrBampaSyuriColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_BampaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_BampaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_BampaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_BampaRow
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
