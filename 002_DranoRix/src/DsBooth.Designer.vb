'''<summary>ブース (BoothDB)</summary>
Public Class DsBooth
    Inherits Global.System.Data.DataSet

    Private tableBoothDB As BoothDBDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsBooth"
        Me.tableBoothDB = New BoothDBDataTable()
        MyBase.Tables.Add(Me.tableBoothDB)
    End Sub

    Public ReadOnly Property BoothDB() As BoothDBDataTable
        Get
            Return Me.tableBoothDB
        End Get
    End Property

    Public Class BoothDBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BoothDB")
            Me.Columns.Add("BoothNo", GetType(Integer))
            Me.Columns.Add("Sisu", GetType(String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Global.System.Data.DataRow
            Get
                Return Me.Rows(index)
            End Get
        End Property
    End Class
End Class
