Option Strict Off
Option Explicit On

Partial Public Class DsPrintM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDPNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.BDPNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BDPNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BDPNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BBNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BBNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BBNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BBNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bbui() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.BbuiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bbui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BbuiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bkosu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BkosuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bkosu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BkosuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bktin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BktinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Bktin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BktinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSBui() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.BSBuiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BSBui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BSBuiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.BSGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BSG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSisu() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDP.BSisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BSisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btnka() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BtnkaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Btnka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BtnkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buhin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BuhinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Buhin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BuhinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BuhinBG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.BuhinBGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BuhinBG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BuhinBGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SzeiGaku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SzeiGakuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'SzeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SzeiGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSort() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDP.BSortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BSort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSort() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDP.PSortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PSort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BBNo_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BBNo_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BBNo_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BBNo_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BBNo_B() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.BBNo_BColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'BBNo_B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.BBNo_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDnoNull() As Boolean
            Return Me.IsNull(Me.tableDP.DnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDnoNull()
            Me(Me.tableDP.DnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAzukariNull() As Boolean
            Return Me.IsNull(Me.tableDP.AzukariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAzukariNull()
            Me(Me.tableDP.AzukariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBssumNull() As Boolean
            Return Me.IsNull(Me.tableDP.BssumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBssumNull()
            Me(Me.tableDP.BssumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDMemoNull() As Boolean
            Return Me.IsNull(Me.tableDP.DMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDMemoNull()
            Me(Me.tableDP.DMemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGsumNull() As Boolean
            Return Me.IsNull(Me.tableDP.GsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGsumNull()
            Me(Me.tableDP.GsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHdaiNull() As Boolean
            Return Me.IsNull(Me.tableDP.HdaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHdaiNull()
            Me(Me.tableDP.HdaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHZSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.HZSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHZSumNull()
            Me(Me.tableDP.HZSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKnebikiNull() As Boolean
            Return Me.IsNull(Me.tableDP.KnebikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKnebikiNull()
            Me(Me.tableDP.KnebikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKnebikirituNull() As Boolean
            Return Me.IsNull(Me.tableDP.KnebikirituColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKnebikirituNull()
            Me(Me.tableDP.KnebikirituColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKssumNull() As Boolean
            Return Me.IsNull(Me.tableDP.KssumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKssumNull()
            Me(Me.tableDP.KssumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNebikiGSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.NebikiGSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNebikiGSumNull()
            Me(Me.tableDP.NebikiGSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintBumpNull() As Boolean
            Return Me.IsNull(Me.tableDP.PaintBumpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintBumpNull()
            Me(Me.tableDP.PaintBumpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.PaintSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintSumNull()
            Me(Me.tableDP.PaintSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaintZairyoNull() As Boolean
            Return Me.IsNull(Me.tableDP.PaintZairyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaintZairyoNull()
            Me(Me.tableDP.PaintZairyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRateNull() As Boolean
            Return Me.IsNull(Me.tableDP.PRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRateNull()
            Me(Me.tableDP.PRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRrateNull() As Boolean
            Return Me.IsNull(Me.tableDP.RrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRrateNull()
            Me(Me.tableDP.RrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSdayNull() As Boolean
            Return Me.IsNull(Me.tableDP.SdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSdayNull()
            Me(Me.tableDP.SdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSsumNull() As Boolean
            Return Me.IsNull(Me.tableDP.SsumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSsumNull()
            Me(Me.tableDP.SsumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.SumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumNull()
            Me(Me.tableDP.SumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSzeiNull() As Boolean
            Return Me.IsNull(Me.tableDP.SzeiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSzeiNull()
            Me(Me.tableDP.SzeiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZKomiSumNull() As Boolean
            Return Me.IsNull(Me.tableDP.ZKomiSumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZKomiSumNull()
            Me(Me.tableDP.ZKomiSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDPNoNull() As Boolean
            Return Me.IsNull(Me.tableDP.KDPNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDPNoNull()
            Me(Me.tableDP.KDPNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKJNoNull() As Boolean
            Return Me.IsNull(Me.tableDP.KJNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKJNoNull()
            Me(Me.tableDP.KJNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEgNull() As Boolean
            Return Me.IsNull(Me.tableDP.EgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEgNull()
            Me(Me.tableDP.EgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroNoNull() As Boolean
            Return Me.IsNull(Me.tableDP.IroNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroNoNull()
            Me(Me.tableDP.IroNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroSyuruiNull() As Boolean
            Return Me.IsNull(Me.tableDP.IroSyuruiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroSyuruiNull()
            Me(Me.tableDP.IroSyuruiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyo1Null() As Boolean
            Return Me.IsNull(Me.tableDP.Jyusyo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyo1Null()
            Me(Me.tableDP.Jyusyo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyo2Null() As Boolean
            Return Me.IsNull(Me.tableDP.Jyusyo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyo2Null()
            Me(Me.tableDP.Jyusyo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaJ1Null() As Boolean
            Return Me.IsNull(Me.tableDP.KaisyaJ1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaJ1Null()
            Me(Me.tableDP.KaisyaJ1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaJ2Null() As Boolean
            Return Me.IsNull(Me.tableDP.KaisyaJ2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaJ2Null()
            Me(Me.tableDP.KaisyaJ2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaNNull() As Boolean
            Return Me.IsNull(Me.tableDP.KaisyaNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaNNull()
            Me(Me.tableDP.KaisyaNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaPostNull() As Boolean
            Return Me.IsNull(Me.tableDP.KaisyaPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaPostNull()
            Me(Me.tableDP.KaisyaPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKatasikiNull() As Boolean
            Return Me.IsNull(Me.tableDP.KatasikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKatasikiNull()
            Me(Me.tableDP.KatasikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKataSiteiNull() As Boolean
            Return Me.IsNull(Me.tableDP.KataSiteiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKataSiteiNull()
            Me(Me.tableDP.KataSiteiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKKubunNull() As Boolean
            Return Me.IsNull(Me.tableDP.KKubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKKubunNull()
            Me(Me.tableDP.KKubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoukinouNull() As Boolean
            Return Me.IsNull(Me.tableDP.KoukinouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoukinouNull()
            Me(Me.tableDP.KoukinouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKSNull() As Boolean
            Return Me.IsNull(Me.tableDP.KSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKSNull()
            Me(Me.tableDP.KSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMekaNull() As Boolean
            Return Me.IsNull(Me.tableDP.MekaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMekaNull()
            Me(Me.tableDP.MekaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNamaeNull() As Boolean
            Return Me.IsNull(Me.tableDP.NamaeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNamaeNull()
            Me(Me.tableDP.NamaeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNyuDayNull() As Boolean
            Return Me.IsNull(Me.tableDP.NyuDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNyuDayNull()
            Me(Me.tableDP.NyuDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostNull() As Boolean
            Return Me.IsNull(Me.tableDP.PostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostNull()
            Me(Me.tableDP.PostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRuibetuNull() As Boolean
            Return Me.IsNull(Me.tableDP.RuibetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRuibetuNull()
            Me(Me.tableDP.RuibetuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNoNull() As Boolean
            Return Me.IsNull(Me.tableDP.SNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNoNull()
            Me(Me.tableDP.SNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoukouNull() As Boolean
            Return Me.IsNull(Me.tableDP.SoukouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoukouNull()
            Me(Me.tableDP.SoukouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyajyuNull() As Boolean
            Return Me.IsNull(Me.tableDP.SyajyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyajyuNull()
            Me(Me.tableDP.SyajyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyameiNull() As Boolean
            Return Me.IsNull(Me.tableDP.SyameiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyameiNull()
            Me(Me.tableDP.SyameiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyataiNoNull() As Boolean
            Return Me.IsNull(Me.tableDP.SyataiNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyataiNoNull()
            Me(Me.tableDP.SyataiNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyonendoNull() As Boolean
            Return Me.IsNull(Me.tableDP.SyonendoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyonendoNull()
            Me(Me.tableDP.SyonendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourokuNull() As Boolean
            Return Me.IsNull(Me.tableDP.TourokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourokuNull()
            Me(Me.tableDP.TourokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYukoNull() As Boolean
            Return Me.IsNull(Me.tableDP.YukoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYukoNull()
            Me(Me.tableDP.YukoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
