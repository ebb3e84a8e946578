'''<summary>メーカー (M_TMaker)</summary>
Public Class DsMaker
    Inherits Global.System.Data.DataSet

    Private tableM_TMaker As M_TMakerDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsMaker"
        Me.tableM_TMaker = New M_TMakerDataTable()
        MyBase.Tables.Add(Me.tableM_TMaker)
    End Sub

    Public ReadOnly Property M_TMaker() As M_TMakerDataTable
        Get
            Return Me.tableM_TMaker
        End Get
    End Property

    Public Class M_TMakerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("M_TMaker")
            Me.Columns.Add("MekarNo", GetType(Integer))
            Me.Columns.Add("MekarID", GetType(String))
            Me.Columns.Add("メーカー", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
