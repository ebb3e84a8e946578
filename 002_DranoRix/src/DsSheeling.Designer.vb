'''<summary>ボディーシーリング (SeelingDB)</summary>
Public Class DsSheeling
    Inherits Global.System.Data.DataSet

    Private tableSeelingDB As SeelingDBDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsSheeling"
        Me.tableSeelingDB = New SeelingDBDataTable()
        MyBase.Tables.Add(Me.tableSeelingDB)
    End Sub

    Public ReadOnly Property SeelingDB() As SeelingDBDataTable
        Get
            Return Me.tableSeelingDB
        End Get
    End Property

    Public Class SeelingDBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SeelingDB")
            Me.Columns.Add("SheelingNo", GetType(Integer))
            Me.Columns.Add("Sisu", GetType(String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Global.System.Data.DataRow
            Get
                Return Me.Rows(index)
            End Get
        End Property
    End Class
End Class
