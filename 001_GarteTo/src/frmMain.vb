''' <summary>
''' Main MDI window of the sales program. On load it points the sales database connection at
''' DataDN\Uriage.mdb. The list button and the graph button each hide the menu panel and open their
''' preview form as an MDI child of this window.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' CurDir is read when the form loads, so the database is looked up under the process's working
    ''' directory, not necessarily under the executable's folder.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*** 売上データの接続文字列作成 ***
        oleCnUriage.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & CurDir() & "\DataDN\Uriage.mdb"
    End Sub

    '*** 売上一覧表 ***
    Private Sub btnPrvw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrvw.Click
        Dim frm As New frmPrvw1
        pnlMain.Visible = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    '*** 売上グラフ ***
    Private Sub btnGrp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrp.Click
        Dim frm As New frmGrp
        pnlMain.Visible = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    '*** 終了 ***
    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        Me.Close()
    End Sub

End Class
