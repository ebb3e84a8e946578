'''<summary>ドアサッシュ (SasyuDB)</summary>
Public Class DsDoorSassyu
    Inherits Global.System.Data.DataSet

    Private tableSasyuDB As SasyuDBDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsDoorSassyu"
        Me.tableSasyuDB = New SasyuDBDataTable()
        MyBase.Tables.Add(Me.tableSasyuDB)
    End Sub

    Public ReadOnly Property SasyuDB() As SasyuDBDataTable
        Get
            Return Me.tableSasyuDB
        End Get
    End Property

    Public Class SasyuDBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SasyuDB")
            Me.Columns.Add("Mai", GetType(Integer))
            Me.Columns.Add("Sisu", GetType(String))
            Me.Columns.Add("SyasyuNo", GetType(Integer))
        End Sub
    End Class
End Class
