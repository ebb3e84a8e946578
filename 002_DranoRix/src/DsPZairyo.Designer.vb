'''<summary>塗装材料費 (PZairyohi)</summary>
Public Class DsPZairyo
    Inherits Global.System.Data.DataSet

    Private tablePZairyohi As PZairyohiDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsPZairyo"
        Me.tablePZairyohi = New PZairyohiDataTable()
        MyBase.Tables.Add(Me.tablePZairyohi)
    End Sub

    Public ReadOnly Property PZairyohi() As PZairyohiDataTable
        Get
            Return Me.tablePZairyohi
        End Get
    End Property

    Public Class PZairyohiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("PZairyohi")
            Me.Columns.Add("Keisu", GetType(Single))
            Me.Columns.Add("PSyurui", GetType(String))
            Me.Columns.Add("ZairyoNo", GetType(Integer))
        End Sub
    End Class
End Class
