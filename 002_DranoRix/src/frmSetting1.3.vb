' Provides a settings form that edits six material coefficients and a stored prefecture setting,
' saving both through data adapters and a connection owned by the main form. Six text boxes share
' one keystroke filter, and five of them pass their label, box and second label to SisuKeisan
' whenever their text changes. Button26 writes the six box values into fixed rows 1 to 6 of the
' Zairyo_warimasi table and then updates the database. Choosing an item in lstKen copies its value
' into Label13, which Button27 writes, along with the checkbox flag, into row 0 of T_Version
' before updating the matching globals.
Partial Public Class frmSetting1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds whatever form is active when this form is built, so this form should be created while
    ''' the main form is the active one; every save goes through this reference.
    ''' </summary>
    Dim frmM As frmMain = Form.ActiveForm

    ''' <summary>
    ''' Keys outside 0 to 9 are blocked first, then '-', Backspace and '.' are let through again.
    ''' For example, 'a' stays blocked and '-' ends up allowed. Nothing limits how many signs or
    ''' points are typed, so text such as "1.2.3" can reach Button26, where CDbl rejects it. Enter
    ''' also passes through, and SendKeys moves focus as a Tab would.
    ''' </summary>
    Private Sub txtS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtS.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If (e.KeyChar = "-"c) Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "."c) Then
            e.Handled = False
        End If
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = False
            SendKeys.Send(vbTab)    '次のコントロールに移る
        End If
    End Sub


    ''' <summary>
    ''' The same filter is repeated for txtM, txt2P, txt3P, txt2 and txt3, so a change to the
    ''' accepted keys has to be made in all six handlers.
    ''' </summary>
    Private Sub txtM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtM.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If (e.KeyChar = "-"c) Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "."c) Then
            e.Handled = False
        End If
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = False
            SendKeys.Send(vbTab)    '次のコントロールに移る
        End If
    End Sub


    Private Sub txt2P_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2P.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If (e.KeyChar = "-"c) Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "."c) Then
            e.Handled = False
        End If
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = False
            SendKeys.Send(vbTab)    '次のコントロールに移る
        End If
    End Sub

    Private Sub txt3P_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt3P.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If (e.KeyChar = "-"c) Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "."c) Then
            e.Handled = False
        End If
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = False
            SendKeys.Send(vbTab)    '次のコントロールに移る
        End If
    End Sub

    Private Sub txt2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If (e.KeyChar = "-"c) Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "."c) Then
            e.Handled = False
        End If
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = False
            SendKeys.Send(vbTab)    '次のコントロールに移る
        End If
    End Sub

    Private Sub txt3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt3.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) Then
            e.Handled = True
        End If
        If (e.KeyChar = "-"c) Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "."c) Then
            e.Handled = False
        End If
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = False
            SendKeys.Send(vbTab)    '次のコントロールに移る
        End If
    End Sub

    ''' <summary>
    ''' Runs on every edit, including partial text such as "-" or ".", because the key filter allows
    ''' those characters.
    ''' </summary>
    Private Sub txtM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtM.TextChanged
        SisuKeisan(lblM, txtM, lblMS)
    End Sub

    Private Sub txt2P_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt2P.TextChanged
        SisuKeisan(lbl2P, txt2P, lbl2PS)
    End Sub

    Private Sub txt3P_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt3P.TextChanged
        SisuKeisan(lbl3P, txt3P, lbl3PS)
    End Sub

    Private Sub txt2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt2.TextChanged
        SisuKeisan(lbl2, txt2, lbl2S)
    End Sub

    Private Sub txt3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt3.TextChanged
        SisuKeisan(lbl3, txt3, lbl3S)
    End Sub

    ''' <summary>
    ''' Maps the boxes to rows in a fixed order: txtS to 1, txtM to 2, txt2P to 3, txt3P to 4, txt2
    ''' to 5 and txt3 to 6. Each block runs on its own, so one bad box does not stop the rest. For
    ''' example, txtM "1.5" sets row 2 to 1.5, while txtM "1.2.3" leaves row 2 as it was.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim tmp As Double = 0

        Try
            tmp = CDbl(txtS.Text)
        Catch ex As Exception
            tmp = DsZairyoWarimasi1.Zairyo_warimasi.Rows(1).Item("Keisu")
        Finally
            ' A failed CDbl takes the stored coefficient back, so empty or unparsable text leaves
            ' the row as it was. Rows 1 to 6 are fixed positions; row 0 is never written.
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(1).Item("Keisu") = tmp
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(1).EndEdit()
            tmp = 0
        End Try

        Try
            tmp = CDbl(txtM.Text)
        Catch ex As Exception
            tmp = DsZairyoWarimasi1.Zairyo_warimasi.Rows(2).Item("Keisu")
        Finally
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(2).Item("Keisu") = tmp
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(2).EndEdit()
            tmp = 0
        End Try

        Try
            tmp = CDbl(txt2P.Text)
        Catch ex As Exception
            tmp = DsZairyoWarimasi1.Zairyo_warimasi.Rows(3).Item("Keisu")
        Finally
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(3).Item("Keisu") = tmp
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(3).EndEdit()
            tmp = 0
        End Try

        Try
            tmp = CDbl(txt3P.Text)
        Catch ex As Exception
            tmp = DsZairyoWarimasi1.Zairyo_warimasi.Rows(4).Item("Keisu")
        Finally
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(4).Item("Keisu") = tmp
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(4).EndEdit()
            tmp = 0
        End Try

        Try
            tmp = CDbl(txt2.Text)
        Catch ex As Exception
            tmp = DsZairyoWarimasi1.Zairyo_warimasi.Rows(5).Item("Keisu")
        Finally
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(5).Item("Keisu") = tmp
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(5).EndEdit()
            tmp = 0
        End Try

        ' After this last row, the whole dataset is sent in one Update through the main form's
        ' adapter. Only rows whose values were edited are saved.
        Try
            tmp = CDbl(txt3.Text)
        Catch ex As Exception
            tmp = DsZairyoWarimasi1.Zairyo_warimasi.Rows(6).Item("Keisu")
        Finally
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(6).Item("Keisu") = tmp
            DsZairyoWarimasi1.Zairyo_warimasi.Rows(6).EndEdit()
            tmp = 0
        End Try

        '更新
        frmM.oleDaZairyoWarimasi.Update(DsZairyoWarimasi1)

    End Sub

    Private Sub lstKen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstKen.SelectedIndexChanged
        Try
            ' SelectedValue is an Object that is converted to text. Any exception is swallowed, so
            ' Label13 keeps its previous text.
            Label13.Text = lstKen.SelectedValue
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' An empty label equals Nothing in a VB string comparison, so saving is skipped until a
        ' prefecture has been chosen.
        If Label13.Text = Nothing Then Exit Sub
        ' Skips the save only when both the name and the checkbox match the values already stored
        ' in the globals.
        If Label13.Text = g_SetKenmei Then
            If CShort(chkTDFKen.Checked) = g_flgTDFKen Then
                Exit Sub
            End If
        End If
        Try
            Dim tmp As String = (Label13.Text).Trim
            ' Opens the connection if it is closed. The Finally block closes it whenever it is
            ' open, so it ends up closed even if it was open before the click.
            If frmM.oCnZIP.State = ConnectionState.Closed Then
                frmM.oCnZIP.Open()
            End If

            '県名更新
            DsZipVer1.T_Version.Rows(0).Item("VLDATA") = Label13.Text.Trim
            ' CShort of a Boolean gives -1 for checked and 0 for unchecked, and the same form is
            ' compared against g_flgTDFKen.
            DsZipVer1.T_Version.Rows(0).Item("REVISION") = CShort(chkTDFKen.Checked)
            DsZipVer1.T_Version.Rows(0).EndEdit()
            frmM.oleDaZipVer.Update(DsZipVer1, "T_Version")

            ' The globals change only after Update succeeds. If an exception occurs, the message
            ' box shows it and the globals keep their old values, so the next click tries the save
            ' again.
            g_SetKenmei = Nothing
            g_SetKenmei = Label13.Text

            g_flgTDFKen = CShort(chkTDFKen.Checked)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If frmM.oCnZIP.State = ConnectionState.Open Then
                frmM.oCnZIP.Close()
            End If

        End Try

    End Sub
End Class
