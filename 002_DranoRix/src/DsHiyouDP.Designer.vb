'''<summary>費用情報 (tbl_Hiyou)</summary>
Public Class DsHiyouDP
    Inherits Global.System.Data.DataSet

    Private tabletbl_Hiyou As tbl_HiyouDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsHiyouDP"
        Me.tabletbl_Hiyou = New tbl_HiyouDataTable()
        MyBase.Tables.Add(Me.tabletbl_Hiyou)
    End Sub

    Public ReadOnly Property tbl_Hiyou() As tbl_HiyouDataTable
        Get
            Return Me.tabletbl_Hiyou
        End Get
    End Property

    Public Class tbl_HiyouDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tbl_Hiyou")
            Me.Columns.Add("HiNo", GetType(String))
            Me.Columns.Add("HiDPNo", GetType(String))
            Me.Columns.Add("HiyoKingaku", GetType(Integer))
            Me.Columns.Add("HiyoKomoku", GetType(String))
        End Sub
    End Class
End Class
