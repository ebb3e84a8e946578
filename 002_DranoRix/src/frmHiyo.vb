''' <summary>
''' Lets the user pick fee items from a master list and maintain the current estimate's fee rows
''' (tbl_Hiyou in frmMain's DsHiyouDP1), writing each add, edit or delete to the database at once
''' through oleDaHiyouDP. Load refills both datasets from frmMain's adapters and selects the 整備
''' category, which fills the master list; choosing a master item copies its name into the entry
''' box. stHiyoDP rebuilds the estimate list from stRows after each change, so a list index picks
''' the row at the same position in stRows. stHiyoDP also stores the fee total in g_HiyouSum.
''' </summary>
Public Class frmHiyo

    ''' <summary>
    ''' frmMain が最前面のときに作ること。費用項目のマスタ (tblHiyou) と作業中の見積の
    ''' tbl_Hiyou は frmMain の oleDaHiyou / oleDaHiyouDP で読み書きする。
    ''' </summary>
    Private frmM As frmMain = Form.ActiveForm

    Private Sub frmHiyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Try
            ' If a fill fails, the message is shown and the form still opens with whatever the
            ' datasets hold.
            frmM.DsHiyou1.Clear()
            frmM.oleDaHiyou.Fill(frmM.DsHiyou1)
            frmM.DsHiyouDP1.Clear()
            frmM.oleDaHiyouDP.Fill(frmM.DsHiyouDP1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' This raises CheckedChanged, which fills lstHiyou, when rdoSeibi was not already checked.
        rdoSeibi.Checked = True
        stHiyoDP()
        Me.Cursor = Cursors.Default
    End Sub

    '分類 (Knum A:整備 B:その他) の費用項目をマスタから一覧に
    Private Sub rdoSeibi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSeibi.CheckedChanged, rdoSonota.CheckedChanged
        Dim drs() As DataRow

        ' A switch raises this handler for both buttons; the one being unchecked leaves here, so
        ' the list is filled once.
        If CType(sender, RadioButton).Checked = False Then Exit Sub
        If rdoSonota.Checked Then
            drs = frmM.DsHiyou1.tblHiyou.Select("Knum='B'", "Num")
        Else
            drs = frmM.DsHiyou1.tblHiyou.Select("Knum='A'", "Num")
        End If

        lstHiyou.Items.Clear()
        For Each dr As DataRow In drs
            ' Master rows with no 部品名 are left out of the list.
            If Not IsDBNull(dr("部品名")) Then lstHiyou.Items.Add(dr("部品名"))
        Next
    End Sub

    Private Sub lstHiyou_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHiyou.SelectedIndexChanged
        If lstHiyou.SelectedIndex < 0 Then Exit Sub
        txtKomoku.Text = CStr(lstHiyou.SelectedItem)
        txtKingaku.Focus()
    End Sub

    '見積の費用項目 (削除済みの行を除く、一覧と同じ並び)
    Private Function stRows() As DataRow()
        ' Select() with no filter leaves out rows marked Deleted, so positions match the list that
        ' stHiyoDP builds from the same call.
        Return frmM.DsHiyouDP1.tbl_Hiyou.Select()
    End Function

    '見積の費用項目の一覧と合計 (g_HiyouSum)
    Private Sub stHiyoDP()
        Dim lngSum As Long = 0
        Dim lngKin As Long

        lstHiyoDP.Items.Clear()
        For Each dr As DataRow In stRows()
            lngKin = 0
            ' A missing amount counts as 0: rows of 12000 and blank are listed as 12,000 and 0,
            ' and the total is 12,000.
            If Not IsDBNull(dr("HiyoKingaku")) Then lngKin = CLng(dr("HiyoKingaku"))
            lstHiyoDP.Items.Add(dr("HiyoKomoku").ToString & "  " & lngKin.ToString("#,##0"))
            lngSum = lngSum + lngKin
        Next
        g_HiyouSum = lngSum
        lblHiyouSum.Text = lngSum.ToString("#,##0")
    End Sub

    Private Sub lstHiyoDP_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHiyoDP.SelectedIndexChanged
        Dim li As Integer = lstHiyoDP.SelectedIndex
        If li < 0 Then Exit Sub
        txtKomoku.Text = stRows()(li)("HiyoKomoku").ToString
        ' A blank amount shows as empty text, because DBNull.ToString gives an empty string.
        txtKingaku.Text = stRows()(li)("HiyoKingaku").ToString
    End Sub

    '金額の欄は数字だけ (Enter で次の欄へ)
    Private Sub txtKingaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKingaku.KeyPress
        ' Only digits and Backspace reach the box. Enter is suppressed as well and then passed on
        ' as a Tab.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            SendKeys.Send(vbTab)    '次のコントロールに移る
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim drs() As DataRow = stRows()
        Dim dr As DataRow
        Dim lngNo As Long = 0

        If txtKomoku.Text.Trim = "" Then
            MsgBox("費用項目を入力してください。")
            Exit Sub
        End If
        ' 見積書に印刷するのは８項目まで
        If drs.Length >= 8 Then
            MsgBox("費用項目は８項目までです。")
            Exit Sub
        End If

        'HiNo はこの見積の最後の番号 + 1
        For Each dr In drs
            ' Example: rows with HiNo "1" and "3" give "4", and an estimate with no rows gets "1".
            ' Val reads text, so a blank HiNo counts as 0.
            If Val(dr("HiNo").ToString) > lngNo Then lngNo = CLng(Val(dr("HiNo").ToString))
        Next

        Me.Cursor = Cursors.WaitCursor
        Try
            dr = frmM.DsHiyouDP1.tbl_Hiyou.NewRow
            dr("HiNo") = (lngNo + 1).ToString
            dr("HiDPNo") = g_Denpyo.DNo
            dr("HiyoKomoku") = txtKomoku.Text.Trim
            ' Commas are dropped before Val, so pasted "12,000" gives 12000 and a blank box gives
            ' 0.
            dr("HiyoKingaku") = CLng(Val(txtKingaku.Text.Replace(",", "")))
            frmM.DsHiyouDP1.tbl_Hiyou.Rows.Add(dr)
            ' The new row is written to the database at once. The list is rebuilt afterwards
            ' whether or not this succeeds.
            frmM.oleDaHiyouDP.Update(frmM.DsHiyouDP1)
            txtKomoku.Text = Nothing
            txtKingaku.Text = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        stHiyoDP()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim li As Integer = lstHiyoDP.SelectedIndex
        Dim dr As DataRow

        If li < 0 Then
            Beep()
            Exit Sub
        End If
        If txtKomoku.Text.Trim = "" Then
            MsgBox("費用項目を入力してください。")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            ' The selected index is applied to stRows as it stands now, which is the same order
            ' the list was built from.
            dr = stRows()(li)
            dr("HiyoKomoku") = txtKomoku.Text.Trim
            dr("HiyoKingaku") = CLng(Val(txtKingaku.Text.Replace(",", "")))
            ' EndEdit closes the row's edit so that Update sends it as a modified row.
            dr.EndEdit()
            frmM.oleDaHiyouDP.Update(frmM.DsHiyouDP1)
            txtKomoku.Text = Nothing
            txtKingaku.Text = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        stHiyoDP()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim li As Integer = lstHiyoDP.SelectedIndex

        If li < 0 Then
            Beep()
            Exit Sub
        End If
        If MessageBox.Show("削除してよろしいですか？", "削除", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> DialogResult.Yes Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            ' Delete marks the row, Update removes it from the database, and stHiyoDP then
            ' rebuilds the list so indices match the remaining rows.
            stRows()(li).Delete()
            frmM.oleDaHiyouDP.Update(frmM.DsHiyouDP1)
            txtKomoku.Text = Nothing
            txtKingaku.Text = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        stHiyoDP()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmHiyo_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub

End Class
