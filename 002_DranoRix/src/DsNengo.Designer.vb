'''<summary>年号 (T_Nengo)</summary>
Public Class DsNengo
    Inherits Global.System.Data.DataSet

    Private tableT_Nengo As T_NengoDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsNengo"
        Me.tableT_Nengo = New T_NengoDataTable()
        MyBase.Tables.Add(Me.tableT_Nengo)
    End Sub

    Public ReadOnly Property T_Nengo() As T_NengoDataTable
        Get
            Return Me.tableT_Nengo
        End Get
    End Property

    Public Class T_NengoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("T_Nengo")
            Me.Columns.Add("Nengo", GetType(String))
            Me.Columns.Add("NGNo", GetType(Integer))
            Me.Columns.Add("NMin", GetType(Integer))
            Me.Columns.Add("NMax", GetType(Integer))
        End Sub
    End Class
End Class
