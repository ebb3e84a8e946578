'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsKJ"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsKJ
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_KJ As tbl_KJDataTable
    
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
            If (Not (ds.Tables("tbl_KJ")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_KJDataTable(ds.Tables("tbl_KJ")))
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
    Public ReadOnly Property tbl_KJ() As tbl_KJDataTable
        Get
            Return Me.tabletbl_KJ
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
            Me._schemaSerializationMode = Value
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
        Dim cln As DsKJ = CType(MyBase.Clone,DsKJ)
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
            If (Not (ds.Tables("tbl_KJ")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_KJDataTable(ds.Tables("tbl_KJ")))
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
        Me.tabletbl_KJ = CType(MyBase.Tables("tbl_KJ"),tbl_KJDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_KJ) Is Nothing) Then
                Me.tabletbl_KJ.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsKJ"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsKJ.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_KJ = New tbl_KJDataTable()
        MyBase.Tables.Add(Me.tabletbl_KJ)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_KJ() As Boolean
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
        Dim ds As DsKJ = New DsKJ()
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
    
    Public Delegate Sub tbl_KJRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_KJRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tbl_KJDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBikou As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columndat_Maka As Global.System.Data.DataColumn
        
        Private columndat_Syasyu As Global.System.Data.DataColumn
        
        Private columnEg As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnIroNo As Global.System.Data.DataColumn
        
        Private columnIroSyurui As Global.System.Data.DataColumn
        
        Private columnJyusyo1 As Global.System.Data.DataColumn
        
        Private columnJyusyo2 As Global.System.Data.DataColumn
        
        Private columnKaisyaCell As Global.System.Data.DataColumn
        
        Private columnKaisyaFAX As Global.System.Data.DataColumn
        
        Private columnKaisyaJ1 As Global.System.Data.DataColumn
        
        Private columnKaisyaJ2 As Global.System.Data.DataColumn
        
        Private columnKaisyaN As Global.System.Data.DataColumn
        
        Private columnKaisyaPost As Global.System.Data.DataColumn
        
        Private columnKaisyaTEL As Global.System.Data.DataColumn
        
        Private columnKatasiki As Global.System.Data.DataColumn
        
        Private columnKataSitei As Global.System.Data.DataColumn
        
        Private columnKJNo As Global.System.Data.DataColumn
        
        Private columnKKubun As Global.System.Data.DataColumn
        
        Private columnKNo As Global.System.Data.DataColumn
        
        Private columnKoukinou As Global.System.Data.DataColumn
        
        Private columnKS As Global.System.Data.DataColumn
        
        Private columnMeka As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        Private columnNamae As Global.System.Data.DataColumn
        
        Private columnNyuDay As Global.System.Data.DataColumn
        
        Private columnPost As Global.System.Data.DataColumn
        
        Private columnRuibetu As Global.System.Data.DataColumn
        
        Private columnsD_Maka As Global.System.Data.DataColumn
        
        Private columnsD_Syasyu As Global.System.Data.DataColumn
        
        Private columnSNo As Global.System.Data.DataColumn
        
        Private columnSoukou As Global.System.Data.DataColumn
        
        Private columnSyajyu As Global.System.Data.DataColumn
        
        Private columnSyamei As Global.System.Data.DataColumn
        
        Private columnSyataiNo As Global.System.Data.DataColumn
        
        Private columnSyonendo As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
        Private columnTouroku As Global.System.Data.DataColumn
        
        Private columnYuko As Global.System.Data.DataColumn
        
        Private columnsD_Syaryou As Global.System.Data.DataColumn
        
        Private columnsD_SyaryouID As Global.System.Data.DataColumn
        
        Private columnKDPNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_KJ"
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
        Public ReadOnly Property BikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dat_MakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndat_Maka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dat_SyasyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndat_Syasyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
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
        Public ReadOnly Property Jyusyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyusyo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Jyusyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyusyo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaCellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaJ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaJ1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaJ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaJ2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KatasikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKatasiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KataSiteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKataSitei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KJNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKJNo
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
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NamaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamae
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NyuDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyuDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RuibetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuibetu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sD_MakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsD_Maka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sD_SyasyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsD_Syasyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoukouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoukou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyajyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyajyu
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
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TourokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTouroku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYuko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sD_SyaryouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsD_Syaryou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sD_SyaryouIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsD_SyaryouID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KDPNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDPNo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_KJRow
            Get
                Return CType(Me.Rows(index),tbl_KJRow)
            End Get
        End Property
        
        Public Event tbl_KJRowChanging As tbl_KJRowChangeEventHandler
        
        Public Event tbl_KJRowChanged As tbl_KJRowChangeEventHandler
        
        Public Event tbl_KJRowDeleting As tbl_KJRowChangeEventHandler
        
        Public Event tbl_KJRowDeleted As tbl_KJRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_KJRow(ByVal row As tbl_KJRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_KJRow( _
                    ByVal Bikou As String,  _
                    ByVal Cell As String,  _
                    ByVal dat_Maka As String,  _
                    ByVal dat_Syasyu As String,  _
                    ByVal Eg As String,  _
                    ByVal FAX As String,  _
                    ByVal IroNo As String,  _
                    ByVal IroSyurui As String,  _
                    ByVal Jyusyo1 As String,  _
                    ByVal Jyusyo2 As String,  _
                    ByVal KaisyaCell As String,  _
                    ByVal KaisyaFAX As String,  _
                    ByVal KaisyaJ1 As String,  _
                    ByVal KaisyaJ2 As String,  _
                    ByVal KaisyaN As String,  _
                    ByVal KaisyaPost As String,  _
                    ByVal KaisyaTEL As String,  _
                    ByVal Katasiki As String,  _
                    ByVal KataSitei As String,  _
                    ByVal KJNo As Double,  _
                    ByVal KKubun As Boolean,  _
                    ByVal KNo As Double,  _
                    ByVal Koukinou As String,  _
                    ByVal KS As String,  _
                    ByVal Meka As String,  _
                    ByVal Memo As String,  _
                    ByVal Namae As String,  _
                    ByVal NyuDay As Date,  _
                    ByVal Post As String,  _
                    ByVal Ruibetu As String,  _
                    ByVal sD_Maka As String,  _
                    ByVal sD_Syasyu As String,  _
                    ByVal SNo As Double,  _
                    ByVal Soukou As Double,  _
                    ByVal Syajyu As Double,  _
                    ByVal Syamei As String,  _
                    ByVal SyataiNo As String,  _
                    ByVal Syonendo As String,  _
                    ByVal TEL As String,  _
                    ByVal Touroku As String,  _
                    ByVal Yuko As Date,  _
                    ByVal sD_Syaryou As String,  _
                    ByVal sD_SyaryouID As String,  _
                    ByVal KDPNo As String) As tbl_KJRow
            Dim row1 As tbl_KJRow = CType(Me.NewRow,tbl_KJRow)
            Dim columnValuesArray() As Object = New Object() {Bikou, Cell, dat_Maka, dat_Syasyu, Eg, FAX, IroNo, IroSyurui, Jyusyo1, Jyusyo2, KaisyaCell, KaisyaFAX, KaisyaJ1, KaisyaJ2, KaisyaN, KaisyaPost, KaisyaTEL, Katasiki, KataSitei, KJNo, KKubun, KNo, Koukinou, KS, Meka, Memo, Namae, NyuDay, Post, Ruibetu, sD_Maka, sD_Syasyu, SNo, Soukou, Syajyu, Syamei, SyataiNo, Syonendo, TEL, Touroku, Yuko, sD_Syaryou, sD_SyaryouID, KDPNo}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKJNo(ByVal KJNo As Double) As tbl_KJRow
            Return CType(Me.Rows.Find(New Object() {KJNo}),tbl_KJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_KJDataTable = CType(MyBase.Clone,tbl_KJDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_KJDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBikou = MyBase.Columns("Bikou")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columndat_Maka = MyBase.Columns("dat_Maka")
            Me.columndat_Syasyu = MyBase.Columns("dat_Syasyu")
            Me.columnEg = MyBase.Columns("Eg")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnIroNo = MyBase.Columns("IroNo")
            Me.columnIroSyurui = MyBase.Columns("IroSyurui")
            Me.columnJyusyo1 = MyBase.Columns("Jyusyo1")
            Me.columnJyusyo2 = MyBase.Columns("Jyusyo2")
            Me.columnKaisyaCell = MyBase.Columns("KaisyaCell")
            Me.columnKaisyaFAX = MyBase.Columns("KaisyaFAX")
            Me.columnKaisyaJ1 = MyBase.Columns("KaisyaJ1")
            Me.columnKaisyaJ2 = MyBase.Columns("KaisyaJ2")
            Me.columnKaisyaN = MyBase.Columns("KaisyaN")
            Me.columnKaisyaPost = MyBase.Columns("KaisyaPost")
            Me.columnKaisyaTEL = MyBase.Columns("KaisyaTEL")
            Me.columnKatasiki = MyBase.Columns("Katasiki")
            Me.columnKataSitei = MyBase.Columns("KataSitei")
            Me.columnKJNo = MyBase.Columns("KJNo")
            Me.columnKKubun = MyBase.Columns("KKubun")
            Me.columnKNo = MyBase.Columns("KNo")
            Me.columnKoukinou = MyBase.Columns("Koukinou")
            Me.columnKS = MyBase.Columns("KS")
            Me.columnMeka = MyBase.Columns("Meka")
            Me.columnMemo = MyBase.Columns("Memo")
            Me.columnNamae = MyBase.Columns("Namae")
            Me.columnNyuDay = MyBase.Columns("NyuDay")
            Me.columnPost = MyBase.Columns("Post")
            Me.columnRuibetu = MyBase.Columns("Ruibetu")
            Me.columnsD_Maka = MyBase.Columns("sD_Maka")
            Me.columnsD_Syasyu = MyBase.Columns("sD_Syasyu")
            Me.columnSNo = MyBase.Columns("SNo")
            Me.columnSoukou = MyBase.Columns("Soukou")
            Me.columnSyajyu = MyBase.Columns("Syajyu")
            Me.columnSyamei = MyBase.Columns("Syamei")
            Me.columnSyataiNo = MyBase.Columns("SyataiNo")
            Me.columnSyonendo = MyBase.Columns("Syonendo")
            Me.columnTEL = MyBase.Columns("TEL")
            Me.columnTouroku = MyBase.Columns("Touroku")
            Me.columnYuko = MyBase.Columns("Yuko")
            Me.columnsD_Syaryou = MyBase.Columns("sD_Syaryou")
            Me.columnsD_SyaryouID = MyBase.Columns("sD_SyaryouID")
            Me.columnKDPNo = MyBase.Columns("KDPNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBikou = New Global.System.Data.DataColumn("Bikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBikou)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columndat_Maka = New Global.System.Data.DataColumn("dat_Maka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat_Maka)
            Me.columndat_Syasyu = New Global.System.Data.DataColumn("dat_Syasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat_Syasyu)
            Me.columnEg = New Global.System.Data.DataColumn("Eg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEg)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnIroNo = New Global.System.Data.DataColumn("IroNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroNo)
            Me.columnIroSyurui = New Global.System.Data.DataColumn("IroSyurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroSyurui)
            Me.columnJyusyo1 = New Global.System.Data.DataColumn("Jyusyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyusyo1)
            Me.columnJyusyo2 = New Global.System.Data.DataColumn("Jyusyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyusyo2)
            Me.columnKaisyaCell = New Global.System.Data.DataColumn("KaisyaCell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaCell)
            Me.columnKaisyaFAX = New Global.System.Data.DataColumn("KaisyaFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaFAX)
            Me.columnKaisyaJ1 = New Global.System.Data.DataColumn("KaisyaJ1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaJ1)
            Me.columnKaisyaJ2 = New Global.System.Data.DataColumn("KaisyaJ2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaJ2)
            Me.columnKaisyaN = New Global.System.Data.DataColumn("KaisyaN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaN)
            Me.columnKaisyaPost = New Global.System.Data.DataColumn("KaisyaPost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaPost)
            Me.columnKaisyaTEL = New Global.System.Data.DataColumn("KaisyaTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaTEL)
            Me.columnKatasiki = New Global.System.Data.DataColumn("Katasiki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKatasiki)
            Me.columnKataSitei = New Global.System.Data.DataColumn("KataSitei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKataSitei)
            Me.columnKJNo = New Global.System.Data.DataColumn("KJNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKJNo)
            Me.columnKKubun = New Global.System.Data.DataColumn("KKubun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKubun)
            Me.columnKNo = New Global.System.Data.DataColumn("KNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNo)
            Me.columnKoukinou = New Global.System.Data.DataColumn("Koukinou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoukinou)
            Me.columnKS = New Global.System.Data.DataColumn("KS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKS)
            Me.columnMeka = New Global.System.Data.DataColumn("Meka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeka)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.columnNamae = New Global.System.Data.DataColumn("Namae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamae)
            Me.columnNyuDay = New Global.System.Data.DataColumn("NyuDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyuDay)
            Me.columnPost = New Global.System.Data.DataColumn("Post", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost)
            Me.columnRuibetu = New Global.System.Data.DataColumn("Ruibetu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuibetu)
            Me.columnsD_Maka = New Global.System.Data.DataColumn("sD_Maka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsD_Maka)
            Me.columnsD_Syasyu = New Global.System.Data.DataColumn("sD_Syasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsD_Syasyu)
            Me.columnSNo = New Global.System.Data.DataColumn("SNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNo)
            Me.columnSoukou = New Global.System.Data.DataColumn("Soukou", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoukou)
            Me.columnSyajyu = New Global.System.Data.DataColumn("Syajyu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyajyu)
            Me.columnSyamei = New Global.System.Data.DataColumn("Syamei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyamei)
            Me.columnSyataiNo = New Global.System.Data.DataColumn("SyataiNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyataiNo)
            Me.columnSyonendo = New Global.System.Data.DataColumn("Syonendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyonendo)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.columnTouroku = New Global.System.Data.DataColumn("Touroku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTouroku)
            Me.columnYuko = New Global.System.Data.DataColumn("Yuko", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYuko)
            Me.columnsD_Syaryou = New Global.System.Data.DataColumn("sD_Syaryou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsD_Syaryou)
            Me.columnsD_SyaryouID = New Global.System.Data.DataColumn("sD_SyaryouID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsD_SyaryouID)
            Me.columnKDPNo = New Global.System.Data.DataColumn("KDPNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKJNo}, true))
            Me.columnKJNo.AllowDBNull = false
            Me.columnKJNo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_KJRow() As tbl_KJRow
            Return CType(Me.NewRow,tbl_KJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_KJRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_KJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_KJRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_KJRowChanged(Me, New tbl_KJRowChangeEvent(CType(e.Row,tbl_KJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_KJRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_KJRowChanging(Me, New tbl_KJRowChangeEvent(CType(e.Row,tbl_KJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_KJRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_KJRowDeleted(Me, New tbl_KJRowChangeEvent(CType(e.Row,tbl_KJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_KJRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_KJRowDeleting(Me, New tbl_KJRowChangeEvent(CType(e.Row,tbl_KJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_KJRow(ByVal row As tbl_KJRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsKJ = New DsKJ()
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
            attribute2.FixedValue = "tbl_KJDataTable"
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
    
End Class
