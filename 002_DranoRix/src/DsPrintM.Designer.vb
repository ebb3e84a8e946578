Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsPrintM"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsPrintM
    Inherits Global.System.Data.DataSet

    Private tableDP_a As DP_aDataTable

    Private tableDP As DPDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            If (Not (ds.Tables("DP_a")) Is Nothing) Then
                MyBase.Tables.Add(New DP_aDataTable(ds.Tables("DP_a")))
            End If
            If (Not (ds.Tables("DP")) Is Nothing) Then
                MyBase.Tables.Add(New DPDataTable(ds.Tables("DP")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DP_a() As DP_aDataTable
        Get
            Return Me.tableDP_a
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(false)> _
    Public ReadOnly Property DP() As DPDataTable
        Get
            Return Me.tableDP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPrintM = CType(MyBase.Clone,DsPrintM)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DP_a")) Is Nothing) Then
                MyBase.Tables.Add(New DP_aDataTable(ds.Tables("DP_a")))
            End If
            If (Not (ds.Tables("DP")) Is Nothing) Then
                MyBase.Tables.Add(New DPDataTable(ds.Tables("DP")))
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDP_a = CType(MyBase.Tables("DP_a"),DP_aDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDP_a) Is Nothing) Then
                Me.tableDP_a.InitVars
            End If
        End If
        Me.tableDP = CType(MyBase.Tables("DP"),DPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDP) Is Nothing) Then
                Me.tableDP.InitVars
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DsPrintM"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsPrintM.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDP_a = New DP_aDataTable()
        MyBase.Tables.Add(Me.tableDP_a)
        Me.tableDP = New DPDataTable()
        MyBase.Tables.Add(Me.tableDP)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDP_a() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDP() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsPrintM = New DsPrintM()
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DP_aDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnDno As Global.System.Data.DataColumn

        Private columnAzukari As Global.System.Data.DataColumn

        Private columnBssum As Global.System.Data.DataColumn

        Private columnDMemo As Global.System.Data.DataColumn

        Private columnGsum As Global.System.Data.DataColumn

        Private columnHdai As Global.System.Data.DataColumn

        Private columnHZSum As Global.System.Data.DataColumn

        Private columnKnebiki As Global.System.Data.DataColumn

        Private columnKnebikiritu As Global.System.Data.DataColumn

        Private columnKssum As Global.System.Data.DataColumn

        Private columnNebikiGSum As Global.System.Data.DataColumn

        Private columnPaintBump As Global.System.Data.DataColumn

        Private columnPaintSum As Global.System.Data.DataColumn

        Private columnPaintZairyo As Global.System.Data.DataColumn

        Private columnPRate As Global.System.Data.DataColumn

        Private columnRrate As Global.System.Data.DataColumn

        Private columnSday As Global.System.Data.DataColumn

        Private columnSsum As Global.System.Data.DataColumn

        Private columnSum As Global.System.Data.DataColumn

        Private columnSzei As Global.System.Data.DataColumn

        Private columnZKomiSum As Global.System.Data.DataColumn

        Private columnKDPNo As Global.System.Data.DataColumn

        Private columnKJNo As Global.System.Data.DataColumn

        Private columnEg As Global.System.Data.DataColumn

        Private columnIroNo As Global.System.Data.DataColumn

        Private columnIroSyurui As Global.System.Data.DataColumn

        Private columnJyusyo1 As Global.System.Data.DataColumn

        Private columnJyusyo2 As Global.System.Data.DataColumn

        Private columnKaisyaJ1 As Global.System.Data.DataColumn

        Private columnKaisyaJ2 As Global.System.Data.DataColumn

        Private columnKaisyaN As Global.System.Data.DataColumn

        Private columnKaisyaPost As Global.System.Data.DataColumn

        Private columnKatasiki As Global.System.Data.DataColumn

        Private columnKataSitei As Global.System.Data.DataColumn

        Private columnKKubun As Global.System.Data.DataColumn

        Private columnKoukinou As Global.System.Data.DataColumn

        Private columnKS As Global.System.Data.DataColumn

        Private columnMeka As Global.System.Data.DataColumn

        Private columnNamae As Global.System.Data.DataColumn

        Private columnNyuDay As Global.System.Data.DataColumn

        Private columnPost As Global.System.Data.DataColumn

        Private columnRuibetu As Global.System.Data.DataColumn

        Private columnSNo As Global.System.Data.DataColumn

        Private columnSoukou As Global.System.Data.DataColumn

        Private columnSyajyu As Global.System.Data.DataColumn

        Private columnSyamei As Global.System.Data.DataColumn

        Private columnSyataiNo As Global.System.Data.DataColumn

        Private columnSyonendo As Global.System.Data.DataColumn

        Private columnTouroku As Global.System.Data.DataColumn

        Private columnYuko As Global.System.Data.DataColumn

        Private columnBDPNo As Global.System.Data.DataColumn

        Private columnBno As Global.System.Data.DataColumn

        Private columnBBNo As Global.System.Data.DataColumn

        Private columnBbui As Global.System.Data.DataColumn

        Private columnBkosu As Global.System.Data.DataColumn

        Private columnBktin As Global.System.Data.DataColumn

        Private columnBSBui As Global.System.Data.DataColumn

        Private columnBSG As Global.System.Data.DataColumn

        Private columnBSisu As Global.System.Data.DataColumn

        Private columnBtnka As Global.System.Data.DataColumn

        Private columnBuhin As Global.System.Data.DataColumn

        Private columnBuhinBG As Global.System.Data.DataColumn

        Private columnSzeiGaku As Global.System.Data.DataColumn

        Private columnBSort As Global.System.Data.DataColumn

        Private columnPSort As Global.System.Data.DataColumn

        Private columnBBNo_A As Global.System.Data.DataColumn

        Private columnBBNo_B As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "DP_a"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AzukariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAzukari
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BssumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBssum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMemo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGsum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HdaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdai
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property HZSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHZSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KnebikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKnebiki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KnebikirituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKnebikiritu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KssumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKssum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NebikiGSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNebikiGSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PaintBumpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintBump
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PaintSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PaintZairyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintZairyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSday
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSsum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ZKomiSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZKomiSum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KDPNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDPNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KJNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKJNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEg
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IroNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IroSyuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroSyurui
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Jyusyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyusyo1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Jyusyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyusyo2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KaisyaJ1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaJ1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KaisyaJ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaJ2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KaisyaNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KaisyaPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaisyaPost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KatasikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKatasiki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KataSiteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKataSitei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KKubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKKubun
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KoukinouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoukinou
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MekaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeka
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NamaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNamae
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NyuDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNyuDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property RuibetuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuibetu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SoukouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoukou
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SyajyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyajyu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SyameiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyamei
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SyataiNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyataiNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SyonendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyonendo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TourokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTouroku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property YukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYuko
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BDPNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDPNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BBNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBBNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BbuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBbui
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BkosuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBkosu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BktinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBktin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BSBuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSBui
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BSisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BtnkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtnka
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BuhinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuhin
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BuhinBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuhinBG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SzeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzeiGaku
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSort
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BBNo_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBBNo_A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BBNo_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBBNo_B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DP_aRow
            Get
                Return CType(Me.Rows(index),DP_aRow)
            End Get
        End Property

        Public Event DP_aRowChanging As DP_aRowChangeEventHandler

        Public Event DP_aRowChanged As DP_aRowChangeEventHandler

        Public Event DP_aRowDeleting As DP_aRowChangeEventHandler

        Public Event DP_aRowDeleted As DP_aRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddDP_aRow(ByVal row As DP_aRow)
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
