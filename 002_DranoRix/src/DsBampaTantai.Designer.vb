'''<summary>バンパー単体 (BampaTantaiDB)</summary>
Public Class DsBampaTantai
    Inherits Global.System.Data.DataSet

    Private tableBampaTantaiDB As BampaTantaiDBDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsBampaTantai"
        Me.tableBampaTantaiDB = New BampaTantaiDBDataTable()
        MyBase.Tables.Add(Me.tableBampaTantaiDB)
    End Sub

    Public ReadOnly Property BampaTantaiDB() As BampaTantaiDBDataTable
        Get
            Return Me.tableBampaTantaiDB
        End Get
    End Property

    Public Class BampaTantaiDBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BampaTantaiDB")
            Me.Columns.Add("BPTNo", GetType(Double))
            Me.Columns.Add("Colr", GetType(String))
            Me.Columns.Add("Sisu", GetType(Double))
        End Sub
    End Class
End Class
