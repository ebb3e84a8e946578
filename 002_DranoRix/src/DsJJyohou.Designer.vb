'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsJJyohou"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsJJyohou
    Inherits Global.System.Data.DataSet
    
    Private tableJisya_Jyouhou As Jisya_JyouhouDataTable
    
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
            If (Not (ds.Tables("Jisya_Jyouhou")) Is Nothing) Then
                MyBase.Tables.Add(New Jisya_JyouhouDataTable(ds.Tables("Jisya_Jyouhou")))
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
    Public ReadOnly Property Jisya_Jyouhou() As Jisya_JyouhouDataTable
        Get
            Return Me.tableJisya_Jyouhou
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
        Dim cln As DsJJyohou = CType(MyBase.Clone,DsJJyohou)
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
            If (Not (ds.Tables("Jisya_Jyouhou")) Is Nothing) Then
                MyBase.Tables.Add(New Jisya_JyouhouDataTable(ds.Tables("Jisya_Jyouhou")))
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
        Me.tableJisya_Jyouhou = CType(MyBase.Tables("Jisya_Jyouhou"),Jisya_JyouhouDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJisya_Jyouhou) Is Nothing) Then
                Me.tableJisya_Jyouhou.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsJJyohou"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsJJyohou.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableJisya_Jyouhou = New Jisya_JyouhouDataTable()
        MyBase.Tables.Add(Me.tableJisya_Jyouhou)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJisya_Jyouhou() As Boolean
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
        Dim ds As DsJJyohou = New DsJJyohou()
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
    
    Public Delegate Sub Jisya_JyouhouRowChangeEventHandler(ByVal sender As Object, ByVal e As Jisya_JyouhouRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Jisya_JyouhouDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnJNo As Global.System.Data.DataColumn
        
        Private columnComent As Global.System.Data.DataColumn
        
        Private columnJisyamei As Global.System.Data.DataColumn
        
        Private columnJJyusyo As Global.System.Data.DataColumn
        
        Private columnJTEL As Global.System.Data.DataColumn
        
        Private columnJFAX As Global.System.Data.DataColumn
        
        Private columnGinkou As Global.System.Data.DataColumn
        
        Private columnSiten As Global.System.Data.DataColumn
        
        Private columnMiseNo As Global.System.Data.DataColumn
        
        Private columnKouza As Global.System.Data.DataColumn
        
        Private columnKozaNo As Global.System.Data.DataColumn
        
        Private columnKozaName As Global.System.Data.DataColumn
        
        Private columnMstrRate As Global.System.Data.DataColumn
        
        Private columnZeiritu As Global.System.Data.DataColumn
        
        Private columnKozaPrint As Global.System.Data.DataColumn
        
        Private columnmath_kurai As Global.System.Data.DataColumn
        
        Private columnmath_round As Global.System.Data.DataColumn
        
        Private columnsZei_round As Global.System.Data.DataColumn
        
        Private columnPaintRate As Global.System.Data.DataColumn
        
        Private columnJPost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Jisya_Jyouhou"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JisyameiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisyamei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JJyusyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJJyusyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GinkouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGinkou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MiseNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiseNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KouzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MstrRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMstrRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZeirituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaPrintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaPrint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property math_kuraiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmath_kurai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property math_roundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmath_round
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sZei_roundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsZei_round
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaintRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJPost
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As Jisya_JyouhouRow
            Get
                Return CType(Me.Rows(index),Jisya_JyouhouRow)
            End Get
        End Property
        
        Public Event Jisya_JyouhouRowChanging As Jisya_JyouhouRowChangeEventHandler
        
        Public Event Jisya_JyouhouRowChanged As Jisya_JyouhouRowChangeEventHandler
        
        Public Event Jisya_JyouhouRowDeleting As Jisya_JyouhouRowChangeEventHandler
        
        Public Event Jisya_JyouhouRowDeleted As Jisya_JyouhouRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJisya_JyouhouRow(ByVal row As Jisya_JyouhouRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJisya_JyouhouRow( _
                    ByVal JNo As Integer,  _
                    ByVal Coment As String,  _
                    ByVal Jisyamei As String,  _
                    ByVal JJyusyo As String,  _
                    ByVal JTEL As String,  _
                    ByVal JFAX As String,  _
                    ByVal Ginkou As String,  _
                    ByVal Siten As String,  _
                    ByVal MiseNo As String,  _
                    ByVal Kouza As String,  _
                    ByVal KozaNo As String,  _
                    ByVal KozaName As String,  _
                    ByVal MstrRate As Integer,  _
                    ByVal Zeiritu As String,  _
                    ByVal KozaPrint As Boolean,  _
                    ByVal math_kurai As Integer,  _
                    ByVal math_round As Integer,  _
                    ByVal sZei_round As Integer,  _
                    ByVal PaintRate As Integer,  _
                    ByVal JPost As String) As Jisya_JyouhouRow
            Dim rowJisya_JyouhouRow As Jisya_JyouhouRow = CType(Me.NewRow,Jisya_JyouhouRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JNo, Coment, Jisyamei, JJyusyo, JTEL, JFAX, Ginkou, Siten, MiseNo, Kouza, KozaNo, KozaName, MstrRate, Zeiritu, KozaPrint, math_kurai, math_round, sZei_round, PaintRate, JPost}
            rowJisya_JyouhouRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJisya_JyouhouRow)
            Return rowJisya_JyouhouRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As Jisya_JyouhouRow
            Return CType(Me.Rows.Find(New Object() {ID}),Jisya_JyouhouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Jisya_JyouhouDataTable = CType(MyBase.Clone,Jisya_JyouhouDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Jisya_JyouhouDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJNo = MyBase.Columns("JNo")
            Me.columnComent = MyBase.Columns("Coment")
            Me.columnJisyamei = MyBase.Columns("Jisyamei")
            Me.columnJJyusyo = MyBase.Columns("JJyusyo")
            Me.columnJTEL = MyBase.Columns("JTEL")
            Me.columnJFAX = MyBase.Columns("JFAX")
            Me.columnGinkou = MyBase.Columns("Ginkou")
            Me.columnSiten = MyBase.Columns("Siten")
            Me.columnMiseNo = MyBase.Columns("MiseNo")
            Me.columnKouza = MyBase.Columns("Kouza")
            Me.columnKozaNo = MyBase.Columns("KozaNo")
            Me.columnKozaName = MyBase.Columns("KozaName")
            Me.columnMstrRate = MyBase.Columns("MstrRate")
            Me.columnZeiritu = MyBase.Columns("Zeiritu")
            Me.columnKozaPrint = MyBase.Columns("KozaPrint")
            Me.columnmath_kurai = MyBase.Columns("math_kurai")
            Me.columnmath_round = MyBase.Columns("math_round")
            Me.columnsZei_round = MyBase.Columns("sZei_round")
            Me.columnPaintRate = MyBase.Columns("PaintRate")
            Me.columnJPost = MyBase.Columns("JPost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJNo = New Global.System.Data.DataColumn("JNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJNo)
            Me.columnComent = New Global.System.Data.DataColumn("Coment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComent)
            Me.columnJisyamei = New Global.System.Data.DataColumn("Jisyamei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJisyamei)
            Me.columnJJyusyo = New Global.System.Data.DataColumn("JJyusyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJJyusyo)
            Me.columnJTEL = New Global.System.Data.DataColumn("JTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJTEL)
            Me.columnJFAX = New Global.System.Data.DataColumn("JFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFAX)
            Me.columnGinkou = New Global.System.Data.DataColumn("Ginkou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGinkou)
            Me.columnSiten = New Global.System.Data.DataColumn("Siten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiten)
            Me.columnMiseNo = New Global.System.Data.DataColumn("MiseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiseNo)
            Me.columnKouza = New Global.System.Data.DataColumn("Kouza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouza)
            Me.columnKozaNo = New Global.System.Data.DataColumn("KozaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaNo)
            Me.columnKozaName = New Global.System.Data.DataColumn("KozaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaName)
            Me.columnMstrRate = New Global.System.Data.DataColumn("MstrRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMstrRate)
            Me.columnZeiritu = New Global.System.Data.DataColumn("Zeiritu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritu)
            Me.columnKozaPrint = New Global.System.Data.DataColumn("KozaPrint", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaPrint)
            Me.columnmath_kurai = New Global.System.Data.DataColumn("math_kurai", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmath_kurai)
            Me.columnmath_round = New Global.System.Data.DataColumn("math_round", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmath_round)
            Me.columnsZei_round = New Global.System.Data.DataColumn("sZei_round", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsZei_round)
            Me.columnPaintRate = New Global.System.Data.DataColumn("PaintRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintRate)
            Me.columnJPost = New Global.System.Data.DataColumn("JPost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJPost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJisya_JyouhouRow() As Jisya_JyouhouRow
            Return CType(Me.NewRow,Jisya_JyouhouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Jisya_JyouhouRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Jisya_JyouhouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Jisya_JyouhouRowChangedEvent) Is Nothing) Then
                RaiseEvent Jisya_JyouhouRowChanged(Me, New Jisya_JyouhouRowChangeEvent(CType(e.Row,Jisya_JyouhouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Jisya_JyouhouRowChangingEvent) Is Nothing) Then
                RaiseEvent Jisya_JyouhouRowChanging(Me, New Jisya_JyouhouRowChangeEvent(CType(e.Row,Jisya_JyouhouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Jisya_JyouhouRowDeletedEvent) Is Nothing) Then
                RaiseEvent Jisya_JyouhouRowDeleted(Me, New Jisya_JyouhouRowChangeEvent(CType(e.Row,Jisya_JyouhouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Jisya_JyouhouRowDeletingEvent) Is Nothing) Then
                RaiseEvent Jisya_JyouhouRowDeleting(Me, New Jisya_JyouhouRowChangeEvent(CType(e.Row,Jisya_JyouhouRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJisya_JyouhouRow(ByVal row As Jisya_JyouhouRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsJJyohou = New DsJJyohou()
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
            attribute2.FixedValue = "Jisya_JyouhouDataTable"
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
    Public Class Jisya_JyouhouRow
        Inherits Global.System.Data.DataRow
        
        Private tableJisya_Jyouhou As Jisya_JyouhouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJisya_Jyouhou = CType(Me.Table,Jisya_JyouhouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJisya_Jyouhou.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.JNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'JNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.JNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coment() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.ComentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'Coment' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.ComentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jisyamei() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.JisyameiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'Jisyamei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.JisyameiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JJyusyo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.JJyusyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'JJyusyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.JJyusyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JTEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.JTELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'JTEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.JTELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.JFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'JFAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.JFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ginkou() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.GinkouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'Ginkou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.GinkouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Siten() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.SitenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'Siten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.SitenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MiseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.MiseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'MiseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.MiseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kouza() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.KouzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'Kouza' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.KouzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.KozaNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'KozaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.KozaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.KozaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'KozaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.KozaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MstrRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.MstrRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'MstrRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.MstrRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zeiritu() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.ZeirituColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'Zeiritu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.ZeirituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaPrint() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.KozaPrintColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'KozaPrint' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.KozaPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property math_kurai() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.math_kuraiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'math_kurai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.math_kuraiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property math_round() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.math_roundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'math_round' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.math_roundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sZei_round() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.sZei_roundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'sZei_round' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.sZei_roundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.PaintRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'PaintRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.PaintRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JPost() As String
            Get
                Try 
                    Return CType(Me(Me.tableJisya_Jyouhou.JPostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Jisya_Jyouhou' にある列 'JPost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJisya_Jyouhou.JPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJNoNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.JNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJNoNull()
            Me(Me.tableJisya_Jyouhou.JNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComentNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.ComentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComentNull()
            Me(Me.tableJisya_Jyouhou.ComentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJisyameiNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.JisyameiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJisyameiNull()
            Me(Me.tableJisya_Jyouhou.JisyameiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJJyusyoNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.JJyusyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJJyusyoNull()
            Me(Me.tableJisya_Jyouhou.JJyusyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJTELNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.JTELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJTELNull()
            Me(Me.tableJisya_Jyouhou.JTELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJFAXNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.JFAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJFAXNull()
            Me(Me.tableJisya_Jyouhou.JFAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGinkouNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.GinkouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGinkouNull()
            Me(Me.tableJisya_Jyouhou.GinkouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSitenNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.SitenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSitenNull()
            Me(Me.tableJisya_Jyouhou.SitenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiseNoNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.MiseNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiseNoNull()
            Me(Me.tableJisya_Jyouhou.MiseNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKouzaNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.KouzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKouzaNull()
            Me(Me.tableJisya_Jyouhou.KouzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNoNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.KozaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNoNull()
            Me(Me.tableJisya_Jyouhou.KozaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNameNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.KozaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNameNull()
            Me(Me.tableJisya_Jyouhou.KozaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMstrRateNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.MstrRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMstrRateNull()
            Me(Me.tableJisya_Jyouhou.MstrRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZeirituNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.ZeirituColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZeirituNull()
            Me(Me.tableJisya_Jyouhou.ZeirituColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaPrintNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.KozaPrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaPrintNull()
            Me(Me.tableJisya_Jyouhou.KozaPrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismath_kuraiNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.math_kuraiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmath_kuraiNull()
            Me(Me.tableJisya_Jyouhou.math_kuraiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismath_roundNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.math_roundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmath_roundNull()
            Me(Me.tableJisya_Jyouhou.math_roundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssZei_roundNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.sZei_roundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsZei_roundNull()
            Me(Me.tableJisya_Jyouhou.sZei_roundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintRateNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.PaintRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintRateNull()
            Me(Me.tableJisya_Jyouhou.PaintRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJPostNull() As Boolean
            Return Me.IsNull(Me.tableJisya_Jyouhou.JPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJPostNull()
            Me(Me.tableJisya_Jyouhou.JPostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Jisya_JyouhouRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Jisya_JyouhouRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Jisya_JyouhouRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Jisya_JyouhouRow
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
