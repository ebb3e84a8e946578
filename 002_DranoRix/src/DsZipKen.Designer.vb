'''<summary>都道府県 (県TBL)</summary>
Public Class DsZipKen
    Inherits Global.System.Data.DataSet

    Private table県TBL As 県TBLDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsZipKen"
        Me.table県TBL = New 県TBLDataTable()
        MyBase.Tables.Add(Me.table県TBL)
    End Sub

    Public ReadOnly Property 県TBL() As 県TBLDataTable
        Get
            Return Me.table県TBL
        End Get
    End Property

    Public Class 県TBLDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("県TBL")
            Me.Columns.Add("県CD", GetType(Short))
            Me.Columns.Add("県名", GetType(String))
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
