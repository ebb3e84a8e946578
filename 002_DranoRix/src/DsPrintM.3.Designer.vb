Partial Public Class DsPrintM
    Inherits System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AzukariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAzukari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BssumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBssum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HdaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHdai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HZSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHZSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KnebikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKnebiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KnebikirituColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKnebikiritu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KssumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKssum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NebikiGSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNebikiGSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaintBumpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintBump
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaintSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaintZairyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaintZairyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSsum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZKomiSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZKomiSum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KDPNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDPNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KJNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKJNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEg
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
        Public ReadOnly Property KKubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKKubun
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
        Public ReadOnly Property BDPNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDPNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BBNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBBNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BbuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBbui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BkosuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBkosu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BktinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBktin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSBuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSBui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BtnkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtnka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuhinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuhin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BuhinBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuhinBG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SzeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSzeiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BBNo_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBBNo_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BBNo_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBBNo_B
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DPRow
            Get
                Return CType(Me.Rows(index),DPRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDPRow(ByVal row As DPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDPRow( _
                    ByVal Dno As String,  _
                    ByVal Azukari As Integer,  _
                    ByVal Bssum As Integer,  _
                    ByVal DMemo As String,  _
                    ByVal Gsum As Integer,  _
                    ByVal Hdai As String,  _
                    ByVal HZSum As Integer,  _
                    ByVal Knebiki As Integer,  _
                    ByVal Knebikiritu As Integer,  _
                    ByVal Kssum As Integer,  _
                    ByVal NebikiGSum As Integer,  _
                    ByVal PaintBump As Integer,  _
                    ByVal PaintSum As Integer,  _
                    ByVal PaintZairyo As Integer,  _
                    ByVal PRate As Integer,  _
                    ByVal Rrate As Integer,  _
                    ByVal Sday As Date,  _
                    ByVal Ssum As Integer,  _
                    ByVal Sum As Integer,  _
                    ByVal Szei As Integer,  _
                    ByVal ZKomiSum As Integer,  _
                    ByVal KDPNo As String,  _
                    ByVal KJNo As Integer,  _
                    ByVal Eg As String,  _
                    ByVal IroNo As String,  _
                    ByVal IroSyurui As String,  _
                    ByVal Jyusyo1 As String,  _
                    ByVal Jyusyo2 As String,  _
                    ByVal KaisyaJ1 As String,  _
                    ByVal KaisyaJ2 As String,  _
                    ByVal KaisyaN As String,  _
                    ByVal KaisyaPost As String,  _
                    ByVal Katasiki As String,  _
                    ByVal KataSitei As String,  _
                    ByVal KKubun As Boolean,  _
                    ByVal Koukinou As String,  _
                    ByVal KS As String,  _
                    ByVal Meka As String,  _
                    ByVal Namae As String,  _
                    ByVal NyuDay As Date,  _
                    ByVal Post As String,  _
                    ByVal Ruibetu As String,  _
                    ByVal SNo As Integer,  _
                    ByVal Soukou As Integer,  _
                    ByVal Syajyu As Integer,  _
                    ByVal Syamei As String,  _
                    ByVal SyataiNo As String,  _
                    ByVal Syonendo As String,  _
                    ByVal Touroku As String,  _
                    ByVal Yuko As Date,  _
                    ByVal BDPNo As String,  _
                    ByVal Bno As Integer,  _
                    ByVal BBNo As Integer,  _
                    ByVal Bbui As String,  _
                    ByVal Bkosu As Integer,  _
                    ByVal Bktin As Integer,  _
                    ByVal BSBui As String,  _
                    ByVal BSG As String,  _
                    ByVal BSisu As Double,  _
                    ByVal Btnka As Integer,  _
                    ByVal Buhin As Integer,  _
                    ByVal BuhinBG As String,  _
                    ByVal SzeiGaku As Integer,  _
                    ByVal BSort As Boolean,  _
                    ByVal PSort As Boolean,  _
                    ByVal BBNo_A As Integer,  _
                    ByVal BBNo_B As Integer) As DPRow
            Dim rowDPRow As DPRow = CType(Me.NewRow,DPRow)
            Dim columnValuesArray() As Object = New Object() {Dno, Azukari, Bssum, DMemo, Gsum, Hdai, HZSum, Knebiki, Knebikiritu, Kssum, NebikiGSum, PaintBump, PaintSum, PaintZairyo, PRate, Rrate, Sday, Ssum, Sum, Szei, ZKomiSum, KDPNo, KJNo, Eg, IroNo, IroSyurui, Jyusyo1, Jyusyo2, KaisyaJ1, KaisyaJ2, KaisyaN, KaisyaPost, Katasiki, KataSitei, KKubun, Koukinou, KS, Meka, Namae, NyuDay, Post, Ruibetu, SNo, Soukou, Syajyu, Syamei, SyataiNo, Syonendo, Touroku, Yuko, BDPNo, Bno, BBNo, Bbui, Bkosu, Bktin, BSBui, BSG, BSisu, Btnka, Buhin, BuhinBG, SzeiGaku, BSort, PSort, BBNo_A, BBNo_B}
            rowDPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDPRow)
            Return rowDPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DPDataTable = CType(MyBase.Clone,DPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDno = MyBase.Columns("Dno")
            Me.columnAzukari = MyBase.Columns("Azukari")
            Me.columnBssum = MyBase.Columns("Bssum")
            Me.columnDMemo = MyBase.Columns("DMemo")
            Me.columnGsum = MyBase.Columns("Gsum")
            Me.columnHdai = MyBase.Columns("Hdai")
            Me.columnHZSum = MyBase.Columns("HZSum")
            Me.columnKnebiki = MyBase.Columns("Knebiki")
            Me.columnKnebikiritu = MyBase.Columns("Knebikiritu")
            Me.columnKssum = MyBase.Columns("Kssum")
            Me.columnNebikiGSum = MyBase.Columns("NebikiGSum")
            Me.columnPaintBump = MyBase.Columns("PaintBump")
            Me.columnPaintSum = MyBase.Columns("PaintSum")
            Me.columnPaintZairyo = MyBase.Columns("PaintZairyo")
            Me.columnPRate = MyBase.Columns("PRate")
            Me.columnRrate = MyBase.Columns("Rrate")
            Me.columnSday = MyBase.Columns("Sday")
            Me.columnSsum = MyBase.Columns("Ssum")
            Me.columnSum = MyBase.Columns("Sum")
            Me.columnSzei = MyBase.Columns("Szei")
            Me.columnZKomiSum = MyBase.Columns("ZKomiSum")
            Me.columnKDPNo = MyBase.Columns("KDPNo")
            Me.columnKJNo = MyBase.Columns("KJNo")
            Me.columnEg = MyBase.Columns("Eg")
            Me.columnIroNo = MyBase.Columns("IroNo")
            Me.columnIroSyurui = MyBase.Columns("IroSyurui")
            Me.columnJyusyo1 = MyBase.Columns("Jyusyo1")
            Me.columnJyusyo2 = MyBase.Columns("Jyusyo2")
            Me.columnKaisyaJ1 = MyBase.Columns("KaisyaJ1")
            Me.columnKaisyaJ2 = MyBase.Columns("KaisyaJ2")
            Me.columnKaisyaN = MyBase.Columns("KaisyaN")
            Me.columnKaisyaPost = MyBase.Columns("KaisyaPost")
            Me.columnKatasiki = MyBase.Columns("Katasiki")
            Me.columnKataSitei = MyBase.Columns("KataSitei")
            Me.columnKKubun = MyBase.Columns("KKubun")
            Me.columnKoukinou = MyBase.Columns("Koukinou")
            Me.columnKS = MyBase.Columns("KS")
            Me.columnMeka = MyBase.Columns("Meka")
            Me.columnNamae = MyBase.Columns("Namae")
            Me.columnNyuDay = MyBase.Columns("NyuDay")
            Me.columnPost = MyBase.Columns("Post")
            Me.columnRuibetu = MyBase.Columns("Ruibetu")
            Me.columnSNo = MyBase.Columns("SNo")
            Me.columnSoukou = MyBase.Columns("Soukou")
            Me.columnSyajyu = MyBase.Columns("Syajyu")
            Me.columnSyamei = MyBase.Columns("Syamei")
            Me.columnSyataiNo = MyBase.Columns("SyataiNo")
            Me.columnSyonendo = MyBase.Columns("Syonendo")
            Me.columnTouroku = MyBase.Columns("Touroku")
            Me.columnYuko = MyBase.Columns("Yuko")
            Me.columnBDPNo = MyBase.Columns("BDPNo")
            Me.columnBno = MyBase.Columns("Bno")
            Me.columnBBNo = MyBase.Columns("BBNo")
            Me.columnBbui = MyBase.Columns("Bbui")
            Me.columnBkosu = MyBase.Columns("Bkosu")
            Me.columnBktin = MyBase.Columns("Bktin")
            Me.columnBSBui = MyBase.Columns("BSBui")
            Me.columnBSG = MyBase.Columns("BSG")
            Me.columnBSisu = MyBase.Columns("BSisu")
            Me.columnBtnka = MyBase.Columns("Btnka")
            Me.columnBuhin = MyBase.Columns("Buhin")
            Me.columnBuhinBG = MyBase.Columns("BuhinBG")
            Me.columnSzeiGaku = MyBase.Columns("SzeiGaku")
            Me.columnBSort = MyBase.Columns("BSort")
            Me.columnPSort = MyBase.Columns("PSort")
            Me.columnBBNo_A = MyBase.Columns("BBNo_A")
            Me.columnBBNo_B = MyBase.Columns("BBNo_B")
        End Sub
        
    End Class
    
End Class
