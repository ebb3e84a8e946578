Partial Public Class DsPrintM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.DMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'DMemo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.DMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gsum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.GsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Gsum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.GsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hdai() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.HdaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Hdai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.HdaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HZSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.HZSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'HZSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.HZSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Knebiki() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.KnebikiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Knebiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KnebikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Knebikiritu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.KnebikirituColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Knebikiritu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KnebikirituColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.KssumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Kssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KssumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NebikiGSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.NebikiGSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'NebikiGSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.NebikiGSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintBump() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.PaintBumpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintBump' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PaintBumpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.PaintSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PaintSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaintZairyo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.PaintZairyoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PaintZairyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PaintZairyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.PRateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'PRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rrate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.RrateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Rrate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.RrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sday() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDP.SdayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Sday' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ssum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SsumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Ssum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Sum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Szei() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SzeiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Szei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SzeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZKomiSum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.ZKomiSumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'ZKomiSum' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.ZKomiSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDPNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KDPNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KDPNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KDPNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KJNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.KJNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KJNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KJNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eg() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.EgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Eg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.EgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.IroNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'IroNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.IroNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroSyurui() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.IroSyuruiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'IroSyurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.IroSyuruiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.Jyusyo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Jyusyo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.Jyusyo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.Jyusyo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Jyusyo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.Jyusyo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaJ1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KaisyaJ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KaisyaJ1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KaisyaJ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaJ2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KaisyaJ2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KaisyaJ2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KaisyaJ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KaisyaNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KaisyaN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KaisyaNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaPost() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KaisyaPostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KaisyaPost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KaisyaPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Katasiki() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KatasikiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Katasiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KatasikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KataSitei() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KataSiteiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KataSitei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KataSiteiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KKubun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDP.KKubunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KKubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KKubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koukinou() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KoukinouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Koukinou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KoukinouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.KSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'KS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.KSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meka() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.MekaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Meka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.MekaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Namae() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.NamaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Namae' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.NamaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NyuDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDP.NyuDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'NyuDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.NyuDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.PostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Post' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ruibetu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.RuibetuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Ruibetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.RuibetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'SNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soukou() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SoukouColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Soukou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SoukouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syajyu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDP.SyajyuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Syajyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SyajyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syamei() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.SyameiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Syamei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SyameiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyataiNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.SyataiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'SyataiNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SyataiNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syonendo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.SyonendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Syonendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.SyonendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Touroku() As String
            Get
                Try 
                    Return CType(Me(Me.tableDP.TourokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Touroku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.TourokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yuko() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDP.YukoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'DP' にある列 'Yuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableDP.YukoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
