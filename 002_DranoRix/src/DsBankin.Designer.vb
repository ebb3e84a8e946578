Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("DsBankin"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Public Class DsBankin
    Inherits DataSet

    Private tableTbl_BKN_SS As Tbl_BKN_SSDataTable

    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Tbl_BKN_SS")) Is Nothing) Then
                MyBase.Tables.Add(New Tbl_BKN_SSDataTable(ds.Tables("Tbl_BKN_SS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tbl_BKN_SS() As Tbl_BKN_SSDataTable
        Get
            Return Me.tableTbl_BKN_SS
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.BrowsableAttribute(True), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As DataSet
        Dim cln As DsBankin = CType(MyBase.Clone, DsBankin)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Tbl_BKN_SS")) Is Nothing) Then
                MyBase.Tables.Add(New Tbl_BKN_SSDataTable(ds.Tables("Tbl_BKN_SS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTbl_BKN_SS = CType(MyBase.Tables("Tbl_BKN_SS"), Tbl_BKN_SSDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTbl_BKN_SS) Is Nothing) Then
                Me.tableTbl_BKN_SS.InitVars()
            End If
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DsBankin"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsBankin.xsd"
        Me.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        Me.tableTbl_BKN_SS = New Tbl_BKN_SSDataTable()
        MyBase.Tables.Add(Me.tableTbl_BKN_SS)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTbl_BKN_SS() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsBankin = New DsBankin()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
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

    Public Delegate Sub Tbl_BKN_SSRowChangeEventHandler(ByVal sender As Object, ByVal e As Tbl_BKN_SSRowChangeEvent)

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class Tbl_BKN_SSDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        Private columnBBNo As DataColumn

        Private columnBbui As DataColumn

        Private columnBkosu As DataColumn

        Private columnBktin As DataColumn

        Private columnBno As DataColumn

        Private columnBSBui As DataColumn

        Private columnBSG As DataColumn

        Private columnBSisu As DataColumn

        Private columnBtnka As DataColumn

        Private columnBuhinBG As DataColumn

        Private columnBuhin As DataColumn

        Private columnBBNo_A As DataColumn

        Private columnBBNo_B As DataColumn

        Private columnBDPNo As DataColumn

        Private columnBNum As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Tbl_BKN_SS"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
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

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BBNoColumn() As DataColumn
            Get
                Return Me.columnBBNo
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BbuiColumn() As DataColumn
            Get
                Return Me.columnBbui
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BkosuColumn() As DataColumn
            Get
                Return Me.columnBkosu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BktinColumn() As DataColumn
            Get
                Return Me.columnBktin
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BnoColumn() As DataColumn
            Get
                Return Me.columnBno
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BSBuiColumn() As DataColumn
            Get
                Return Me.columnBSBui
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BSGColumn() As DataColumn
            Get
                Return Me.columnBSG
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BSisuColumn() As DataColumn
            Get
                Return Me.columnBSisu
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BtnkaColumn() As DataColumn
            Get
                Return Me.columnBtnka
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BuhinBGColumn() As DataColumn
            Get
                Return Me.columnBuhinBG
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BuhinColumn() As DataColumn
            Get
                Return Me.columnBuhin
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BBNo_AColumn() As DataColumn
            Get
                Return Me.columnBBNo_A
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BBNo_BColumn() As DataColumn
            Get
                Return Me.columnBBNo_B
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BDPNoColumn() As DataColumn
            Get
                Return Me.columnBDPNo
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BNumColumn() As DataColumn
            Get
                Return Me.columnBNum
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tbl_BKN_SSRow
            Get
                Return CType(Me.Rows(index), Tbl_BKN_SSRow)
            End Get
        End Property

        Public Event Tbl_BKN_SSRowChanging As Tbl_BKN_SSRowChangeEventHandler

        Public Event Tbl_BKN_SSRowChanged As Tbl_BKN_SSRowChangeEventHandler

        Public Event Tbl_BKN_SSRowDeleting As Tbl_BKN_SSRowChangeEventHandler

        Public Event Tbl_BKN_SSRowDeleted As Tbl_BKN_SSRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTbl_BKN_SSRow(ByVal row As Tbl_BKN_SSRow)
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTbl_BKN_SSRow(ByVal BBNo As Integer, ByVal Bbui As String, ByVal Bkosu As Integer, ByVal Bktin As Integer, ByVal Bno As Integer, ByVal BSBui As String, ByVal BSG As String, ByVal BSisu As Double, ByVal Btnka As Integer, ByVal BuhinBG As String, ByVal Buhin As Integer, ByVal BBNo_A As Integer, ByVal BBNo_B As Integer, ByVal BDPNo As String, ByVal BNum As Integer) As Tbl_BKN_SSRow
            Dim rowTbl_BKN_SSRow As Tbl_BKN_SSRow = CType(Me.NewRow, Tbl_BKN_SSRow)
            Dim columnValuesArray() As Object = New Object() {BBNo, Bbui, Bkosu, Bktin, Bno, BSBui, BSG, BSisu, Btnka, BuhinBG, Buhin, BBNo_A, BBNo_B, BDPNo, BNum}
            rowTbl_BKN_SSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTbl_BKN_SSRow)
            Return rowTbl_BKN_SSRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByBno(ByVal Bno As Integer) As Tbl_BKN_SSRow
            Return CType(Me.Rows.Find(New Object() {Bno}), Tbl_BKN_SSRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As Tbl_BKN_SSDataTable = CType(MyBase.Clone, Tbl_BKN_SSDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New Tbl_BKN_SSDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnBBNo = MyBase.Columns("BBNo")
            Me.columnBbui = MyBase.Columns("Bbui")
            Me.columnBkosu = MyBase.Columns("Bkosu")
            Me.columnBktin = MyBase.Columns("Bktin")
            Me.columnBno = MyBase.Columns("Bno")
            Me.columnBSBui = MyBase.Columns("BSBui")
            Me.columnBSG = MyBase.Columns("BSG")
            Me.columnBSisu = MyBase.Columns("BSisu")
            Me.columnBtnka = MyBase.Columns("Btnka")
            Me.columnBuhinBG = MyBase.Columns("BuhinBG")
            Me.columnBuhin = MyBase.Columns("Buhin")
            Me.columnBBNo_A = MyBase.Columns("BBNo_A")
            Me.columnBBNo_B = MyBase.Columns("BBNo_B")
            Me.columnBDPNo = MyBase.Columns("BDPNo")
            Me.columnBNum = MyBase.Columns("BNum")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnBBNo = New DataColumn("BBNo", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBNo)
            Me.columnBbui = New DataColumn("Bbui", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBbui)
            Me.columnBkosu = New DataColumn("Bkosu", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBkosu)
            Me.columnBktin = New DataColumn("Bktin", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBktin)
            Me.columnBno = New DataColumn("Bno", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBno)
            Me.columnBSBui = New DataColumn("BSBui", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSBui)
            Me.columnBSG = New DataColumn("BSG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSG)
            Me.columnBSisu = New DataColumn("BSisu", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSisu)
            Me.columnBtnka = New DataColumn("Btnka", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtnka)
            Me.columnBuhinBG = New DataColumn("BuhinBG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuhinBG)
            Me.columnBuhin = New DataColumn("Buhin", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuhin)
            Me.columnBBNo_A = New DataColumn("BBNo_A", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBNo_A)
            Me.columnBBNo_B = New DataColumn("BBNo_B", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBNo_B)
            Me.columnBDPNo = New DataColumn("BDPNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDPNo)
            Me.columnBNum = New DataColumn("BNum", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBNum)
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnBno}, True))
            Me.columnBno.AllowDBNull = False
            Me.columnBno.Unique = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTbl_BKN_SSRow() As Tbl_BKN_SSRow
            Return CType(Me.NewRow, Tbl_BKN_SSRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New Tbl_BKN_SSRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(Tbl_BKN_SSRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tbl_BKN_SSRowChangedEvent) Is Nothing) Then
                RaiseEvent Tbl_BKN_SSRowChanged(Me, New Tbl_BKN_SSRowChangeEvent(CType(e.Row, Tbl_BKN_SSRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tbl_BKN_SSRowChangingEvent) Is Nothing) Then
                RaiseEvent Tbl_BKN_SSRowChanging(Me, New Tbl_BKN_SSRowChangeEvent(CType(e.Row, Tbl_BKN_SSRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tbl_BKN_SSRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tbl_BKN_SSRowDeleted(Me, New Tbl_BKN_SSRowChangeEvent(CType(e.Row, Tbl_BKN_SSRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tbl_BKN_SSRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tbl_BKN_SSRowDeleting(Me, New Tbl_BKN_SSRowChangeEvent(CType(e.Row, Tbl_BKN_SSRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTbl_BKN_SSRow(ByVal row As Tbl_BKN_SSRow)
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsBankin = New DsBankin()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Tbl_BKN_SSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Tbl_BKN_SSRow
        Inherits DataRow

        Private tableTbl_BKN_SS As Tbl_BKN_SSDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTbl_BKN_SS = CType(Me.Table, Tbl_BKN_SSDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BBNo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BBNoColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BBNo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BBNoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bbui() As String
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BbuiColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'Bbui' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTbl_BKN_SS.BbuiColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bkosu() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BkosuColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'Bkosu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BkosuColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bktin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BktinColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'Bktin' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BktinColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bno() As Integer
            Get
                Return CType(Me(Me.tableTbl_BKN_SS.BnoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BnoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BSBui() As String
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BSBuiColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BSBui' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTbl_BKN_SS.BSBuiColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BSG() As String
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BSGColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BSG' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTbl_BKN_SS.BSGColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BSisu() As Double
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BSisuColumn), Double)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableTbl_BKN_SS.BSisuColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Btnka() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BtnkaColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'Btnka' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BtnkaColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BuhinBG() As String
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BuhinBGColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BuhinBG' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTbl_BKN_SS.BuhinBGColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Buhin() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BuhinColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'Buhin' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BuhinColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BBNo_A() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BBNo_AColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BBNo_A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BBNo_AColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BBNo_B() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BBNo_BColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BBNo_B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BBNo_BColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BDPNo() As String
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BDPNoColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BDPNo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTbl_BKN_SS.BDPNoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BNum() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTbl_BKN_SS.BNumColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Tbl_BKN_SS' にある列 'BNum' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTbl_BKN_SS.BNumColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBBNoNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BBNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBBNoNull()
            Me(Me.tableTbl_BKN_SS.BBNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBbuiNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BbuiColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBbuiNull()
            Me(Me.tableTbl_BKN_SS.BbuiColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBkosuNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BkosuColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBkosuNull()
            Me(Me.tableTbl_BKN_SS.BkosuColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBktinNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BktinColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBktinNull()
            Me(Me.tableTbl_BKN_SS.BktinColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBSBuiNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BSBuiColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBSBuiNull()
            Me(Me.tableTbl_BKN_SS.BSBuiColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBSGNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BSGColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBSGNull()
            Me(Me.tableTbl_BKN_SS.BSGColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBSisuNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BSisuColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBSisuNull()
            Me(Me.tableTbl_BKN_SS.BSisuColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBtnkaNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BtnkaColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBtnkaNull()
            Me(Me.tableTbl_BKN_SS.BtnkaColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBuhinBGNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BuhinBGColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBuhinBGNull()
            Me(Me.tableTbl_BKN_SS.BuhinBGColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBuhinNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BuhinColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBuhinNull()
            Me(Me.tableTbl_BKN_SS.BuhinColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBBNo_ANull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BBNo_AColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBBNo_ANull()
            Me(Me.tableTbl_BKN_SS.BBNo_AColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBBNo_BNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BBNo_BColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBBNo_BNull()
            Me(Me.tableTbl_BKN_SS.BBNo_BColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBDPNoNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BDPNoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBDPNoNull()
            Me(Me.tableTbl_BKN_SS.BDPNoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBNumNull() As Boolean
            Return Me.IsNull(Me.tableTbl_BKN_SS.BNumColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBNumNull()
            Me(Me.tableTbl_BKN_SS.BNumColumn) = System.Convert.DBNull
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Tbl_BKN_SSRowChangeEvent
        Inherits EventArgs

        Private eventRow As Tbl_BKN_SSRow

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As Tbl_BKN_SSRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As Tbl_BKN_SSRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
