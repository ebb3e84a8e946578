'''<summary>塗装範囲 (PPSiz)</summary>
Public Class DsPPanelHani
    Inherits Global.System.Data.DataSet

    Private tablePPSiz As PPSizDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsPPanelHani"
        Me.tablePPSiz = New PPSizDataTable()
        MyBase.Tables.Add(Me.tablePPSiz)
    End Sub

    Public ReadOnly Property PPSiz() As PPSizDataTable
        Get
            Return Me.tablePPSiz
        End Get
    End Property

    Public Class PPSizDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("PPSiz")
            Me.Columns.Add("PSNo", GetType(Integer))
            Me.Columns.Add("PSize", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
