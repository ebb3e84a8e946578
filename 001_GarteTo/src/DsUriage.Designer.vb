'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsUriage"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DsUriage
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Uriage As tbl_UriageDataTable
    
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
            If (Not (ds.Tables("tbl_Uriage")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UriageDataTable(ds.Tables("tbl_Uriage")))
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
    Public ReadOnly Property tbl_Uriage() As tbl_UriageDataTable
        Get
            Return Me.tabletbl_Uriage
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
        Dim cln As DsUriage = CType(MyBase.Clone,DsUriage)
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
            If (Not (ds.Tables("tbl_Uriage")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_UriageDataTable(ds.Tables("tbl_Uriage")))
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
        Me.tabletbl_Uriage = CType(MyBase.Tables("tbl_Uriage"),tbl_UriageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_Uriage) Is Nothing) Then
                Me.tabletbl_Uriage.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DsUriage"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DsUriage.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("ja-JP")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl_Uriage = New tbl_UriageDataTable()
        MyBase.Tables.Add(Me.tabletbl_Uriage)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbl_Uriage() As Boolean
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
        Dim ds As DsUriage = New DsUriage()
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
    
    Public Delegate Sub tbl_UriageRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_UriageRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tbl_UriageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSalesNo As Global.System.Data.DataColumn
        
        Private columnSno As Global.System.Data.DataColumn
        
        Private columnKno As Global.System.Data.DataColumn
        
        Private columnUriageY As Global.System.Data.DataColumn
        
        Private columnUriageM As Global.System.Data.DataColumn
        
        Private columnUriageD As Global.System.Data.DataColumn
        
        Private columncarName As Global.System.Data.DataColumn
        
        Private columncarNum As Global.System.Data.DataColumn
        
        Private columncarType As Global.System.Data.DataColumn
        
        Private columnclaimed As Global.System.Data.DataColumn
        
        Private columnclassified As Global.System.Data.DataColumn
        
        Private columndemandDay As Global.System.Data.DataColumn
        
        Private columndeposit As Global.System.Data.DataColumn
        
        Private columndiscount As Global.System.Data.DataColumn
        
        Private columndiscountAfter As Global.System.Data.DataColumn
        
        Private columninDay As Global.System.Data.DataColumn
        
        Private columninTaxSum As Global.System.Data.DataColumn
        
        Private columnmaterialsCost As Global.System.Data.DataColumn
        
        Private columnMemo As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnoutDay As Global.System.Data.DataColumn
        
        Private columnpaintTotal As Global.System.Data.DataColumn
        
        Private columnpaintWages As Global.System.Data.DataColumn
        
        Private columnpartsRates As Global.System.Data.DataColumn
        
        Private columnreceiveDay As Global.System.Data.DataColumn
        
        Private columnreceiveMoney As Global.System.Data.DataColumn
        
        Private columnregistrationNum As Global.System.Data.DataColumn
        
        Private columnsubTotal As Global.System.Data.DataColumn
        
        Private columntax As Global.System.Data.DataColumn
        
        Private columnSum As Global.System.Data.DataColumn
        
        Private columntaxFree As Global.System.Data.DataColumn
        
        Private columnwages As Global.System.Data.DataColumn
        
        Private columnHiyou As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Uriage"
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
        Public ReadOnly Property SalesNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UriageYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UriageMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UriageDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUriageD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property carNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property carNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property carTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property claimedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclaimed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property classifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclassified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property demandDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndemandDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property depositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discountAfterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscountAfter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inTaxSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninTaxSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property materialsCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaterialsCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property outDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property paintTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaintTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property paintWagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaintWages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property partsRatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpartsRates
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property receiveDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreceiveDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property receiveMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreceiveMoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property registrationNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregistrationNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property subTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxFreeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxFree
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HiyouColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHiyou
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_UriageRow
            Get
                Return CType(Me.Rows(index),tbl_UriageRow)
            End Get
        End Property
        
        Public Event tbl_UriageRowChanging As tbl_UriageRowChangeEventHandler
        
        Public Event tbl_UriageRowChanged As tbl_UriageRowChangeEventHandler
        
        Public Event tbl_UriageRowDeleting As tbl_UriageRowChangeEventHandler
        
        Public Event tbl_UriageRowDeleted As tbl_UriageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_UriageRow(ByVal row As tbl_UriageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addtbl_UriageRow(ByVal SalesNo As String, ByVal Sno As Integer, ByVal Kno As Integer, ByVal UriageY As Integer, ByVal UriageM As Integer, ByVal UriageD As Integer, ByVal carName As String, ByVal carNum As String, ByVal carType As String, ByVal claimed As Integer, ByVal classified As String, ByVal demandDay As String, ByVal deposit As Integer, ByVal discount As Integer, ByVal discountAfter As Integer, ByVal inDay As String, ByVal inTaxSum As Integer, ByVal materialsCost As Integer, ByVal Memo As String, ByVal Name As String, ByVal outDay As String, ByVal paintTotal As Integer, ByVal paintWages As Integer, ByVal partsRates As Integer, ByVal receiveDay As String, ByVal receiveMoney As Integer, ByVal registrationNum As String, ByVal subTotal As Integer, ByVal tax As Integer, ByVal Sum As Integer, ByVal taxFree As Integer, ByVal wages As Integer, ByVal Hiyou As Integer) As tbl_UriageRow
            Dim rowtbl_UriageRow As tbl_UriageRow = CType(Me.NewRow,tbl_UriageRow)
            Dim columnValuesArray() As Object = New Object() {SalesNo, Sno, Kno, UriageY, UriageM, UriageD, carName, carNum, carType, claimed, classified, demandDay, deposit, discount, discountAfter, inDay, inTaxSum, materialsCost, Memo, Name, outDay, paintTotal, paintWages, partsRates, receiveDay, receiveMoney, registrationNum, subTotal, tax, Sum, taxFree, wages, Hiyou}
            rowtbl_UriageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_UriageRow)
            Return rowtbl_UriageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySalesNo(ByVal SalesNo As String) As tbl_UriageRow
            Return CType(Me.Rows.Find(New Object() {SalesNo}),tbl_UriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_UriageDataTable = CType(MyBase.Clone,tbl_UriageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_UriageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSalesNo = MyBase.Columns("SalesNo")
            Me.columnSno = MyBase.Columns("Sno")
            Me.columnKno = MyBase.Columns("Kno")
            Me.columnUriageY = MyBase.Columns("UriageY")
            Me.columnUriageM = MyBase.Columns("UriageM")
            Me.columnUriageD = MyBase.Columns("UriageD")
            Me.columncarName = MyBase.Columns("carName")
            Me.columncarNum = MyBase.Columns("carNum")
            Me.columncarType = MyBase.Columns("carType")
            Me.columnclaimed = MyBase.Columns("claimed")
            Me.columnclassified = MyBase.Columns("classified")
            Me.columndemandDay = MyBase.Columns("demandDay")
            Me.columndeposit = MyBase.Columns("deposit")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columndiscountAfter = MyBase.Columns("discountAfter")
            Me.columninDay = MyBase.Columns("inDay")
            Me.columninTaxSum = MyBase.Columns("inTaxSum")
            Me.columnmaterialsCost = MyBase.Columns("materialsCost")
            Me.columnMemo = MyBase.Columns("Memo")
            Me.columnName = MyBase.Columns("Name")
            Me.columnoutDay = MyBase.Columns("outDay")
            Me.columnpaintTotal = MyBase.Columns("paintTotal")
            Me.columnpaintWages = MyBase.Columns("paintWages")
            Me.columnpartsRates = MyBase.Columns("partsRates")
            Me.columnreceiveDay = MyBase.Columns("receiveDay")
            Me.columnreceiveMoney = MyBase.Columns("receiveMoney")
            Me.columnregistrationNum = MyBase.Columns("registrationNum")
            Me.columnsubTotal = MyBase.Columns("subTotal")
            Me.columntax = MyBase.Columns("tax")
            Me.columnSum = MyBase.Columns("Sum")
            Me.columntaxFree = MyBase.Columns("taxFree")
            Me.columnwages = MyBase.Columns("wages")
            Me.columnHiyou = MyBase.Columns("Hiyou")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSalesNo = New Global.System.Data.DataColumn("SalesNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesNo)
            Me.columnSno = New Global.System.Data.DataColumn("Sno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSno)
            Me.columnKno = New Global.System.Data.DataColumn("Kno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKno)
            Me.columnUriageY = New Global.System.Data.DataColumn("UriageY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageY)
            Me.columnUriageM = New Global.System.Data.DataColumn("UriageM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageM)
            Me.columnUriageD = New Global.System.Data.DataColumn("UriageD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageD)
            Me.columncarName = New Global.System.Data.DataColumn("carName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarName)
            Me.columncarNum = New Global.System.Data.DataColumn("carNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarNum)
            Me.columncarType = New Global.System.Data.DataColumn("carType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarType)
            Me.columnclaimed = New Global.System.Data.DataColumn("claimed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclaimed)
            Me.columnclassified = New Global.System.Data.DataColumn("classified", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclassified)
            Me.columndemandDay = New Global.System.Data.DataColumn("demandDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndemandDay)
            Me.columndeposit = New Global.System.Data.DataColumn("deposit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposit)
            Me.columndiscount = New Global.System.Data.DataColumn("discount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columndiscountAfter = New Global.System.Data.DataColumn("discountAfter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscountAfter)
            Me.columninDay = New Global.System.Data.DataColumn("inDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninDay)
            Me.columninTaxSum = New Global.System.Data.DataColumn("inTaxSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninTaxSum)
            Me.columnmaterialsCost = New Global.System.Data.DataColumn("materialsCost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaterialsCost)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnoutDay = New Global.System.Data.DataColumn("outDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoutDay)
            Me.columnpaintTotal = New Global.System.Data.DataColumn("paintTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaintTotal)
            Me.columnpaintWages = New Global.System.Data.DataColumn("paintWages", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaintWages)
            Me.columnpartsRates = New Global.System.Data.DataColumn("partsRates", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpartsRates)
            Me.columnreceiveDay = New Global.System.Data.DataColumn("receiveDay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreceiveDay)
            Me.columnreceiveMoney = New Global.System.Data.DataColumn("receiveMoney", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreceiveMoney)
            Me.columnregistrationNum = New Global.System.Data.DataColumn("registrationNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregistrationNum)
            Me.columnsubTotal = New Global.System.Data.DataColumn("subTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubTotal)
            Me.columntax = New Global.System.Data.DataColumn("tax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax)
            Me.columnSum = New Global.System.Data.DataColumn("Sum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum)
            Me.columntaxFree = New Global.System.Data.DataColumn("taxFree", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxFree)
            Me.columnwages = New Global.System.Data.DataColumn("wages", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwages)
            Me.columnHiyou = New Global.System.Data.DataColumn("Hiyou", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHiyou)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSalesNo}, true))
            Me.columnSalesNo.AllowDBNull = false
            Me.columnSalesNo.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_UriageRow() As tbl_UriageRow
            Return CType(Me.NewRow,tbl_UriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_UriageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_UriageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_UriageRowChanged(Me, New tbl_UriageRowChangeEvent(CType(e.Row,tbl_UriageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_UriageRowChanging(Me, New tbl_UriageRowChangeEvent(CType(e.Row,tbl_UriageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_UriageRowDeleted(Me, New tbl_UriageRowChangeEvent(CType(e.Row,tbl_UriageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_UriageRowDeleting(Me, New tbl_UriageRowChangeEvent(CType(e.Row,tbl_UriageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_UriageRow(ByVal row As tbl_UriageRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsUriage = New DsUriage()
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
            attribute2.FixedValue = "tbl_UriageDataTable"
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
    Partial Public Class tbl_UriageRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Uriage As tbl_UriageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Uriage = CType(Me.Table,tbl_UriageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesNo() As String
            Get
                Return CType(Me(Me.tabletbl_Uriage.SalesNoColumn),String)
            End Get
            Set
                Me(Me.tabletbl_Uriage.SalesNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.SnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'Sno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.SnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.KnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'Kno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.KnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UriageY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.UriageYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'UriageY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.UriageYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UriageM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.UriageMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'UriageM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.UriageMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UriageD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.UriageDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'UriageD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.UriageDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property carName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.carNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'carName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.carNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property carNum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.carNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'carNum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.carNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property carType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.carTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'carType' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.carTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property claimed() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.claimedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'claimed' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.claimedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property classified() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.classifiedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'classified' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.classifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property demandDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.demandDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'demandDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.demandDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deposit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.depositColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'deposit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.depositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.discountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'discount' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discountAfter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.discountAfterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'discountAfter' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.discountAfterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.inDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'inDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.inDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inTaxSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.inTaxSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'inTaxSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.inTaxSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property materialsCost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.materialsCostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'materialsCost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.materialsCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'Memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property outDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.outDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'outDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.outDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paintTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.paintTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'paintTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.paintTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paintWages() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.paintWagesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'paintWages' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.paintWagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property partsRates() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.partsRatesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'partsRates' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.partsRatesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property receiveDay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.receiveDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'receiveDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.receiveDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property receiveMoney() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.receiveMoneyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'receiveMoney' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.receiveMoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property registrationNum() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.registrationNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'registrationNum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.registrationNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subTotal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.subTotalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'subTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.subTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.taxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'tax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.taxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxFree() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.taxFreeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'taxFree' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.taxFreeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property wages() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.wagesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'wages' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.wagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hiyou() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Uriage.HiyouColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_Uriage' にある列 'Hiyou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Uriage.HiyouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.SnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnoNull()
            Me(Me.tabletbl_Uriage.SnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKnoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.KnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKnoNull()
            Me(Me.tabletbl_Uriage.KnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUriageYNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.UriageYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUriageYNull()
            Me(Me.tabletbl_Uriage.UriageYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUriageMNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.UriageMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUriageMNull()
            Me(Me.tabletbl_Uriage.UriageMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUriageDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.UriageDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUriageDNull()
            Me(Me.tabletbl_Uriage.UriageDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscarNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.carNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcarNameNull()
            Me(Me.tabletbl_Uriage.carNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscarNumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.carNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcarNumNull()
            Me(Me.tabletbl_Uriage.carNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscarTypeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.carTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcarTypeNull()
            Me(Me.tabletbl_Uriage.carTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclaimedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.claimedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclaimedNull()
            Me(Me.tabletbl_Uriage.claimedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclassifiedNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.classifiedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclassifiedNull()
            Me(Me.tabletbl_Uriage.classifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdemandDayNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.demandDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdemandDayNull()
            Me(Me.tabletbl_Uriage.demandDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdepositNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.depositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdepositNull()
            Me(Me.tabletbl_Uriage.depositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdiscountNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdiscountNull()
            Me(Me.tabletbl_Uriage.discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdiscountAfterNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.discountAfterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdiscountAfterNull()
            Me(Me.tabletbl_Uriage.discountAfterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinDayNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.inDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinDayNull()
            Me(Me.tabletbl_Uriage.inDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinTaxSumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.inTaxSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinTaxSumNull()
            Me(Me.tabletbl_Uriage.inTaxSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmaterialsCostNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.materialsCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmaterialsCostNull()
            Me(Me.tabletbl_Uriage.materialsCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.MemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemoNull()
            Me(Me.tabletbl_Uriage.MemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tabletbl_Uriage.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoutDayNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.outDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoutDayNull()
            Me(Me.tabletbl_Uriage.outDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaintTotalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.paintTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaintTotalNull()
            Me(Me.tabletbl_Uriage.paintTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaintWagesNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.paintWagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaintWagesNull()
            Me(Me.tabletbl_Uriage.paintWagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspartsRatesNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.partsRatesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpartsRatesNull()
            Me(Me.tabletbl_Uriage.partsRatesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreceiveDayNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.receiveDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreceiveDayNull()
            Me(Me.tabletbl_Uriage.receiveDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsreceiveMoneyNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.receiveMoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetreceiveMoneyNull()
            Me(Me.tabletbl_Uriage.receiveMoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregistrationNumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.registrationNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregistrationNumNull()
            Me(Me.tabletbl_Uriage.registrationNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubTotalNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.subTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubTotalNull()
            Me(Me.tabletbl_Uriage.subTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.taxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxNull()
            Me(Me.tabletbl_Uriage.taxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumNull()
            Me(Me.tabletbl_Uriage.SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxFreeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.taxFreeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxFreeNull()
            Me(Me.tabletbl_Uriage.taxFreeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswagesNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.wagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwagesNull()
            Me(Me.tabletbl_Uriage.wagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHiyouNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Uriage.HiyouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHiyouNull()
            Me(Me.tabletbl_Uriage.HiyouColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_UriageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_UriageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_UriageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_UriageRow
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
