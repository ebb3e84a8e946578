'''<summary>ボディーストライプ (Sutoraip)</summary>
Public Class DsBodyStripe
    Inherits Global.System.Data.DataSet

    Private tableSutoraip As SutoraipDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsBodyStripe"
        Me.tableSutoraip = New SutoraipDataTable()
        MyBase.Tables.Add(Me.tableSutoraip)
    End Sub

    Public ReadOnly Property Sutoraip() As SutoraipDataTable
        Get
            Return Me.tableSutoraip
        End Get
    End Property

    Public Class SutoraipDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Sutoraip")
            Me.Columns.Add("Mai", GetType(Integer))
            Me.Columns.Add("Sisu", GetType(String))
            Me.Columns.Add("SutoraipNo", GetType(Integer))
        End Sub
    End Class
End Class
