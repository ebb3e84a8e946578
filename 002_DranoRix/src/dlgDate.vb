''' <summary>
''' Lets the user pick a date on a calendar and hands the choice back through shared globals. Each
''' selection change shows the date, passed through g_DFormat, in lblDay. Button2 stores the
''' selection start in g_Kokyaku.YukoDay and sets g_flg True, while Button1 only sets g_flg False,
''' so whatever opens this form reads g_flg after it closes. Enter on the calendar is turned into a
''' Tab keystroke.
''' </summary>
Public Class dlgDate

    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        lblDay.Text = g_DFormat(MonthCalendar1.SelectionStart.ToString)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        g_Kokyaku.YukoDay = MonthCalendar1.SelectionStart
        g_flg = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        g_flg = False
        Me.Close()
    End Sub

    Private Sub MonthCalendar1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MonthCalendar1.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If
    End Sub
End Class
