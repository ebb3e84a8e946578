'''<summary>値引き (Nebiki)</summary>
Public Class DsNebiki
    Inherits Global.System.Data.DataSet

    Private tableNebiki As NebikiDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsNebiki"
        Me.tableNebiki = New NebikiDataTable()
        MyBase.Tables.Add(Me.tableNebiki)
    End Sub

    Public ReadOnly Property Nebiki() As NebikiDataTable
        Get
            Return Me.tableNebiki
        End Get
    End Property

    Public Class NebikiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Nebiki")
            Me.Columns.Add("NeNo", GetType(String))
            Me.Columns.Add("Paint_NebikiRitu", GetType(Integer))
            Me.Columns.Add("Paint_NebikiGaku", GetType(Integer))
            Me.Columns.Add("Kotin_NebikiRitu", GetType(Integer))
            Me.Columns.Add("Kotin_NebikiGaku", GetType(Integer))
            Me.Columns.Add("Buhin_NebikiRitu", GetType(Integer))
            Me.Columns.Add("Buhin_NebikiGaku", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
