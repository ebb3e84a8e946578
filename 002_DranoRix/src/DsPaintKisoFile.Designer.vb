Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("DsPaintKisoFile"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class DsPaintKisoFile
    Inherits Global.System.Data.DataSet

    Private tabletbl_PaintKK As tbl_PaintKKDataTable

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
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl_PaintKK")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_PaintKKDataTable(ds.Tables("tbl_PaintKK")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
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
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property tbl_PaintKK() As tbl_PaintKKDataTable
        Get
            Return Me.tabletbl_PaintKK
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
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
        Dim cln As DsPaintKisoFile = CType(MyBase.Clone, DsPaintKisoFile)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl_PaintKK")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_PaintKKDataTable(ds.Tables("tbl_PaintKK")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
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
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbl_PaintKK = CType(MyBase.Tables("tbl_PaintKK"), tbl_PaintKKDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl_PaintKK) Is Nothing) Then
                Me.tabletbl_PaintKK.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DsPaintKisoFile"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsPaintKisoFile.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_PaintKK = New tbl_PaintKKDataTable()
        MyBase.Tables.Add(Me.tabletbl_PaintKK)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetbl_PaintKK() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsPaintKisoFile = New DsPaintKisoFile()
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    Public Delegate Sub tbl_PaintKKRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_PaintKKRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tbl_PaintKKDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private column_2S_KS As Global.System.Data.DataColumn

        Private column_2T_FS As Global.System.Data.DataColumn

        Private column_2T_Maisu As Global.System.Data.DataColumn

        Private column_2T_Syurui As Global.System.Data.DataColumn

        Private columnBoth_Bln As Global.System.Data.DataColumn

        Private columnBoth_FS As Global.System.Data.DataColumn

        Private columnBsring_FS As Global.System.Data.DataColumn

        Private columnBsring_Mai As Global.System.Data.DataColumn

        Private columnBStrp_FS As Global.System.Data.DataColumn

        Private columnBStrp_Maisu As Global.System.Data.DataColumn

        Private columnBwax_FS As Global.System.Data.DataColumn

        Private columnBwax_Maisu As Global.System.Data.DataColumn

        Private columnDSS_FS As Global.System.Data.DataColumn

        Private columnDSS_Maisu As Global.System.Data.DataColumn

        Private columnFS_Ssum As Global.System.Data.DataColumn

        Private columnKiso_KS As Global.System.Data.DataColumn

        Private columnKiso_Maisu As Global.System.Data.DataColumn

        Private columnKK_Ssum As Global.System.Data.DataColumn

        Private columnPaint_Sum As Global.System.Data.DataColumn

        Private columnPint_Kotin_Ssum As Global.System.Data.DataColumn

        Private columnPint_Kotin_Sum As Global.System.Data.DataColumn

        Private columnPint_Zairyo_Sum As Global.System.Data.DataColumn

        Private columnPKKNo As Global.System.Data.DataColumn

        Private columnSyasyu As Global.System.Data.DataColumn

        Private columnSyasyuID As Global.System.Data.DataColumn

        Private columnTeiinpei_KS As Global.System.Data.DataColumn

        Private columnToryou As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tbl_PaintKK"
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
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _2S_KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_2S_KS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _2T_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_2T_FS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _2T_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_2T_Maisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _2T_SyuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_2T_Syurui
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Both_BlnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoth_Bln
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Both_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoth_FS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Bsring_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsring_FS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Bsring_MaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsring_Mai
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BStrp_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBStrp_FS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BStrp_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBStrp_Maisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Bwax_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBwax_FS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Bwax_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBwax_Maisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSS_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSS_FS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DSS_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSS_Maisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FS_SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFS_Ssum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Kiso_KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiso_KS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Kiso_MaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiso_Maisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property KK_SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKK_Ssum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Paint_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaint_Sum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pint_Kotin_SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPint_Kotin_Ssum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pint_Kotin_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPint_Kotin_Sum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Pint_Zairyo_SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPint_Zairyo_Sum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PKKNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKKNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SyasyuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyasyu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SyasyuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyasyuID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Teiinpei_KSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeiinpei_KS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ToryouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToryou
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_PaintKKRow
            Get
                Return CType(Me.Rows(index), tbl_PaintKKRow)
            End Get
        End Property

        Public Event tbl_PaintKKRowChanging As tbl_PaintKKRowChangeEventHandler

        Public Event tbl_PaintKKRowChanged As tbl_PaintKKRowChangeEventHandler

        Public Event tbl_PaintKKRowDeleting As tbl_PaintKKRowChangeEventHandler

        Public Event tbl_PaintKKRowDeleted As tbl_PaintKKRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub Addtbl_PaintKKRow(ByVal row As tbl_PaintKKRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function Addtbl_PaintKKRow( _
                    ByVal _2S_KS As Double, _
                    ByVal _2T_FS As Double, _
                    ByVal _2T_Maisu As Integer, _
                    ByVal _2T_Syurui As String, _
                    ByVal Both_Bln As Boolean, _
                    ByVal Both_FS As Double, _
                    ByVal Bsring_FS As Double, _
                    ByVal Bsring_Mai As Integer, _
                    ByVal BStrp_FS As Double, _
                    ByVal BStrp_Maisu As Integer, _
                    ByVal Bwax_FS As Double, _
                    ByVal Bwax_Maisu As Integer, _
                    ByVal DSS_FS As Double, _
                    ByVal DSS_Maisu As Integer, _
                    ByVal FS_Ssum As Double, _
                    ByVal Kiso_KS As Double, _
                    ByVal Kiso_Maisu As Integer, _
                    ByVal KK_Ssum As Integer, _
                    ByVal Paint_Sum As Integer, _
                    ByVal Pint_Kotin_Ssum As Integer, _
                    ByVal Pint_Kotin_Sum As Integer, _
                    ByVal Pint_Zairyo_Sum As Integer, _
                    ByVal PKKNo As String, _
                    ByVal Syasyu As String, _
                    ByVal SyasyuID As String, _
                    ByVal Teiinpei_KS As Double, _
                    ByVal Toryou As String) As tbl_PaintKKRow
            Dim rowtbl_PaintKKRow As tbl_PaintKKRow = CType(Me.NewRow, tbl_PaintKKRow)
            Dim columnValuesArray() As Object = New Object() {_2S_KS, _2T_FS, _2T_Maisu, _2T_Syurui, Both_Bln, Both_FS, Bsring_FS, Bsring_Mai, BStrp_FS, BStrp_Maisu, Bwax_FS, Bwax_Maisu, DSS_FS, DSS_Maisu, FS_Ssum, Kiso_KS, Kiso_Maisu, KK_Ssum, Paint_Sum, Pint_Kotin_Ssum, Pint_Kotin_Sum, Pint_Zairyo_Sum, PKKNo, Syasyu, SyasyuID, Teiinpei_KS, Toryou}
            rowtbl_PaintKKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_PaintKKRow)
            Return rowtbl_PaintKKRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByPKKNo(ByVal PKKNo As String) As tbl_PaintKKRow
            Return CType(Me.Rows.Find(New Object() {PKKNo}), tbl_PaintKKRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_PaintKKDataTable = CType(MyBase.Clone, tbl_PaintKKDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_PaintKKDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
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
            Me.columnPaint_Sum = MyBase.Columns("Paint_Sum")
            Me.columnPint_Kotin_Ssum = MyBase.Columns("Pint_Kotin_Ssum")
            Me.columnPint_Kotin_Sum = MyBase.Columns("Pint_Kotin_Sum")
            Me.columnPint_Zairyo_Sum = MyBase.Columns("Pint_Zairyo_Sum")
            Me.columnPKKNo = MyBase.Columns("PKKNo")
            Me.columnSyasyu = MyBase.Columns("Syasyu")
            Me.columnSyasyuID = MyBase.Columns("SyasyuID")
            Me.columnTeiinpei_KS = MyBase.Columns("Teiinpei_KS")
            Me.columnToryou = MyBase.Columns("Toryou")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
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
            Me.columnPKKNo = New Global.System.Data.DataColumn("PKKNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKKNo)
            Me.columnSyasyu = New Global.System.Data.DataColumn("Syasyu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyasyu)
            Me.columnSyasyuID = New Global.System.Data.DataColumn("SyasyuID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyasyuID)
            Me.columnTeiinpei_KS = New Global.System.Data.DataColumn("Teiinpei_KS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeiinpei_KS)
            Me.columnToryou = New Global.System.Data.DataColumn("Toryou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToryou)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPKKNo}, True))
            Me.columnPKKNo.AllowDBNull = False
            Me.columnPKKNo.Unique = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Newtbl_PaintKKRow() As tbl_PaintKKRow
            Return CType(Me.NewRow, tbl_PaintKKRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_PaintKKRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_PaintKKRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_PaintKKRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_PaintKKRowChanged(Me, New tbl_PaintKKRowChangeEvent(CType(e.Row, tbl_PaintKKRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_PaintKKRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_PaintKKRowChanging(Me, New tbl_PaintKKRowChangeEvent(CType(e.Row, tbl_PaintKKRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_PaintKKRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_PaintKKRowDeleted(Me, New tbl_PaintKKRowChangeEvent(CType(e.Row, tbl_PaintKKRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_PaintKKRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_PaintKKRowDeleting(Me, New tbl_PaintKKRowChangeEvent(CType(e.Row, tbl_PaintKKRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Removetbl_PaintKKRow(ByVal row As tbl_PaintKKRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPaintKisoFile = New DsPaintKisoFile()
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
            attribute2.FixedValue = "tbl_PaintKKDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tbl_PaintKKRow
        Inherits Global.System.Data.DataRow

        Private tabletbl_PaintKK As tbl_PaintKKDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_PaintKK = CType(Me.Table, tbl_PaintKKDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _2S_KS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK._2S_KSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 '2S_KS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK._2S_KSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _2T_FS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK._2T_FSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 '2T_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK._2T_FSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _2T_Maisu() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK._2T_MaisuColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 '2T_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK._2T_MaisuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _2T_Syurui() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK._2T_SyuruiColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 '2T_Syurui' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_PaintKK._2T_SyuruiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Both_Bln() As Boolean
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Both_BlnColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Both_Bln' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tabletbl_PaintKK.Both_BlnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Both_FS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Both_FSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Both_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK.Both_FSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsring_FS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Bsring_FSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Bsring_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK.Bsring_FSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsring_Mai() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Bsring_MaiColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Bsring_Mai' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.Bsring_MaiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BStrp_FS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.BStrp_FSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'BStrp_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK.BStrp_FSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BStrp_Maisu() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.BStrp_MaisuColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'BStrp_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.BStrp_MaisuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bwax_FS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Bwax_FSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Bwax_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK.Bwax_FSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bwax_Maisu() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Bwax_MaisuColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Bwax_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.Bwax_MaisuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DSS_FS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.DSS_FSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'DSS_FS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK.DSS_FSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DSS_Maisu() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.DSS_MaisuColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'DSS_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.DSS_MaisuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FS_Ssum() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.FS_SsumColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'FS_Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK.FS_SsumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Kiso_KS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Kiso_KSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Kiso_KS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK.Kiso_KSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Kiso_Maisu() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Kiso_MaisuColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Kiso_Maisu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.Kiso_MaisuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property KK_Ssum() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.KK_SsumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'KK_Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.KK_SsumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Paint_Sum() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Paint_SumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Paint_Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.Paint_SumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pint_Kotin_Ssum() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Pint_Kotin_SsumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Pint_Kotin_Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.Pint_Kotin_SsumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pint_Kotin_Sum() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Pint_Kotin_SumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Pint_Kotin_Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.Pint_Kotin_SumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pint_Zairyo_Sum() As Integer
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Pint_Zairyo_SumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Pint_Zairyo_Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletbl_PaintKK.Pint_Zairyo_SumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PKKNo() As String
            Get
                Return CType(Me(Me.tabletbl_PaintKK.PKKNoColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_PaintKK.PKKNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Syasyu() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.SyasyuColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Syasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_PaintKK.SyasyuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SyasyuID() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.SyasyuIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'SyasyuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_PaintKK.SyasyuIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Teiinpei_KS() As Double
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.Teiinpei_KSColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Teiinpei_KS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tabletbl_PaintKK.Teiinpei_KSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Toryou() As String
            Get
                Try
                    Return CType(Me(Me.tabletbl_PaintKK.ToryouColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_PaintKK' にある列 'Toryou' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletbl_PaintKK.ToryouColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_2S_KSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK._2S_KSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_2S_KSNull()
            Me(Me.tabletbl_PaintKK._2S_KSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_2T_FSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK._2T_FSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_2T_FSNull()
            Me(Me.tabletbl_PaintKK._2T_FSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_2T_MaisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK._2T_MaisuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_2T_MaisuNull()
            Me(Me.tabletbl_PaintKK._2T_MaisuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_2T_SyuruiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK._2T_SyuruiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_2T_SyuruiNull()
            Me(Me.tabletbl_PaintKK._2T_SyuruiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBoth_BlnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Both_BlnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBoth_BlnNull()
            Me(Me.tabletbl_PaintKK.Both_BlnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBoth_FSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Both_FSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBoth_FSNull()
            Me(Me.tabletbl_PaintKK.Both_FSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsring_FSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Bsring_FSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsring_FSNull()
            Me(Me.tabletbl_PaintKK.Bsring_FSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBsring_MaiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Bsring_MaiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBsring_MaiNull()
            Me(Me.tabletbl_PaintKK.Bsring_MaiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBStrp_FSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.BStrp_FSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBStrp_FSNull()
            Me(Me.tabletbl_PaintKK.BStrp_FSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBStrp_MaisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.BStrp_MaisuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBStrp_MaisuNull()
            Me(Me.tabletbl_PaintKK.BStrp_MaisuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBwax_FSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Bwax_FSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBwax_FSNull()
            Me(Me.tabletbl_PaintKK.Bwax_FSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBwax_MaisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Bwax_MaisuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBwax_MaisuNull()
            Me(Me.tabletbl_PaintKK.Bwax_MaisuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDSS_FSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.DSS_FSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDSS_FSNull()
            Me(Me.tabletbl_PaintKK.DSS_FSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDSS_MaisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.DSS_MaisuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDSS_MaisuNull()
            Me(Me.tabletbl_PaintKK.DSS_MaisuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFS_SsumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.FS_SsumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFS_SsumNull()
            Me(Me.tabletbl_PaintKK.FS_SsumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKiso_KSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Kiso_KSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKiso_KSNull()
            Me(Me.tabletbl_PaintKK.Kiso_KSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKiso_MaisuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Kiso_MaisuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKiso_MaisuNull()
            Me(Me.tabletbl_PaintKK.Kiso_MaisuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKK_SsumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.KK_SsumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKK_SsumNull()
            Me(Me.tabletbl_PaintKK.KK_SsumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPaint_SumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Paint_SumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPaint_SumNull()
            Me(Me.tabletbl_PaintKK.Paint_SumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPint_Kotin_SsumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Pint_Kotin_SsumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPint_Kotin_SsumNull()
            Me(Me.tabletbl_PaintKK.Pint_Kotin_SsumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPint_Kotin_SumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Pint_Kotin_SumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPint_Kotin_SumNull()
            Me(Me.tabletbl_PaintKK.Pint_Kotin_SumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPint_Zairyo_SumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Pint_Zairyo_SumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPint_Zairyo_SumNull()
            Me(Me.tabletbl_PaintKK.Pint_Zairyo_SumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSyasyuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.SyasyuColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSyasyuNull()
            Me(Me.tabletbl_PaintKK.SyasyuColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSyasyuIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.SyasyuIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSyasyuIDNull()
            Me(Me.tabletbl_PaintKK.SyasyuIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTeiinpei_KSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.Teiinpei_KSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTeiinpei_KSNull()
            Me(Me.tabletbl_PaintKK.Teiinpei_KSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsToryouNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PaintKK.ToryouColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetToryouNull()
            Me(Me.tabletbl_PaintKK.ToryouColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tbl_PaintKKRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tbl_PaintKKRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tbl_PaintKKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tbl_PaintKKRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
