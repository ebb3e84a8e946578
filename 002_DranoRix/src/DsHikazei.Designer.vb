'''<summary>非課税 (テーブルなし)</summary>
Public Class DsHikazei
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsHikazei"
    End Sub
End Class
