'''<summary>バンパー別調色 (BampaBetuchyousyoku)</summary>
Public Class DsBampaBetu
    Inherits Global.System.Data.DataSet

    Private tableBampaBetuchyousyoku As BampaBetuchyousyokuDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsBampaBetu"
        Me.tableBampaBetuchyousyoku = New BampaBetuchyousyokuDataTable()
        MyBase.Tables.Add(Me.tableBampaBetuchyousyoku)
    End Sub

    Public ReadOnly Property BampaBetuchyousyoku() As BampaBetuchyousyokuDataTable
        Get
            Return Me.tableBampaBetuchyousyoku
        End Get
    End Property

    Public Class BampaBetuchyousyokuDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BampaBetuchyousyoku")
            Me.Columns.Add("BetuP", GetType(Double))
            Me.Columns.Add("Iro", GetType(String))
            Me.Columns.Add("sisu1", GetType(Double))
            Me.Columns.Add("sisu2", GetType(Double))
        End Sub
    End Class
End Class
