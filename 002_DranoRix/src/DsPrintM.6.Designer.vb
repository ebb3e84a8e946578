Option Strict Off
Option Explicit On

Partial Public Class DsPrintM
    Inherits Global.System.Data.DataSet
    
    Public Partial Class DP_aRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BBNo_B() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BBNo_BColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BBNo_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BBNo_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDnoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.DnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDnoNull()
            Me(Me.tableDP_a.DnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAzukariNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.AzukariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAzukariNull()
            Me(Me.tableDP_a.AzukariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBssumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BssumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBssumNull()
            Me(Me.tableDP_a.BssumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMemoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.DMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMemoNull()
            Me(Me.tableDP_a.DMemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGsumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.GsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGsumNull()
            Me(Me.tableDP_a.GsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdaiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.HdaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdaiNull()
            Me(Me.tableDP_a.HdaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHZSumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.HZSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHZSumNull()
            Me(Me.tableDP_a.HZSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKnebikiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KnebikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKnebikiNull()
            Me(Me.tableDP_a.KnebikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKnebikirituNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KnebikirituColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKnebikirituNull()
            Me(Me.tableDP_a.KnebikirituColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKssumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KssumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKssumNull()
            Me(Me.tableDP_a.KssumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNebikiGSumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.NebikiGSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNebikiGSumNull()
            Me(Me.tableDP_a.NebikiGSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintBumpNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.PaintBumpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintBumpNull()
            Me(Me.tableDP_a.PaintBumpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintSumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.PaintSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintSumNull()
            Me(Me.tableDP_a.PaintSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintZairyoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.PaintZairyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintZairyoNull()
            Me(Me.tableDP_a.PaintZairyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRateNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.PRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRateNull()
            Me(Me.tableDP_a.PRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrateNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.RrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrateNull()
            Me(Me.tableDP_a.RrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSdayNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSdayNull()
            Me(Me.tableDP_a.SdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSsumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSsumNull()
            Me(Me.tableDP_a.SsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumNull()
            Me(Me.tableDP_a.SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSzeiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SzeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSzeiNull()
            Me(Me.tableDP_a.SzeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZKomiSumNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.ZKomiSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZKomiSumNull()
            Me(Me.tableDP_a.ZKomiSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDPNoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KDPNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDPNoNull()
            Me(Me.tableDP_a.KDPNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKJNoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KJNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKJNoNull()
            Me(Me.tableDP_a.KJNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEgNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.EgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEgNull()
            Me(Me.tableDP_a.EgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroNoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.IroNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroNoNull()
            Me(Me.tableDP_a.IroNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroSyuruiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.IroSyuruiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroSyuruiNull()
            Me(Me.tableDP_a.IroSyuruiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyo1Null() As Boolean
            Return Me.IsNull(Me.tableDP_a.Jyusyo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyo1Null()
            Me(Me.tableDP_a.Jyusyo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyo2Null() As Boolean
            Return Me.IsNull(Me.tableDP_a.Jyusyo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyo2Null()
            Me(Me.tableDP_a.Jyusyo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaJ1Null() As Boolean
            Return Me.IsNull(Me.tableDP_a.KaisyaJ1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaJ1Null()
            Me(Me.tableDP_a.KaisyaJ1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaJ2Null() As Boolean
            Return Me.IsNull(Me.tableDP_a.KaisyaJ2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaJ2Null()
            Me(Me.tableDP_a.KaisyaJ2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaNNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KaisyaNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaNNull()
            Me(Me.tableDP_a.KaisyaNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaPostNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KaisyaPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaPostNull()
            Me(Me.tableDP_a.KaisyaPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKatasikiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KatasikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKatasikiNull()
            Me(Me.tableDP_a.KatasikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKataSiteiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KataSiteiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKataSiteiNull()
            Me(Me.tableDP_a.KataSiteiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKKubunNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KKubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKKubunNull()
            Me(Me.tableDP_a.KKubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoukinouNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KoukinouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoukinouNull()
            Me(Me.tableDP_a.KoukinouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKSNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.KSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKSNull()
            Me(Me.tableDP_a.KSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMekaNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.MekaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMekaNull()
            Me(Me.tableDP_a.MekaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNamaeNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.NamaeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNamaeNull()
            Me(Me.tableDP_a.NamaeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNyuDayNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.NyuDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNyuDayNull()
            Me(Me.tableDP_a.NyuDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.PostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostNull()
            Me(Me.tableDP_a.PostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRuibetuNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.RuibetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRuibetuNull()
            Me(Me.tableDP_a.RuibetuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNoNull()
            Me(Me.tableDP_a.SNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoukouNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SoukouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoukouNull()
            Me(Me.tableDP_a.SoukouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyajyuNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SyajyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyajyuNull()
            Me(Me.tableDP_a.SyajyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyameiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SyameiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyameiNull()
            Me(Me.tableDP_a.SyameiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyataiNoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SyataiNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyataiNoNull()
            Me(Me.tableDP_a.SyataiNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyonendoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SyonendoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyonendoNull()
            Me(Me.tableDP_a.SyonendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourokuNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.TourokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourokuNull()
            Me(Me.tableDP_a.TourokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYukoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.YukoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYukoNull()
            Me(Me.tableDP_a.YukoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDPNoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BDPNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDPNoNull()
            Me(Me.tableDP_a.BDPNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBnoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBnoNull()
            Me(Me.tableDP_a.BnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBBNoNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BBNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBBNoNull()
            Me(Me.tableDP_a.BBNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBbuiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BbuiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBbuiNull()
            Me(Me.tableDP_a.BbuiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBkosuNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BkosuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBkosuNull()
            Me(Me.tableDP_a.BkosuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBktinNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BktinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBktinNull()
            Me(Me.tableDP_a.BktinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSBuiNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BSBuiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSBuiNull()
            Me(Me.tableDP_a.BSBuiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSGNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BSGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSGNull()
            Me(Me.tableDP_a.BSGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSisuNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BSisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSisuNull()
            Me(Me.tableDP_a.BSisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtnkaNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BtnkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtnkaNull()
            Me(Me.tableDP_a.BtnkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuhinNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BuhinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuhinNull()
            Me(Me.tableDP_a.BuhinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuhinBGNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BuhinBGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuhinBGNull()
            Me(Me.tableDP_a.BuhinBGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSzeiGakuNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.SzeiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSzeiGakuNull()
            Me(Me.tableDP_a.SzeiGakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSortNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BSortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSortNull()
            Me(Me.tableDP_a.BSortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSortNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.PSortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSortNull()
            Me(Me.tableDP_a.PSortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBBNo_ANull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BBNo_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBBNo_ANull()
            Me(Me.tableDP_a.BBNo_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBBNo_BNull() As Boolean
            Return Me.IsNull(Me.tableDP_a.BBNo_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBBNo_BNull()
            Me(Me.tableDP_a.BBNo_BColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DPRow
        Inherits Global.System.Data.DataRow
        
        Private tableDP As DPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDP = CType(Me.Table,DPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dno() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.DnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Dno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.DnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Azukari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.AzukariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Azukari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.AzukariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BssumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BssumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
