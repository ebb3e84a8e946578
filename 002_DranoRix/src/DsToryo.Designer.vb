'''<summary>塗料 (M_Toryo)</summary>
Public Class DsToryo
    Inherits Global.System.Data.DataSet

    Private tableM_Toryo As M_ToryoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsToryo"
        Me.tableM_Toryo = New M_ToryoDataTable()
        MyBase.Tables.Add(Me.tableM_Toryo)
    End Sub

    Public ReadOnly Property M_Toryo() As M_ToryoDataTable
        Get
            Return Me.tableM_Toryo
        End Get
    End Property

    Public Class M_ToryoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("M_Toryo")
            Me.Columns.Add("ToryoNo", GetType(Integer))
            Me.Columns.Add("Toryo", GetType(String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Global.System.Data.DataRow
            Get
                Return Me.Rows(index)
            End Get
        End Property
    End Class
End Class
