'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsFileJJ"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsFileJJ
    Inherits Global.System.Data.DataSet
    
    Private tableJJyoho As JJyohoDataTable
    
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
            If (Not (ds.Tables("JJyoho")) Is Nothing) Then
                MyBase.Tables.Add(New JJyohoDataTable(ds.Tables("JJyoho")))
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
    Public ReadOnly Property JJyoho() As JJyohoDataTable
        Get
            Return Me.tableJJyoho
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
        Dim cln As DsFileJJ = CType(MyBase.Clone,DsFileJJ)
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
            If (Not (ds.Tables("JJyoho")) Is Nothing) Then
                MyBase.Tables.Add(New JJyohoDataTable(ds.Tables("JJyoho")))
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
        Me.tableJJyoho = CType(MyBase.Tables("JJyoho"),JJyohoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJJyoho) Is Nothing) Then
                Me.tableJJyoho.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsFileJJ"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsFileJJ.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableJJyoho = New JJyohoDataTable()
        MyBase.Tables.Add(Me.tableJJyoho)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJJyoho() As Boolean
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
        Dim ds As DsFileJJ = New DsFileJJ()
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
    
    Public Delegate Sub JJyohoRowChangeEventHandler(ByVal sender As Object, ByVal e As JJyohoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class JJyohoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnComent As Global.System.Data.DataColumn
        
        Private columnGinkou As Global.System.Data.DataColumn
        
        Private columnJFAX As Global.System.Data.DataColumn
        
        Private columnJisyamei As Global.System.Data.DataColumn
        
        Private columnJJyusyo As Global.System.Data.DataColumn
        
        Private columnJNo As Global.System.Data.DataColumn
        
        Private columnJTEL As Global.System.Data.DataColumn
        
        Private columnKouza As Global.System.Data.DataColumn
        
        Private columnKozaName As Global.System.Data.DataColumn
        
        Private columnKozaNo As Global.System.Data.DataColumn
        
        Private columnKozaPrint As Global.System.Data.DataColumn
        
        Private columnmath_kurai As Global.System.Data.DataColumn
        
        Private columnmath_round As Global.System.Data.DataColumn
        
        Private columnMiseNo As Global.System.Data.DataColumn
        
        Private columnMstrRate As Global.System.Data.DataColumn
        
        Private columnSiten As Global.System.Data.DataColumn
        
        Private columnsZei_round As Global.System.Data.DataColumn
        
        Private columnZeiritu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JJyoho"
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
        Public ReadOnly Property ComentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GinkouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGinkou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFAX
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
        Public ReadOnly Property JNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KouzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKouza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaNo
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
        Public ReadOnly Property MiseNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiseNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MstrRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMstrRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SitenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sZei_roundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsZei_round
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZeirituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JJyohoRow
            Get
                Return CType(Me.Rows(index),JJyohoRow)
            End Get
        End Property
        
        Public Event JJyohoRowChanging As JJyohoRowChangeEventHandler
        
        Public Event JJyohoRowChanged As JJyohoRowChangeEventHandler
        
        Public Event JJyohoRowDeleting As JJyohoRowChangeEventHandler
        
        Public Event JJyohoRowDeleted As JJyohoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJJyohoRow(ByVal row As JJyohoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJJyohoRow( _
                    ByVal Coment As String,  _
                    ByVal Ginkou As String,  _
                    ByVal JFAX As String,  _
                    ByVal Jisyamei As String,  _
                    ByVal JJyusyo As String,  _
                    ByVal JNo As Integer,  _
                    ByVal JTEL As String,  _
                    ByVal Kouza As String,  _
                    ByVal KozaName As String,  _
                    ByVal KozaNo As String,  _
                    ByVal KozaPrint As Boolean,  _
                    ByVal math_kurai As Integer,  _
                    ByVal math_round As Integer,  _
                    ByVal MiseNo As String,  _
                    ByVal MstrRate As Integer,  _
                    ByVal Siten As String,  _
                    ByVal sZei_round As Integer,  _
                    ByVal Zeiritu As String) As JJyohoRow
            Dim rowJJyohoRow As JJyohoRow = CType(Me.NewRow,JJyohoRow)
            Dim columnValuesArray() As Object = New Object() {Coment, Ginkou, JFAX, Jisyamei, JJyusyo, JNo, JTEL, Kouza, KozaName, KozaNo, KozaPrint, math_kurai, math_round, MiseNo, MstrRate, Siten, sZei_round, Zeiritu}
            rowJJyohoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJJyohoRow)
            Return rowJJyohoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJNo(ByVal JNo As Integer) As JJyohoRow
            Return CType(Me.Rows.Find(New Object() {JNo}),JJyohoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JJyohoDataTable = CType(MyBase.Clone,JJyohoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JJyohoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnComent = MyBase.Columns("Coment")
            Me.columnGinkou = MyBase.Columns("Ginkou")
            Me.columnJFAX = MyBase.Columns("JFAX")
            Me.columnJisyamei = MyBase.Columns("Jisyamei")
            Me.columnJJyusyo = MyBase.Columns("JJyusyo")
            Me.columnJNo = MyBase.Columns("JNo")
            Me.columnJTEL = MyBase.Columns("JTEL")
            Me.columnKouza = MyBase.Columns("Kouza")
            Me.columnKozaName = MyBase.Columns("KozaName")
            Me.columnKozaNo = MyBase.Columns("KozaNo")
            Me.columnKozaPrint = MyBase.Columns("KozaPrint")
            Me.columnmath_kurai = MyBase.Columns("math_kurai")
            Me.columnmath_round = MyBase.Columns("math_round")
            Me.columnMiseNo = MyBase.Columns("MiseNo")
            Me.columnMstrRate = MyBase.Columns("MstrRate")
            Me.columnSiten = MyBase.Columns("Siten")
            Me.columnsZei_round = MyBase.Columns("sZei_round")
            Me.columnZeiritu = MyBase.Columns("Zeiritu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnComent = New Global.System.Data.DataColumn("Coment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComent)
            Me.columnGinkou = New Global.System.Data.DataColumn("Ginkou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGinkou)
            Me.columnJFAX = New Global.System.Data.DataColumn("JFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFAX)
            Me.columnJisyamei = New Global.System.Data.DataColumn("Jisyamei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJisyamei)
            Me.columnJJyusyo = New Global.System.Data.DataColumn("JJyusyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJJyusyo)
            Me.columnJNo = New Global.System.Data.DataColumn("JNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJNo)
            Me.columnJTEL = New Global.System.Data.DataColumn("JTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJTEL)
            Me.columnKouza = New Global.System.Data.DataColumn("Kouza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKouza)
            Me.columnKozaName = New Global.System.Data.DataColumn("KozaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaName)
            Me.columnKozaNo = New Global.System.Data.DataColumn("KozaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaNo)
            Me.columnKozaPrint = New Global.System.Data.DataColumn("KozaPrint", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaPrint)
            Me.columnmath_kurai = New Global.System.Data.DataColumn("math_kurai", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmath_kurai)
            Me.columnmath_round = New Global.System.Data.DataColumn("math_round", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmath_round)
            Me.columnMiseNo = New Global.System.Data.DataColumn("MiseNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiseNo)
            Me.columnMstrRate = New Global.System.Data.DataColumn("MstrRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMstrRate)
            Me.columnSiten = New Global.System.Data.DataColumn("Siten", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiten)
            Me.columnsZei_round = New Global.System.Data.DataColumn("sZei_round", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsZei_round)
            Me.columnZeiritu = New Global.System.Data.DataColumn("Zeiritu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiritu)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJNo}, true))
            Me.columnJNo.AllowDBNull = false
            Me.columnJNo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJJyohoRow() As JJyohoRow
            Return CType(Me.NewRow,JJyohoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JJyohoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JJyohoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JJyohoRowChangedEvent) Is Nothing) Then
                RaiseEvent JJyohoRowChanged(Me, New JJyohoRowChangeEvent(CType(e.Row,JJyohoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JJyohoRowChangingEvent) Is Nothing) Then
                RaiseEvent JJyohoRowChanging(Me, New JJyohoRowChangeEvent(CType(e.Row,JJyohoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JJyohoRowDeletedEvent) Is Nothing) Then
                RaiseEvent JJyohoRowDeleted(Me, New JJyohoRowChangeEvent(CType(e.Row,JJyohoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JJyohoRowDeletingEvent) Is Nothing) Then
                RaiseEvent JJyohoRowDeleting(Me, New JJyohoRowChangeEvent(CType(e.Row,JJyohoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJJyohoRow(ByVal row As JJyohoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsFileJJ = New DsFileJJ()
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
            attribute2.FixedValue = "JJyohoDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JJyohoRow
        Inherits Global.System.Data.DataRow
        
        Private tableJJyoho As JJyohoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJJyoho = CType(Me.Table,JJyohoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Coment() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.ComentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'Coment' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.ComentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ginkou() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.GinkouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'Ginkou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.GinkouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.JFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'JFAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.JFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jisyamei() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.JisyameiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'Jisyamei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.JisyameiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JJyusyo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.JJyusyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'JJyusyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.JJyusyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JNo() As Integer
            Get
                Return CType(Me(Me.tableJJyoho.JNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJJyoho.JNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JTEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.JTELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'JTEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.JTELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kouza() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.KouzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'Kouza' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.KouzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.KozaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'KozaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.KozaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.KozaNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'KozaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.KozaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaPrint() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.KozaPrintColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'KozaPrint' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.KozaPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property math_kurai() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.math_kuraiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'math_kurai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.math_kuraiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property math_round() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.math_roundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'math_round' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.math_roundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MiseNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.MiseNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'MiseNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.MiseNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MstrRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.MstrRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'MstrRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.MstrRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Siten() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.SitenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'Siten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.SitenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sZei_round() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.sZei_roundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'sZei_round' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.sZei_roundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zeiritu() As String
            Get
                Try 
                    Return CType(Me(Me.tableJJyoho.ZeirituColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'JJyoho' にある列 'Zeiritu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableJJyoho.ZeirituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComentNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.ComentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComentNull()
            Me(Me.tableJJyoho.ComentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGinkouNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.GinkouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGinkouNull()
            Me(Me.tableJJyoho.GinkouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJFAXNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.JFAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJFAXNull()
            Me(Me.tableJJyoho.JFAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJisyameiNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.JisyameiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJisyameiNull()
            Me(Me.tableJJyoho.JisyameiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJJyusyoNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.JJyusyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJJyusyoNull()
            Me(Me.tableJJyoho.JJyusyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJTELNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.JTELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJTELNull()
            Me(Me.tableJJyoho.JTELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKouzaNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.KouzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKouzaNull()
            Me(Me.tableJJyoho.KouzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNameNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.KozaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNameNull()
            Me(Me.tableJJyoho.KozaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNoNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.KozaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNoNull()
            Me(Me.tableJJyoho.KozaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaPrintNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.KozaPrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaPrintNull()
            Me(Me.tableJJyoho.KozaPrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismath_kuraiNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.math_kuraiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmath_kuraiNull()
            Me(Me.tableJJyoho.math_kuraiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismath_roundNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.math_roundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmath_roundNull()
            Me(Me.tableJJyoho.math_roundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiseNoNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.MiseNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiseNoNull()
            Me(Me.tableJJyoho.MiseNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMstrRateNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.MstrRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMstrRateNull()
            Me(Me.tableJJyoho.MstrRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSitenNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.SitenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSitenNull()
            Me(Me.tableJJyoho.SitenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssZei_roundNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.sZei_roundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsZei_roundNull()
            Me(Me.tableJJyoho.sZei_roundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZeirituNull() As Boolean
            Return Me.IsNull(Me.tableJJyoho.ZeirituColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZeirituNull()
            Me(Me.tableJJyoho.ZeirituColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JJyohoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As JJyohoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As JJyohoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As JJyohoRow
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
