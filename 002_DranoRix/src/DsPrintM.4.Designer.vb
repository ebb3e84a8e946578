Option Strict Off
Option Explicit On

Partial Public Class DsPrintM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDno = New Global.System.Data.DataColumn("Dno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDno)
            Me.columnAzukari = New Global.System.Data.DataColumn("Azukari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAzukari)
            Me.columnBssum = New Global.System.Data.DataColumn("Bssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBssum)
            Me.columnDMemo = New Global.System.Data.DataColumn("DMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMemo)
            Me.columnGsum = New Global.System.Data.DataColumn("Gsum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGsum)
            Me.columnHdai = New Global.System.Data.DataColumn("Hdai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHdai)
            Me.columnHZSum = New Global.System.Data.DataColumn("HZSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHZSum)
            Me.columnKnebiki = New Global.System.Data.DataColumn("Knebiki", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKnebiki)
            Me.columnKnebikiritu = New Global.System.Data.DataColumn("Knebikiritu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKnebikiritu)
            Me.columnKssum = New Global.System.Data.DataColumn("Kssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKssum)
            Me.columnNebikiGSum = New Global.System.Data.DataColumn("NebikiGSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNebikiGSum)
            Me.columnPaintBump = New Global.System.Data.DataColumn("PaintBump", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintBump)
            Me.columnPaintSum = New Global.System.Data.DataColumn("PaintSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintSum)
            Me.columnPaintZairyo = New Global.System.Data.DataColumn("PaintZairyo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaintZairyo)
            Me.columnPRate = New Global.System.Data.DataColumn("PRate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRate)
            Me.columnRrate = New Global.System.Data.DataColumn("Rrate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRrate)
            Me.columnSday = New Global.System.Data.DataColumn("Sday", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSday)
            Me.columnSsum = New Global.System.Data.DataColumn("Ssum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSsum)
            Me.columnSum = New Global.System.Data.DataColumn("Sum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum)
            Me.columnSzei = New Global.System.Data.DataColumn("Szei", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzei)
            Me.columnZKomiSum = New Global.System.Data.DataColumn("ZKomiSum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZKomiSum)
            Me.columnKDPNo = New Global.System.Data.DataColumn("KDPNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDPNo)
            Me.columnKJNo = New Global.System.Data.DataColumn("KJNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKJNo)
            Me.columnEg = New Global.System.Data.DataColumn("Eg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEg)
            Me.columnIroNo = New Global.System.Data.DataColumn("IroNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroNo)
            Me.columnIroSyurui = New Global.System.Data.DataColumn("IroSyurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroSyurui)
            Me.columnJyusyo1 = New Global.System.Data.DataColumn("Jyusyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyusyo1)
            Me.columnJyusyo2 = New Global.System.Data.DataColumn("Jyusyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyusyo2)
            Me.columnKaisyaJ1 = New Global.System.Data.DataColumn("KaisyaJ1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaJ1)
            Me.columnKaisyaJ2 = New Global.System.Data.DataColumn("KaisyaJ2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaJ2)
            Me.columnKaisyaN = New Global.System.Data.DataColumn("KaisyaN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaN)
            Me.columnKaisyaPost = New Global.System.Data.DataColumn("KaisyaPost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaisyaPost)
            Me.columnKatasiki = New Global.System.Data.DataColumn("Katasiki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKatasiki)
            Me.columnKataSitei = New Global.System.Data.DataColumn("KataSitei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKataSitei)
            Me.columnKKubun = New Global.System.Data.DataColumn("KKubun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKubun)
            Me.columnKoukinou = New Global.System.Data.DataColumn("Koukinou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoukinou)
            Me.columnKS = New Global.System.Data.DataColumn("KS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKS)
            Me.columnMeka = New Global.System.Data.DataColumn("Meka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeka)
            Me.columnNamae = New Global.System.Data.DataColumn("Namae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamae)
            Me.columnNyuDay = New Global.System.Data.DataColumn("NyuDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyuDay)
            Me.columnPost = New Global.System.Data.DataColumn("Post", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPost)
            Me.columnRuibetu = New Global.System.Data.DataColumn("Ruibetu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuibetu)
            Me.columnSNo = New Global.System.Data.DataColumn("SNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNo)
            Me.columnSoukou = New Global.System.Data.DataColumn("Soukou", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoukou)
            Me.columnSyajyu = New Global.System.Data.DataColumn("Syajyu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyajyu)
            Me.columnSyamei = New Global.System.Data.DataColumn("Syamei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyamei)
            Me.columnSyataiNo = New Global.System.Data.DataColumn("SyataiNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyataiNo)
            Me.columnSyonendo = New Global.System.Data.DataColumn("Syonendo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyonendo)
            Me.columnTouroku = New Global.System.Data.DataColumn("Touroku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTouroku)
            Me.columnYuko = New Global.System.Data.DataColumn("Yuko", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYuko)
            Me.columnBDPNo = New Global.System.Data.DataColumn("BDPNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDPNo)
            Me.columnBno = New Global.System.Data.DataColumn("Bno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBno)
            Me.columnBBNo = New Global.System.Data.DataColumn("BBNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBNo)
            Me.columnBbui = New Global.System.Data.DataColumn("Bbui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBbui)
            Me.columnBkosu = New Global.System.Data.DataColumn("Bkosu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBkosu)
            Me.columnBktin = New Global.System.Data.DataColumn("Bktin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBktin)
            Me.columnBSBui = New Global.System.Data.DataColumn("BSBui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSBui)
            Me.columnBSG = New Global.System.Data.DataColumn("BSG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSG)
            Me.columnBSisu = New Global.System.Data.DataColumn("BSisu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSisu)
            Me.columnBtnka = New Global.System.Data.DataColumn("Btnka", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtnka)
            Me.columnBuhin = New Global.System.Data.DataColumn("Buhin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuhin)
            Me.columnBuhinBG = New Global.System.Data.DataColumn("BuhinBG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuhinBG)
            Me.columnSzeiGaku = New Global.System.Data.DataColumn("SzeiGaku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzeiGaku)
            Me.columnBSort = New Global.System.Data.DataColumn("BSort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSort)
            Me.columnPSort = New Global.System.Data.DataColumn("PSort", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPSort)
            Me.columnBBNo_A = New Global.System.Data.DataColumn("BBNo_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBNo_A)
            Me.columnBBNo_B = New Global.System.Data.DataColumn("BBNo_B", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBNo_B)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDPRow() As DPRow
            Return CType(Me.NewRow,DPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DPRowChangedEvent) Is Nothing) Then
                RaiseEvent DPRowChanged(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DPRowChangingEvent) Is Nothing) Then
                RaiseEvent DPRowChanging(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DPRowDeletedEvent) Is Nothing) Then
                RaiseEvent DPRowDeleted(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DPRowDeletingEvent) Is Nothing) Then
                RaiseEvent DPRowDeleting(Me, New DPRowChangeEvent(CType(e.Row,DPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDPRow(ByVal row As DPRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPrintM = New DsPrintM()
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
            attribute2.FixedValue = "DPDataTable"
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
    Partial Public Class DP_aRow
        Inherits Global.System.Data.DataRow
        
        Private tableDP_a As DP_aDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDP_a = CType(Me.Table,DP_aDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dno() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.DnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Dno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.DnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Azukari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.AzukariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Azukari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.AzukariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BssumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Bssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BssumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.DMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'DMemo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.DMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gsum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.GsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Gsum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.GsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hdai() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.HdaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Hdai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.HdaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HZSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.HZSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'HZSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.HZSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Knebiki() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KnebikiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Knebiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KnebikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Knebikiritu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KnebikirituColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Knebikiritu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KnebikirituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KssumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Kssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KssumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NebikiGSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.NebikiGSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'NebikiGSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.NebikiGSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintBump() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.PaintBumpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'PaintBump' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.PaintBumpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.PaintSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'PaintSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.PaintSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintZairyo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.PaintZairyoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'PaintZairyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.PaintZairyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.PRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'PRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.PRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rrate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.RrateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Rrate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.RrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sday() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SdayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Sday' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Sum]() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Szei() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SzeiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Szei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SzeiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
