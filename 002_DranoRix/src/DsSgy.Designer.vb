'''<summary>作業 (M_Sagyo)</summary>
Public Class DsSgy
    Inherits Global.System.Data.DataSet

    Private tableM_Sagyo As M_SagyoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsSgy"
        Me.tableM_Sagyo = New M_SagyoDataTable()
        MyBase.Tables.Add(Me.tableM_Sagyo)
    End Sub

    Public ReadOnly Property M_Sagyo() As M_SagyoDataTable
        Get
            Return Me.tableM_Sagyo
        End Get
    End Property

    Public Class M_SagyoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("M_Sagyo")
            Me.Columns.Add("SGNo", GetType(Integer))
            Me.Columns.Add("Sagyo", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
