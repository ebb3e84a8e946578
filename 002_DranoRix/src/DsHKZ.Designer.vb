'''<summary>保険金情報 (tbl_HKZ)</summary>
Public Class DsHKZ
    Inherits Global.System.Data.DataSet

    Private tabletbl_HKZ As tbl_HKZDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsHKZ"
        Me.tabletbl_HKZ = New tbl_HKZDataTable()
        MyBase.Tables.Add(Me.tabletbl_HKZ)
    End Sub

    Public ReadOnly Property tbl_HKZ() As tbl_HKZDataTable
        Get
            Return Me.tabletbl_HKZ
        End Get
    End Property

    Public Class tbl_HKZDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tbl_HKZ")
            Me.Columns.Add("HDPNo", GetType(String))
            Me.Columns.Add("HKNo", GetType(Integer))
            Me.Columns.Add("HKZKomoku", GetType(String))
            Me.Columns.Add("Kingaku", GetType(Integer))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
