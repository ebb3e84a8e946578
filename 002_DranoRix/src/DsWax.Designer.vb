'''<summary>防錆ワックス (WaxDB)</summary>
Public Class DsWax
    Inherits Global.System.Data.DataSet

    Private tableWaxDB As WaxDBDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsWax"
        Me.tableWaxDB = New WaxDBDataTable()
        MyBase.Tables.Add(Me.tableWaxDB)
    End Sub

    Public ReadOnly Property WaxDB() As WaxDBDataTable
        Get
            Return Me.tableWaxDB
        End Get
    End Property

    Public Class WaxDBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("WaxDB")
            Me.Columns.Add("WaxNo", GetType(Integer))
            Me.Columns.Add("Sisu", GetType(String))
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Global.System.Data.DataRow
            Get
                Return Me.Rows(index)
            End Get
        End Property
    End Class
End Class
