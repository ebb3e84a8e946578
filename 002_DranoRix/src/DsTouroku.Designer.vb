'''<summary>登録地 (M_TRegistPlace)</summary>
Public Class DsTouroku
    Inherits Global.System.Data.DataSet

    Private tableM_TRegistPlace_ As M_TRegistPlace_DataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsTouroku"
        Me.tableM_TRegistPlace_ = New M_TRegistPlace_DataTable()
        MyBase.Tables.Add(Me.tableM_TRegistPlace_)
    End Sub

    Public ReadOnly Property M_TRegistPlace_() As M_TRegistPlace_DataTable
        Get
            Return Me.tableM_TRegistPlace_
        End Get
    End Property

    Public Class M_TRegistPlace_DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("M_TRegistPlace ")
            Me.Columns.Add("TNo", GetType(Double))
            Me.Columns.Add("Touroku", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
