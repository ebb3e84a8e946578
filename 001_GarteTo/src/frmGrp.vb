Public Class frmGrp
    Dim frmM As frmMain = Form.ActiveForm


    Private Sub frmGrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Zero timeout: WaitOne returns False at once if another copy holds this named mutex.
        Dim m As New System.Threading.Mutex(False, "frmMitsumori")
        Dim ret As Boolean = m.WaitOne(0, False)
        If ret = False Then
            Me.Close()
        End If
        ' The main form must be active at load; its adapter fills DsUriage1.
        frmM = Form.ActiveForm
        Me.Cursor = Cursors.WaitCursor
        Try
            DsUriage1.Clear()
            frmM.oleDaUriage.Fill(DsUriage1) 'アダプタに定義されて

            pv1()
        Catch ex As Exception
            Exit Try
        End Try
        Me.Cursor = Cursors.Default


    End Sub

    Private Sub pv1()
        Dim rptG As New rptUriageGrp
        rptG.SetDataSource(DsUriage1)
        crVwGrp.ReportSource = rptG
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        frmM.pnlMain.Visible = True
    End Sub
End Class
