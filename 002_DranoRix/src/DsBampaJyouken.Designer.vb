'''<summary>バンパー条件 (BampaJyoukenDB)</summary>
Public Class DsBampaJyouken
    Inherits Global.System.Data.DataSet

    Private tableBampaJyoukenDB As BampaJyoukenDBDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsBampaJyouken"
        Me.tableBampaJyoukenDB = New BampaJyoukenDBDataTable()
        MyBase.Tables.Add(Me.tableBampaJyoukenDB)
    End Sub

    Public ReadOnly Property BampaJyoukenDB() As BampaJyoukenDBDataTable
        Get
            Return Me.tableBampaJyoukenDB
        End Get
    End Property

    Public Class BampaJyoukenDBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BampaJyoukenDB")
            Me.Columns.Add("BPNo", GetType(Double))
            Me.Columns.Add("Ku", GetType(String))
            Me.Columns.Add("Sisu", GetType(Double))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Global.System.Data.DataRow
            Get
                Return Me.Rows(index)
            End Get
        End Property
    End Class
End Class
