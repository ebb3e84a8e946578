'''<summary>敬称 (M_TKesyo)</summary>
Public Class Dskeisyou
    Inherits Global.System.Data.DataSet

    Private tableM_TKesyo As M_TKesyoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "Dskeisyou"
        Me.tableM_TKesyo = New M_TKesyoDataTable()
        MyBase.Tables.Add(Me.tableM_TKesyo)
    End Sub

    Public ReadOnly Property M_TKesyo() As M_TKesyoDataTable
        Get
            Return Me.tableM_TKesyo
        End Get
    End Property

    Public Class M_TKesyoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("M_TKesyo")
            Me.Columns.Add("Kesyo", GetType(String))
            Me.Columns.Add("KesyoNo", GetType(Double))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
