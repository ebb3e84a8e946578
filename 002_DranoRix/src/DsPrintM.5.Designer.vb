Option Strict Off
Option Explicit On

Partial Public Class DsPrintM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DP_aRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZKomiSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.ZKomiSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'ZKomiSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.ZKomiSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDPNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KDPNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KDPNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KDPNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KJNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KJNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KJNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KJNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eg() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.EgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Eg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.EgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.IroNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'IroNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.IroNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroSyurui() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.IroSyuruiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'IroSyurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.IroSyuruiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.Jyusyo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Jyusyo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.Jyusyo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.Jyusyo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Jyusyo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.Jyusyo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaJ1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KaisyaJ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KaisyaJ1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KaisyaJ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaJ2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KaisyaJ2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KaisyaJ2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KaisyaJ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KaisyaNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KaisyaN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KaisyaNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaPost() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KaisyaPostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KaisyaPost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KaisyaPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Katasiki() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KatasikiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Katasiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KatasikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KataSitei() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KataSiteiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KataSitei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KataSiteiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KKubun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KKubunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KKubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KKubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koukinou() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KoukinouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Koukinou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KoukinouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.KSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'KS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.KSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meka() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.MekaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Meka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.MekaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Namae() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.NamaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Namae' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.NamaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NyuDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.NyuDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'NyuDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.NyuDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.PostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Post' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ruibetu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.RuibetuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Ruibetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.RuibetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'SNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soukou() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SoukouColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Soukou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SoukouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syajyu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SyajyuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Syajyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SyajyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syamei() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SyameiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Syamei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SyameiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyataiNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SyataiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'SyataiNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SyataiNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syonendo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SyonendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Syonendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SyonendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Touroku() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.TourokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Touroku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.TourokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yuko() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.YukoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Yuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.YukoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDPNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BDPNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BDPNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BDPNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Bno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BBNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BBNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BBNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BBNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bbui() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BbuiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Bbui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BbuiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bkosu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BkosuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Bkosu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BkosuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bktin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BktinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Bktin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BktinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSBui() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BSBuiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BSBui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BSBuiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BSGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BSG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSisu() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BSisuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BSisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BSisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Btnka() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BtnkaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Btnka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BtnkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Buhin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BuhinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'Buhin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BuhinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BuhinBG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BuhinBGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BuhinBG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BuhinBGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SzeiGaku() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.SzeiGakuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'SzeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.SzeiGakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSort() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BSortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BSort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSort() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.PSortColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'PSort' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.PSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BBNo_A() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP_a.BBNo_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP_a' にある列 'BBNo_A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP_a.BBNo_AColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
