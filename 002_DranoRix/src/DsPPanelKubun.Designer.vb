'''<summary>塗装パネル区分 (PPKubun)</summary>
Public Class DsPPanelKubun
    Inherits Global.System.Data.DataSet

    Private tablePPKubun As PPKubunDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsPPanelKubun"
        Me.tablePPKubun = New PPKubunDataTable()
        MyBase.Tables.Add(Me.tablePPKubun)
    End Sub

    Public ReadOnly Property PPKubun() As PPKubunDataTable
        Get
            Return Me.tablePPKubun
        End Get
    End Property

    Public Class PPKubunDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("PPKubun")
            Me.Columns.Add("PPNo", GetType(Integer))
            Me.Columns.Add("PPanel", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
