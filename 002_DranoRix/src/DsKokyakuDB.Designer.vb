'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsKokyakuDB"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsKokyakuDB
    Inherits Global.System.Data.DataSet
    
    Private tableKokyaku_Jyouhou As Kokyaku_JyouhouDataTable
    
    Private tableKokyaku_Syaryou As Kokyaku_SyaryouDataTable
    
    Private relationKokyaku_Jyouhou_Kokyaku_Syaryou As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Kokyaku_Jyouhou")) Is Nothing) Then
                MyBase.Tables.Add(New Kokyaku_JyouhouDataTable(ds.Tables("Kokyaku_Jyouhou")))
            End If
            If (Not (ds.Tables("Kokyaku_Syaryou")) Is Nothing) Then
                MyBase.Tables.Add(New Kokyaku_SyaryouDataTable(ds.Tables("Kokyaku_Syaryou")))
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
    Public ReadOnly Property Kokyaku_Jyouhou() As Kokyaku_JyouhouDataTable
        Get
            Return Me.tableKokyaku_Jyouhou
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kokyaku_Syaryou() As Kokyaku_SyaryouDataTable
        Get
            Return Me.tableKokyaku_Syaryou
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
        Dim cln As DsKokyakuDB = CType(MyBase.Clone,DsKokyakuDB)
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
            If (Not (ds.Tables("Kokyaku_Jyouhou")) Is Nothing) Then
                MyBase.Tables.Add(New Kokyaku_JyouhouDataTable(ds.Tables("Kokyaku_Jyouhou")))
            End If
            If (Not (ds.Tables("Kokyaku_Syaryou")) Is Nothing) Then
                MyBase.Tables.Add(New Kokyaku_SyaryouDataTable(ds.Tables("Kokyaku_Syaryou")))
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
        Me.tableKokyaku_Jyouhou = CType(MyBase.Tables("Kokyaku_Jyouhou"),Kokyaku_JyouhouDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKokyaku_Jyouhou) Is Nothing) Then
                Me.tableKokyaku_Jyouhou.InitVars
            End If
        End If
        Me.tableKokyaku_Syaryou = CType(MyBase.Tables("Kokyaku_Syaryou"),Kokyaku_SyaryouDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKokyaku_Syaryou) Is Nothing) Then
                Me.tableKokyaku_Syaryou.InitVars
            End If
        End If
        Me.relationKokyaku_Jyouhou_Kokyaku_Syaryou = Me.Relations("Kokyaku_Jyouhou_Kokyaku_Syaryou")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsKokyakuDB"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/KokyakuDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKokyaku_Jyouhou = New Kokyaku_JyouhouDataTable()
        MyBase.Tables.Add(Me.tableKokyaku_Jyouhou)
        Me.tableKokyaku_Syaryou = New Kokyaku_SyaryouDataTable()
        MyBase.Tables.Add(Me.tableKokyaku_Syaryou)
        Me.relationKokyaku_Jyouhou_Kokyaku_Syaryou = New Global.System.Data.DataRelation("Kokyaku_Jyouhou_Kokyaku_Syaryou", New Global.System.Data.DataColumn() {Me.tableKokyaku_Jyouhou.KNoColumn}, New Global.System.Data.DataColumn() {Me.tableKokyaku_Syaryou.KNoColumn}, false)
        Me.Relations.Add(Me.relationKokyaku_Jyouhou_Kokyaku_Syaryou)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKokyaku_Jyouhou() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKokyaku_Syaryou() As Boolean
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
        Dim ds As DsKokyakuDB = New DsKokyakuDB()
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
    Public Delegate Sub Kokyaku_JyouhouRowChangeEventHandler(ByVal sender As Object, ByVal e As Kokyaku_JyouhouRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub Kokyaku_SyaryouRowChangeEventHandler(ByVal sender As Object, ByVal e As Kokyaku_SyaryouRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Kokyaku_JyouhouDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKNo As Global.System.Data.DataColumn
        
        Private columnKaisyaN As Global.System.Data.DataColumn
        
        Private columnKaisyaPost As Global.System.Data.DataColumn
        
        Private columnKaisyaJ1 As Global.System.Data.DataColumn
        
        Private columnKaisyaJ2 As Global.System.Data.DataColumn
        
        Private columnKaisyaTEL As Global.System.Data.DataColumn
        
        Private columnKaisyaFAX As Global.System.Data.DataColumn
        
        Private columnKaisyaCell As Global.System.Data.DataColumn
        
        Private columnNamae As Global.System.Data.DataColumn
        
        Private columnPost As Global.System.Data.DataColumn
        
        Private columnJyusyo1 As Global.System.Data.DataColumn
        
        Private columnJyusyo2 As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnKKubun As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kokyaku_Jyouhou"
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
        Public ReadOnly Property KNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKNo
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
        Public ReadOnly Property KaisyaTELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KaisyaCellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NamaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamae
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost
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
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KKubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKKubun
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kokyaku_JyouhouRow
            Get
                Return CType(Me.Rows(index),Kokyaku_JyouhouRow)
            End Get
        End Property
        
        Public Event Kokyaku_JyouhouRowChanging As Kokyaku_JyouhouRowChangeEventHandler
        
        Public Event Kokyaku_JyouhouRowChanged As Kokyaku_JyouhouRowChangeEventHandler
        
        Public Event Kokyaku_JyouhouRowDeleting As Kokyaku_JyouhouRowChangeEventHandler
        
        Public Event Kokyaku_JyouhouRowDeleted As Kokyaku_JyouhouRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKokyaku_JyouhouRow(ByVal row As Kokyaku_JyouhouRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKokyaku_JyouhouRow( _
                    ByVal KNo As Double,  _
                    ByVal KaisyaN As String,  _
                    ByVal KaisyaPost As String,  _
                    ByVal KaisyaJ1 As String,  _
                    ByVal KaisyaJ2 As String,  _
                    ByVal KaisyaTEL As String,  _
                    ByVal KaisyaFAX As String,  _
                    ByVal KaisyaCell As String,  _
                    ByVal Namae As String,  _
                    ByVal Post As String,  _
                    ByVal Jyusyo1 As String,  _
                    ByVal Jyusyo2 As String,  _
                    ByVal TEL As String,  _
                    ByVal FAX As String,  _
                    ByVal Cell As String,  _
                    ByVal KKubun As Boolean,  _
                    ByVal Memo As String) As Kokyaku_JyouhouRow
            Dim rowKokyaku_JyouhouRow As Kokyaku_JyouhouRow = CType(Me.NewRow,Kokyaku_JyouhouRow)
            Dim columnValuesArray() As Object = New Object() {KNo, KaisyaN, KaisyaPost, KaisyaJ1, KaisyaJ2, KaisyaTEL, KaisyaFAX, KaisyaCell, Namae, Post, Jyusyo1, Jyusyo2, TEL, FAX, Cell, KKubun, Memo}
            rowKokyaku_JyouhouRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKokyaku_JyouhouRow)
            Return rowKokyaku_JyouhouRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKNo(ByVal KNo As Double) As Kokyaku_JyouhouRow
            Return CType(Me.Rows.Find(New Object() {KNo}),Kokyaku_JyouhouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Kokyaku_JyouhouDataTable = CType(MyBase.Clone,Kokyaku_JyouhouDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Kokyaku_JyouhouDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKNo = MyBase.Columns("KNo")
            Me.columnKaisyaN = MyBase.Columns("KaisyaN")
            Me.columnKaisyaPost = MyBase.Columns("KaisyaPost")
            Me.columnKaisyaJ1 = MyBase.Columns("KaisyaJ1")
            Me.columnKaisyaJ2 = MyBase.Columns("KaisyaJ2")
            Me.columnKaisyaTEL = MyBase.Columns("KaisyaTEL")
            Me.columnKaisyaFAX = MyBase.Columns("KaisyaFAX")
            Me.columnKaisyaCell = MyBase.Columns("KaisyaCell")
            Me.columnNamae = MyBase.Columns("Namae")
            Me.columnPost = MyBase.Columns("Post")
            Me.columnJyusyo1 = MyBase.Columns("Jyusyo1")
            Me.columnJyusyo2 = MyBase.Columns("Jyusyo2")
            Me.columnTEL = MyBase.Columns("TEL")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnKKubun = MyBase.Columns("KKubun")
            Me.columnMemo = MyBase.Columns("Memo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKNo = New Global.System.Data.DataColumn("KNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNo)
            Me.columnKaisyaN = New Global.System.Data.DataColumn("KaisyaN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaN)
            Me.columnKaisyaPost = New Global.System.Data.DataColumn("KaisyaPost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaPost)
            Me.columnKaisyaJ1 = New Global.System.Data.DataColumn("KaisyaJ1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaJ1)
            Me.columnKaisyaJ2 = New Global.System.Data.DataColumn("KaisyaJ2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaJ2)
            Me.columnKaisyaTEL = New Global.System.Data.DataColumn("KaisyaTEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaTEL)
            Me.columnKaisyaFAX = New Global.System.Data.DataColumn("KaisyaFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaFAX)
            Me.columnKaisyaCell = New Global.System.Data.DataColumn("KaisyaCell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaCell)
            Me.columnNamae = New Global.System.Data.DataColumn("Namae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamae)
            Me.columnPost = New Global.System.Data.DataColumn("Post", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost)
            Me.columnJyusyo1 = New Global.System.Data.DataColumn("Jyusyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyusyo1)
            Me.columnJyusyo2 = New Global.System.Data.DataColumn("Jyusyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyusyo2)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnKKubun = New Global.System.Data.DataColumn("KKubun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKubun)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKNo}, true))
            Me.columnKNo.AllowDBNull = false
            Me.columnKNo.Unique = true
            Me.columnKaisyaN.MaxLength = 255
            Me.columnKaisyaPost.MaxLength = 255
            Me.columnKaisyaJ1.MaxLength = 255
            Me.columnKaisyaJ2.MaxLength = 255
            Me.columnKaisyaTEL.MaxLength = 255
            Me.columnKaisyaFAX.MaxLength = 255
            Me.columnKaisyaCell.MaxLength = 255
            Me.columnNamae.MaxLength = 255
            Me.columnPost.MaxLength = 255
            Me.columnJyusyo1.MaxLength = 255
            Me.columnJyusyo2.MaxLength = 255
            Me.columnTEL.MaxLength = 255
            Me.columnFAX.MaxLength = 255
            Me.columnCell.MaxLength = 255
            Me.columnMemo.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKokyaku_JyouhouRow() As Kokyaku_JyouhouRow
            Return CType(Me.NewRow,Kokyaku_JyouhouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Kokyaku_JyouhouRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Kokyaku_JyouhouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Kokyaku_JyouhouRowChanged(Me, New Kokyaku_JyouhouRowChangeEvent(CType(e.Row,Kokyaku_JyouhouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Kokyaku_JyouhouRowChanging(Me, New Kokyaku_JyouhouRowChangeEvent(CType(e.Row,Kokyaku_JyouhouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Kokyaku_JyouhouRowDeleted(Me, New Kokyaku_JyouhouRowChangeEvent(CType(e.Row,Kokyaku_JyouhouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Kokyaku_JyouhouRowDeleting(Me, New Kokyaku_JyouhouRowChangeEvent(CType(e.Row,Kokyaku_JyouhouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKokyaku_JyouhouRow(ByVal row As Kokyaku_JyouhouRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsKokyakuDB = New DsKokyakuDB()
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
            attribute2.FixedValue = "Kokyaku_JyouhouDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Kokyaku_SyaryouDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSNo As Global.System.Data.DataColumn
        
        Private columnKNo As Global.System.Data.DataColumn
        
        Private columnSyonendo As Global.System.Data.DataColumn
        
        Private columnKatasiki As Global.System.Data.DataColumn
        
        Private columnSyataiNo As Global.System.Data.DataColumn
        
        Private columnMeka As Global.System.Data.DataColumn
        
        Private columnSyamei As Global.System.Data.DataColumn
        
        Private columnTouroku As Global.System.Data.DataColumn
        
        Private columnEg As Global.System.Data.DataColumn
        
        Private columnSyajyu As Global.System.Data.DataColumn
        
        Private columnKataSitei As Global.System.Data.DataColumn
        
        Private columnRuibetu As Global.System.Data.DataColumn
        
        Private columnYuko As Global.System.Data.DataColumn
        
        Private columnIroNo As Global.System.Data.DataColumn
        
        Private columnIroSyurui As Global.System.Data.DataColumn
        
        Private columnKoukinou As Global.System.Data.DataColumn
        
        Private columnBikou As Global.System.Data.DataColumn
        
        Private columnNyuDay As Global.System.Data.DataColumn
        
        Private columnSoukou As Global.System.Data.DataColumn
        
        Private columndat_Maka As Global.System.Data.DataColumn
        
        Private columnsD_Maka As Global.System.Data.DataColumn
        
        Private columndat_Syasyu As Global.System.Data.DataColumn
        
        Private columnsD_Syasyu As Global.System.Data.DataColumn
        
        Private columnsD_Syaryou As Global.System.Data.DataColumn
        
        Private columnsD_SyaryouID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kokyaku_Syaryou"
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
        Public ReadOnly Property SNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyonendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyonendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KatasikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKatasiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyataiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyataiNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MekaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyameiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyamei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TourokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTouroku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyajyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyajyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KataSiteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKataSitei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RuibetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuibetu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYuko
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
        Public ReadOnly Property KoukinouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoukinou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BikouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBikou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NyuDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyuDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoukouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoukou
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dat_MakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndat_Maka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sD_MakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsD_Maka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dat_SyasyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndat_Syasyu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sD_SyasyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsD_Syasyu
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kokyaku_SyaryouRow
            Get
                Return CType(Me.Rows(index),Kokyaku_SyaryouRow)
            End Get
        End Property
        
        Public Event Kokyaku_SyaryouRowChanging As Kokyaku_SyaryouRowChangeEventHandler
        
        Public Event Kokyaku_SyaryouRowChanged As Kokyaku_SyaryouRowChangeEventHandler
        
        Public Event Kokyaku_SyaryouRowDeleting As Kokyaku_SyaryouRowChangeEventHandler
        
        Public Event Kokyaku_SyaryouRowDeleted As Kokyaku_SyaryouRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKokyaku_SyaryouRow(ByVal row As Kokyaku_SyaryouRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKokyaku_SyaryouRow( _
                    ByVal SNo As Double,  _
                    ByVal parentKokyaku_JyouhouRowByKokyaku_Jyouhou_Kokyaku_Syaryou As Kokyaku_JyouhouRow,  _
                    ByVal Syonendo As String,  _
                    ByVal Katasiki As String,  _
                    ByVal SyataiNo As String,  _
                    ByVal Meka As String,  _
                    ByVal Syamei As String,  _
                    ByVal Touroku As String,  _
                    ByVal Eg As String,  _
                    ByVal Syajyu As Double,  _
                    ByVal KataSitei As String,  _
                    ByVal Ruibetu As String,  _
                    ByVal Yuko As Date,  _
                    ByVal IroNo As String,  _
                    ByVal IroSyurui As String,  _
                    ByVal Koukinou As String,  _
                    ByVal Bikou As String,  _
                    ByVal NyuDay As Date,  _
                    ByVal Soukou As Double,  _
                    ByVal dat_Maka As String,  _
                    ByVal sD_Maka As String,  _
                    ByVal dat_Syasyu As String,  _
                    ByVal sD_Syasyu As String,  _
                    ByVal sD_Syaryou As String,  _
                    ByVal sD_SyaryouID As String) As Kokyaku_SyaryouRow
            Dim rowKokyaku_SyaryouRow As Kokyaku_SyaryouRow = CType(Me.NewRow,Kokyaku_SyaryouRow)
            Dim columnValuesArray() As Object = New Object() {SNo, Nothing, Syonendo, Katasiki, SyataiNo, Meka, Syamei, Touroku, Eg, Syajyu, KataSitei, Ruibetu, Yuko, IroNo, IroSyurui, Koukinou, Bikou, NyuDay, Soukou, dat_Maka, sD_Maka, dat_Syasyu, sD_Syasyu, sD_Syaryou, sD_SyaryouID}
            If (Not (parentKokyaku_JyouhouRowByKokyaku_Jyouhou_Kokyaku_Syaryou) Is Nothing) Then
                columnValuesArray(1) = parentKokyaku_JyouhouRowByKokyaku_Jyouhou_Kokyaku_Syaryou(0)
            End If
            rowKokyaku_SyaryouRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKokyaku_SyaryouRow)
            Return rowKokyaku_SyaryouRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySNo(ByVal SNo As Double) As Kokyaku_SyaryouRow
            Return CType(Me.Rows.Find(New Object() {SNo}),Kokyaku_SyaryouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Kokyaku_SyaryouDataTable = CType(MyBase.Clone,Kokyaku_SyaryouDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Kokyaku_SyaryouDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSNo = MyBase.Columns("SNo")
            Me.columnKNo = MyBase.Columns("KNo")
            Me.columnSyonendo = MyBase.Columns("Syonendo")
            Me.columnKatasiki = MyBase.Columns("Katasiki")
            Me.columnSyataiNo = MyBase.Columns("SyataiNo")
            Me.columnMeka = MyBase.Columns("Meka")
            Me.columnSyamei = MyBase.Columns("Syamei")
            Me.columnTouroku = MyBase.Columns("Touroku")
            Me.columnEg = MyBase.Columns("Eg")
            Me.columnSyajyu = MyBase.Columns("Syajyu")
            Me.columnKataSitei = MyBase.Columns("KataSitei")
            Me.columnRuibetu = MyBase.Columns("Ruibetu")
            Me.columnYuko = MyBase.Columns("Yuko")
            Me.columnIroNo = MyBase.Columns("IroNo")
            Me.columnIroSyurui = MyBase.Columns("IroSyurui")
            Me.columnKoukinou = MyBase.Columns("Koukinou")
            Me.columnBikou = MyBase.Columns("Bikou")
            Me.columnNyuDay = MyBase.Columns("NyuDay")
            Me.columnSoukou = MyBase.Columns("Soukou")
            Me.columndat_Maka = MyBase.Columns("dat_Maka")
            Me.columnsD_Maka = MyBase.Columns("sD_Maka")
            Me.columndat_Syasyu = MyBase.Columns("dat_Syasyu")
            Me.columnsD_Syasyu = MyBase.Columns("sD_Syasyu")
            Me.columnsD_Syaryou = MyBase.Columns("sD_Syaryou")
            Me.columnsD_SyaryouID = MyBase.Columns("sD_SyaryouID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSNo = New Global.System.Data.DataColumn("SNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNo)
            Me.columnKNo = New Global.System.Data.DataColumn("KNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNo)
            Me.columnSyonendo = New Global.System.Data.DataColumn("Syonendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyonendo)
            Me.columnKatasiki = New Global.System.Data.DataColumn("Katasiki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKatasiki)
            Me.columnSyataiNo = New Global.System.Data.DataColumn("SyataiNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyataiNo)
            Me.columnMeka = New Global.System.Data.DataColumn("Meka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeka)
            Me.columnSyamei = New Global.System.Data.DataColumn("Syamei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyamei)
            Me.columnTouroku = New Global.System.Data.DataColumn("Touroku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTouroku)
            Me.columnEg = New Global.System.Data.DataColumn("Eg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEg)
            Me.columnSyajyu = New Global.System.Data.DataColumn("Syajyu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyajyu)
            Me.columnKataSitei = New Global.System.Data.DataColumn("KataSitei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKataSitei)
            Me.columnRuibetu = New Global.System.Data.DataColumn("Ruibetu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuibetu)
            Me.columnYuko = New Global.System.Data.DataColumn("Yuko", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYuko)
            Me.columnIroNo = New Global.System.Data.DataColumn("IroNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroNo)
            Me.columnIroSyurui = New Global.System.Data.DataColumn("IroSyurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroSyurui)
            Me.columnKoukinou = New Global.System.Data.DataColumn("Koukinou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoukinou)
            Me.columnBikou = New Global.System.Data.DataColumn("Bikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBikou)
            Me.columnNyuDay = New Global.System.Data.DataColumn("NyuDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyuDay)
            Me.columnSoukou = New Global.System.Data.DataColumn("Soukou", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoukou)
            Me.columndat_Maka = New Global.System.Data.DataColumn("dat_Maka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat_Maka)
            Me.columnsD_Maka = New Global.System.Data.DataColumn("sD_Maka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsD_Maka)
            Me.columndat_Syasyu = New Global.System.Data.DataColumn("dat_Syasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat_Syasyu)
            Me.columnsD_Syasyu = New Global.System.Data.DataColumn("sD_Syasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsD_Syasyu)
            Me.columnsD_Syaryou = New Global.System.Data.DataColumn("sD_Syaryou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsD_Syaryou)
            Me.columnsD_SyaryouID = New Global.System.Data.DataColumn("sD_SyaryouID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsD_SyaryouID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSNo}, true))
            Me.columnSNo.AllowDBNull = false
            Me.columnSNo.Unique = true
            Me.columnSyonendo.MaxLength = 255
            Me.columnKatasiki.MaxLength = 255
            Me.columnSyataiNo.MaxLength = 255
            Me.columnMeka.MaxLength = 255
            Me.columnSyamei.MaxLength = 255
            Me.columnTouroku.MaxLength = 255
            Me.columnEg.MaxLength = 255
            Me.columnKataSitei.MaxLength = 255
            Me.columnRuibetu.MaxLength = 255
            Me.columnIroNo.MaxLength = 255
            Me.columnIroSyurui.MaxLength = 255
            Me.columnKoukinou.MaxLength = 255
            Me.columnBikou.MaxLength = 255
            Me.columndat_Maka.MaxLength = 25
            Me.columnsD_Maka.MaxLength = 50
            Me.columndat_Syasyu.MaxLength = 25
            Me.columnsD_Syasyu.MaxLength = 50
            Me.columnsD_Syaryou.MaxLength = 50
            Me.columnsD_SyaryouID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKokyaku_SyaryouRow() As Kokyaku_SyaryouRow
            Return CType(Me.NewRow,Kokyaku_SyaryouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Kokyaku_SyaryouRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Kokyaku_SyaryouRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Kokyaku_SyaryouRowChanged(Me, New Kokyaku_SyaryouRowChangeEvent(CType(e.Row,Kokyaku_SyaryouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Kokyaku_SyaryouRowChanging(Me, New Kokyaku_SyaryouRowChangeEvent(CType(e.Row,Kokyaku_SyaryouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Kokyaku_SyaryouRowDeleted(Me, New Kokyaku_SyaryouRowChangeEvent(CType(e.Row,Kokyaku_SyaryouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Kokyaku_SyaryouRowDeleting(Me, New Kokyaku_SyaryouRowChangeEvent(CType(e.Row,Kokyaku_SyaryouRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKokyaku_SyaryouRow(ByVal row As Kokyaku_SyaryouRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsKokyakuDB = New DsKokyakuDB()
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
            attribute2.FixedValue = "Kokyaku_SyaryouDataTable"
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
    Public Class Kokyaku_JyouhouRow
        Inherits Global.System.Data.DataRow
        
        Private tableKokyaku_Jyouhou As Kokyaku_JyouhouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKokyaku_Jyouhou = CType(Me.Table,Kokyaku_JyouhouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KNo() As Double
            Get
                Return CType(Me(Me.tableKokyaku_Jyouhou.KNoColumn),Double)
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.KaisyaNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'KaisyaN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KaisyaNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaPost() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.KaisyaPostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'KaisyaPost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KaisyaPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaJ1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.KaisyaJ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'KaisyaJ1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KaisyaJ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaJ2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.KaisyaJ2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'KaisyaJ2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KaisyaJ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaTEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.KaisyaTELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'KaisyaTEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KaisyaTELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.KaisyaFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'KaisyaFAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KaisyaFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaCell() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.KaisyaCellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'KaisyaCell' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KaisyaCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Namae() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.NamaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'Namae' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.NamaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.PostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'Post' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.Jyusyo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'Jyusyo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.Jyusyo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.Jyusyo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'Jyusyo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.Jyusyo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'FAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'Cell' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.CellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KKubun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.KKubunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'KKubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KKubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Jyouhou.MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Jyouhou' にある列 'Memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaNNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaNNull()
            Me(Me.tableKokyaku_Jyouhou.KaisyaNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaPostNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaPostNull()
            Me(Me.tableKokyaku_Jyouhou.KaisyaPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaJ1Null() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaJ1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaJ1Null()
            Me(Me.tableKokyaku_Jyouhou.KaisyaJ1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaJ2Null() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaJ2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaJ2Null()
            Me(Me.tableKokyaku_Jyouhou.KaisyaJ2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaTELNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaTELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaTELNull()
            Me(Me.tableKokyaku_Jyouhou.KaisyaTELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaFAXNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaFAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaFAXNull()
            Me(Me.tableKokyaku_Jyouhou.KaisyaFAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaCellNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaCellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaCellNull()
            Me(Me.tableKokyaku_Jyouhou.KaisyaCellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNamaeNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.NamaeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNamaeNull()
            Me(Me.tableKokyaku_Jyouhou.NamaeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.PostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostNull()
            Me(Me.tableKokyaku_Jyouhou.PostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyo1Null() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.Jyusyo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyo1Null()
            Me(Me.tableKokyaku_Jyouhou.Jyusyo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyo2Null() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.Jyusyo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyo2Null()
            Me(Me.tableKokyaku_Jyouhou.Jyusyo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tableKokyaku_Jyouhou.TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableKokyaku_Jyouhou.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.CellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellNull()
            Me(Me.tableKokyaku_Jyouhou.CellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKKubunNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KKubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKKubunNull()
            Me(Me.tableKokyaku_Jyouhou.KKubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemoNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.MemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemoNull()
            Me(Me.tableKokyaku_Jyouhou.MemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetKokyaku_SyaryouRows() As Kokyaku_SyaryouRow()
            If (Me.Table.ChildRelations("Kokyaku_Jyouhou_Kokyaku_Syaryou") Is Nothing) Then
                Return New Kokyaku_SyaryouRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Kokyaku_Jyouhou_Kokyaku_Syaryou")),Kokyaku_SyaryouRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Kokyaku_SyaryouRow
        Inherits Global.System.Data.DataRow
        
        Private tableKokyaku_Syaryou As Kokyaku_SyaryouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKokyaku_Syaryou = CType(Me.Table,Kokyaku_SyaryouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNo() As Double
            Get
                Return CType(Me(Me.tableKokyaku_Syaryou.SNoColumn),Double)
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.SNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KNo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.KNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'KNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.KNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syonendo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.SyonendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Syonendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.SyonendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Katasiki() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.KatasikiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Katasiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.KatasikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyataiNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.SyataiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'SyataiNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.SyataiNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meka() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.MekaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Meka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.MekaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syamei() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.SyameiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Syamei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.SyameiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Touroku() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.TourokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Touroku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.TourokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eg() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.EgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Eg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.EgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syajyu() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.SyajyuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Syajyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.SyajyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KataSitei() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.KataSiteiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'KataSitei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.KataSiteiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ruibetu() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.RuibetuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Ruibetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.RuibetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yuko() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.YukoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Yuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.YukoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.IroNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'IroNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.IroNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroSyurui() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.IroSyuruiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'IroSyurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.IroSyuruiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koukinou() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.KoukinouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Koukinou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.KoukinouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bikou() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.BikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.BikouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NyuDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.NyuDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'NyuDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.NyuDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soukou() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.SoukouColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'Soukou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.SoukouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dat_Maka() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.dat_MakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'dat_Maka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.dat_MakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sD_Maka() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.sD_MakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'sD_Maka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.sD_MakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dat_Syasyu() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.dat_SyasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'dat_Syasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.dat_SyasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sD_Syasyu() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.sD_SyasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'sD_Syasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.sD_SyasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sD_Syaryou() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.sD_SyaryouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'sD_Syaryou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.sD_SyaryouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sD_SyaryouID() As String
            Get
                Try 
                    Return CType(Me(Me.tableKokyaku_Syaryou.sD_SyaryouIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kokyaku_Syaryou' にある列 'sD_SyaryouID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKokyaku_Syaryou.sD_SyaryouIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kokyaku_JyouhouRow() As Kokyaku_JyouhouRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Kokyaku_Jyouhou_Kokyaku_Syaryou")),Kokyaku_JyouhouRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Kokyaku_Jyouhou_Kokyaku_Syaryou"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKNoNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.KNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKNoNull()
            Me(Me.tableKokyaku_Syaryou.KNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyonendoNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.SyonendoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyonendoNull()
            Me(Me.tableKokyaku_Syaryou.SyonendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKatasikiNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.KatasikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKatasikiNull()
            Me(Me.tableKokyaku_Syaryou.KatasikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyataiNoNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.SyataiNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyataiNoNull()
            Me(Me.tableKokyaku_Syaryou.SyataiNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMekaNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.MekaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMekaNull()
            Me(Me.tableKokyaku_Syaryou.MekaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyameiNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.SyameiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyameiNull()
            Me(Me.tableKokyaku_Syaryou.SyameiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourokuNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.TourokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourokuNull()
            Me(Me.tableKokyaku_Syaryou.TourokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEgNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.EgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEgNull()
            Me(Me.tableKokyaku_Syaryou.EgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyajyuNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.SyajyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyajyuNull()
            Me(Me.tableKokyaku_Syaryou.SyajyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKataSiteiNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.KataSiteiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKataSiteiNull()
            Me(Me.tableKokyaku_Syaryou.KataSiteiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRuibetuNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.RuibetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRuibetuNull()
            Me(Me.tableKokyaku_Syaryou.RuibetuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYukoNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.YukoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYukoNull()
            Me(Me.tableKokyaku_Syaryou.YukoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroNoNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.IroNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroNoNull()
            Me(Me.tableKokyaku_Syaryou.IroNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroSyuruiNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.IroSyuruiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroSyuruiNull()
            Me(Me.tableKokyaku_Syaryou.IroSyuruiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoukinouNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.KoukinouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoukinouNull()
            Me(Me.tableKokyaku_Syaryou.KoukinouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBikouNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.BikouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBikouNull()
            Me(Me.tableKokyaku_Syaryou.BikouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNyuDayNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.NyuDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNyuDayNull()
            Me(Me.tableKokyaku_Syaryou.NyuDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoukouNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.SoukouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoukouNull()
            Me(Me.tableKokyaku_Syaryou.SoukouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdat_MakaNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.dat_MakaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdat_MakaNull()
            Me(Me.tableKokyaku_Syaryou.dat_MakaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssD_MakaNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.sD_MakaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsD_MakaNull()
            Me(Me.tableKokyaku_Syaryou.sD_MakaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdat_SyasyuNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.dat_SyasyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdat_SyasyuNull()
            Me(Me.tableKokyaku_Syaryou.dat_SyasyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssD_SyasyuNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.sD_SyasyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsD_SyasyuNull()
            Me(Me.tableKokyaku_Syaryou.sD_SyasyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssD_SyaryouNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.sD_SyaryouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsD_SyaryouNull()
            Me(Me.tableKokyaku_Syaryou.sD_SyaryouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssD_SyaryouIDNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Syaryou.sD_SyaryouIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsD_SyaryouIDNull()
            Me(Me.tableKokyaku_Syaryou.sD_SyaryouIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Kokyaku_JyouhouRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Kokyaku_JyouhouRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Kokyaku_JyouhouRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Kokyaku_JyouhouRow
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
    Public Class Kokyaku_SyaryouRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Kokyaku_SyaryouRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Kokyaku_SyaryouRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Kokyaku_SyaryouRow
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
