'''<summary>低隠蔽塗料 (TeiInpeiDB)</summary>
Public Class DsTeiInpei
    Inherits Global.System.Data.DataSet

    Private tableTeiInpeiDB As TeiInpeiDBDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsTeiInpei"
        Me.tableTeiInpeiDB = New TeiInpeiDBDataTable()
        MyBase.Tables.Add(Me.tableTeiInpeiDB)
    End Sub

    Public ReadOnly Property TeiInpeiDB() As TeiInpeiDBDataTable
        Get
            Return Me.tableTeiInpeiDB
        End Get
    End Property

    Public Class TeiInpeiDBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TeiInpeiDB")
            Me.Columns.Add("Bui", GetType(String))
            Me.Columns.Add("Sisu", GetType(String))
            Me.Columns.Add("Syu", GetType(String))
            Me.Columns.Add("TeiinpeiNo", GetType(Integer))
        End Sub
    End Class
End Class
