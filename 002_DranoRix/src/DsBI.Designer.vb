'''<summary>部位 (M_BI)</summary>
Public Class DsBI
    Inherits Global.System.Data.DataSet

    Private tableM_BI As M_BIDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsBI"
        Me.tableM_BI = New M_BIDataTable()
        MyBase.Tables.Add(Me.tableM_BI)
    End Sub

    Public ReadOnly Property M_BI() As M_BIDataTable
        Get
            Return Me.tableM_BI
        End Get
    End Property

    Public Class M_BIDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("M_BI")
            Me.Columns.Add("BINo", GetType(Integer))
            Me.Columns.Add("bui", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
