'''<summary>費用 (tblHiyou)</summary>
Public Class DsHiyou
    Inherits Global.System.Data.DataSet

    Private tabletblHiyou As tblHiyouDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsHiyou"
        Me.tabletblHiyou = New tblHiyouDataTable()
        MyBase.Tables.Add(Me.tabletblHiyou)
    End Sub

    Public ReadOnly Property tblHiyou() As tblHiyouDataTable
        Get
            Return Me.tabletblHiyou
        End Get
    End Property

    Public Class tblHiyouDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tblHiyou")
            Me.Columns.Add("Num", GetType(Double))
            Me.Columns.Add("Knum", GetType(String))
            Me.Columns.Add("部品名", GetType(String))
            Me.Columns.Add("分類", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
