'''<summary>高機能塗装 (M_TPKoukino)</summary>
Public Class DsKokino
    Inherits Global.System.Data.DataSet

    Private tableM_TPKoukino As M_TPKoukinoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsKokino"
        Me.tableM_TPKoukino = New M_TPKoukinoDataTable()
        MyBase.Tables.Add(Me.tableM_TPKoukino)
    End Sub

    Public ReadOnly Property M_TPKoukino() As M_TPKoukinoDataTable
        Get
            Return Me.tableM_TPKoukino
        End Get
    End Property

    Public Class M_TPKoukinoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("M_TPKoukino")
            Me.Columns.Add("KokinoNo", GetType(Double))
            Me.Columns.Add("高機能塗装", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
