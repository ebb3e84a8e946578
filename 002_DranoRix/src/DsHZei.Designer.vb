'''<summary>非課税 (HikazeiDB)</summary>
Public Class DsHZei
    Inherits Global.System.Data.DataSet

    Private tableHikazeiDB As HikazeiDBDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsHZei"
        Me.tableHikazeiDB = New HikazeiDBDataTable()
        MyBase.Tables.Add(Me.tableHikazeiDB)
    End Sub

    Public ReadOnly Property HikazeiDB() As HikazeiDBDataTable
        Get
            Return Me.tableHikazeiDB
        End Get
    End Property

    Public Class HikazeiDBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("HikazeiDB")
            Me.Columns.Add("HZNo", GetType(Integer))
            Me.Columns.Add("Koumoku", GetType(String))
            Me.Columns.Add("kingaku", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
