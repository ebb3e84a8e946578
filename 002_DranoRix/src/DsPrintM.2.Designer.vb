Option Strict Off
Option Explicit On

Partial Public Class DsPrintM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DP_aDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDP_aRow( _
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
                    ByVal BBNo_B As Integer) As DP_aRow
            Dim rowDP_aRow As DP_aRow = CType(Me.NewRow,DP_aRow)
            Dim columnValuesArray() As Object = New Object() {Dno, Azukari, Bssum, DMemo, Gsum, Hdai, HZSum, Knebiki, Knebikiritu, Kssum, NebikiGSum, PaintBump, PaintSum, PaintZairyo, PRate, Rrate, Sday, Ssum, Sum, Szei, ZKomiSum, KDPNo, KJNo, Eg, IroNo, IroSyurui, Jyusyo1, Jyusyo2, KaisyaJ1, KaisyaJ2, KaisyaN, KaisyaPost, Katasiki, KataSitei, KKubun, Koukinou, KS, Meka, Namae, NyuDay, Post, Ruibetu, SNo, Soukou, Syajyu, Syamei, SyataiNo, Syonendo, Touroku, Yuko, BDPNo, Bno, BBNo, Bbui, Bkosu, Bktin, BSBui, BSG, BSisu, Btnka, Buhin, BuhinBG, SzeiGaku, BSort, PSort, BBNo_A, BBNo_B}
            rowDP_aRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDP_aRow)
            Return rowDP_aRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DP_aDataTable = CType(MyBase.Clone,DP_aDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DP_aDataTable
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
            Me.columnDno.MaxLength = 255
            Me.columnDMemo.MaxLength = 536870910
            Me.columnHdai.MaxLength = 100
            Me.columnKDPNo.MaxLength = 50
            Me.columnEg.MaxLength = 255
            Me.columnIroNo.MaxLength = 255
            Me.columnIroSyurui.MaxLength = 255
            Me.columnJyusyo1.MaxLength = 255
            Me.columnJyusyo2.MaxLength = 255
            Me.columnKaisyaJ1.MaxLength = 255
            Me.columnKaisyaJ2.MaxLength = 255
            Me.columnKaisyaN.MaxLength = 255
            Me.columnKaisyaPost.MaxLength = 255
            Me.columnKatasiki.MaxLength = 255
            Me.columnKataSitei.MaxLength = 255
            Me.columnKoukinou.MaxLength = 255
            Me.columnKS.MaxLength = 50
            Me.columnMeka.MaxLength = 255
            Me.columnNamae.MaxLength = 255
            Me.columnPost.MaxLength = 255
            Me.columnRuibetu.MaxLength = 255
            Me.columnSyamei.MaxLength = 255
            Me.columnSyataiNo.MaxLength = 255
            Me.columnSyonendo.MaxLength = 255
            Me.columnTouroku.MaxLength = 255
            Me.columnBDPNo.MaxLength = 50
            Me.columnBbui.MaxLength = 255
            Me.columnBSBui.MaxLength = 255
            Me.columnBSG.MaxLength = 255
            Me.columnBuhinBG.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDP_aRow() As DP_aRow
            Return CType(Me.NewRow,DP_aRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DP_aRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DP_aRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DP_aRowChangedEvent) Is Nothing) Then
                RaiseEvent DP_aRowChanged(Me, New DP_aRowChangeEvent(CType(e.Row,DP_aRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DP_aRowChangingEvent) Is Nothing) Then
                RaiseEvent DP_aRowChanging(Me, New DP_aRowChangeEvent(CType(e.Row,DP_aRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DP_aRowDeletedEvent) Is Nothing) Then
                RaiseEvent DP_aRowDeleted(Me, New DP_aRowChangeEvent(CType(e.Row,DP_aRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DP_aRowDeletingEvent) Is Nothing) Then
                RaiseEvent DP_aRowDeleting(Me, New DP_aRowChangeEvent(CType(e.Row,DP_aRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDP_aRow(ByVal row As DP_aRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsPrintM = New DsPrintM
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
            attribute2.FixedValue = "DP_aDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DPDataTable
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DP"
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
        
        Public Event DPRowChanging As DPRowChangeEventHandler
        
        Public Event DPRowChanged As DPRowChangeEventHandler
        
        Public Event DPRowDeleting As DPRowChangeEventHandler
        
        Public Event DPRowDeleted As DPRowChangeEventHandler
        
    End Class
    
End Class
