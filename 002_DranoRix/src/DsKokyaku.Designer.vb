'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsKokyaku"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DsKokyaku
    Inherits Global.System.Data.DataSet
    
    Private tableKokyaku_Jyouhou As Kokyaku_JyouhouDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Kokyaku_Jyouhou")) Is Nothing) Then
                MyBase.Tables.Add(New Kokyaku_JyouhouDataTable(ds.Tables("Kokyaku_Jyouhou")))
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
        Dim cln As DsKokyaku = CType(MyBase.Clone,DsKokyaku)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Kokyaku_Jyouhou")) Is Nothing) Then
                MyBase.Tables.Add(New Kokyaku_JyouhouDataTable(ds.Tables("Kokyaku_Jyouhou")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsKokyaku"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsKokyaku.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKokyaku_Jyouhou = New Kokyaku_JyouhouDataTable
        MyBase.Tables.Add(Me.tableKokyaku_Jyouhou)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKokyaku_Jyouhou() As Boolean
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
        Dim ds As DsKokyaku = New DsKokyaku
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    
    Public Delegate Sub Kokyaku_JyouhouRowChangeEventHandler(ByVal sender As Object, ByVal e As Kokyaku_JyouhouRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Kokyaku_JyouhouDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnJyusyo1 As Global.System.Data.DataColumn
        
        Private columnJyusyo2 As Global.System.Data.DataColumn
        
        Private columnKaisyaCell As Global.System.Data.DataColumn
        
        Private columnKaisyaFAX As Global.System.Data.DataColumn
        
        Private columnKaisyaJ1 As Global.System.Data.DataColumn
        
        Private columnKaisyaJ2 As Global.System.Data.DataColumn
        
        Private columnKaisyaN As Global.System.Data.DataColumn
        
        Private columnKaisyaPost As Global.System.Data.DataColumn
        
        Private columnKaisyaTEL As Global.System.Data.DataColumn
        
        Private columnKKubun As Global.System.Data.DataColumn
        
        Private columnKNo As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        Private columnNamae As Global.System.Data.DataColumn
        
        Private columnPost As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property CellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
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
        Public ReadOnly Property PostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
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
                    ByVal Cell As String,  _
                    ByVal FAX As String,  _
                    ByVal Jyusyo1 As String,  _
                    ByVal Jyusyo2 As String,  _
                    ByVal KaisyaCell As String,  _
                    ByVal KaisyaFAX As String,  _
                    ByVal KaisyaJ1 As String,  _
                    ByVal KaisyaJ2 As String,  _
                    ByVal KaisyaN As String,  _
                    ByVal KaisyaPost As String,  _
                    ByVal KaisyaTEL As String,  _
                    ByVal KKubun As Boolean,  _
                    ByVal KNo As Double,  _
                    ByVal Memo As String,  _
                    ByVal Namae As String,  _
                    ByVal Post As String,  _
                    ByVal TEL As String) As Kokyaku_JyouhouRow
            Dim rowKokyaku_JyouhouRow As Kokyaku_JyouhouRow = CType(Me.NewRow,Kokyaku_JyouhouRow)
            Dim columnValuesArray() As Object = New Object() {Cell, FAX, Jyusyo1, Jyusyo2, KaisyaCell, KaisyaFAX, KaisyaJ1, KaisyaJ2, KaisyaN, KaisyaPost, KaisyaTEL, KKubun, KNo, Memo, Namae, Post, TEL}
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
            Return New Kokyaku_JyouhouDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnJyusyo1 = MyBase.Columns("Jyusyo1")
            Me.columnJyusyo2 = MyBase.Columns("Jyusyo2")
            Me.columnKaisyaCell = MyBase.Columns("KaisyaCell")
            Me.columnKaisyaFAX = MyBase.Columns("KaisyaFAX")
            Me.columnKaisyaJ1 = MyBase.Columns("KaisyaJ1")
            Me.columnKaisyaJ2 = MyBase.Columns("KaisyaJ2")
            Me.columnKaisyaN = MyBase.Columns("KaisyaN")
            Me.columnKaisyaPost = MyBase.Columns("KaisyaPost")
            Me.columnKaisyaTEL = MyBase.Columns("KaisyaTEL")
            Me.columnKKubun = MyBase.Columns("KKubun")
            Me.columnKNo = MyBase.Columns("KNo")
            Me.columnMemo = MyBase.Columns("Memo")
            Me.columnNamae = MyBase.Columns("Namae")
            Me.columnPost = MyBase.Columns("Post")
            Me.columnTEL = MyBase.Columns("TEL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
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
            Me.columnKKubun = New Global.System.Data.DataColumn("KKubun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKubun)
            Me.columnKNo = New Global.System.Data.DataColumn("KNo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNo)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.columnNamae = New Global.System.Data.DataColumn("Namae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamae)
            Me.columnPost = New Global.System.Data.DataColumn("Post", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKNo}, true))
            Me.columnKNo.AllowDBNull = false
            Me.columnKNo.Unique = true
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
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsKokyaku = New DsKokyaku
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Kokyaku_JyouhouDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
        Public Property KNo() As Double
            Get
                Return CType(Me(Me.tableKokyaku_Jyouhou.KNoColumn),Double)
            End Get
            Set
                Me(Me.tableKokyaku_Jyouhou.KNoColumn) = value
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
        Public Function IsCellNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.CellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellNull()
            Me(Me.tableKokyaku_Jyouhou.CellColumn) = Global.System.Convert.DBNull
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
        Public Function IsKaisyaCellNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaCellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaCellNull()
            Me(Me.tableKokyaku_Jyouhou.KaisyaCellColumn) = Global.System.Convert.DBNull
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
        Public Function IsKaisyaTELNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.KaisyaTELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaTELNull()
            Me(Me.tableKokyaku_Jyouhou.KaisyaTELColumn) = Global.System.Convert.DBNull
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
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tableKokyaku_Jyouhou.TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tableKokyaku_Jyouhou.TELColumn) = Global.System.Convert.DBNull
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
End Class
