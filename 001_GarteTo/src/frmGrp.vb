''' <summary>
''' Shows the sales group report in a viewer, with a named mutex keeping this form to one open copy.
''' Load fills DsUriage1 through the main form's adapter and binds a new report to it; closing
''' releases the mutex and disposes that report.
''' </summary>
Public Class frmGrp
    Dim frmM As frmMain = Form.ActiveForm
    Dim m As System.Threading.Mutex


    Private Sub frmGrp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Zero timeout: WaitOne returns False at once if another copy holds this named mutex.
        m = New System.Threading.Mutex(False, "frmMitsumori")
        Dim ret As Boolean = m.WaitOne(0, False)
        If ret = False Then
            m.Close()
            m = Nothing
            ' Because m is already Nothing, the FormClosed handler skips releasing a mutex this
            ' copy never owned.
            Me.Close()
            Exit Sub
        End If
        ' The main form must be active at load; its adapter fills DsUriage1.
        frmM = Form.ActiveForm
        Me.Cursor = Cursors.WaitCursor
        Try
            DsUriage1.Clear()
            frmM.oleDaUriage.Fill(DsUriage1) 'アダプタに定義されて

            pv1()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Cursor = Cursors.Default


    End Sub

    Private Sub frmGrp_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Not m Is Nothing Then
            m.ReleaseMutex()
            m.Close()
            m = Nothing
        End If
        ' Only a report bound by pv1 is disposed; if Fill failed, pv1 never ran and nothing is
        ' disposed.
        If TypeOf crVwGrp.ReportSource Is rptUriageGrp Then CType(crVwGrp.ReportSource, rptUriageGrp).Dispose()
    End Sub

    Private Sub pv1()
        Dim rptG As New rptUriageGrp
        rptG.SetDataSource(DsUriage1)
        crVwGrp.ReportSource = rptG
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        ' Runs after Close, so the main panel reappears once this form is gone.
        frmM.pnlMain.Visible = True
    End Sub
End Class
