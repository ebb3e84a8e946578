''' <summary>
''' Dialog for the eight non-taxable items of the current estimate. On load it refills the item
''' master and the estimate's tbl_HKZ through frmMain's adapters, copies any stored rows into
''' g_Hkazei, and shows g_Hkazei in eight combo and text-box pairs. Picking a master item fills in
''' its amount, and every amount edit refreshes the total label. OK rejects rows that have an amount
''' but no name, writes the values to g_Hkazei and g_Denpyo.HZSum, then updates or adds rows HKNo 1
''' to 8 and saves them through oleDaHKZ.
''' </summary>
Public Class dlgHZei

    ''' <summary>
    ''' frmMain が最前面のときに作ること。非課税項目のマスタ (HikazeiDB) と作業中の見積の
    ''' tbl_HKZ は frmMain の oleDaHZei / oleDaHKZ で読み書きする。
    ''' </summary>
    Private frmM As frmMain = Form.ActiveForm

    '８行分の項目と金額 (g_Hkazei(0)～(7) と同じ並び)
    Private m_cbo() As ComboBox
    ''' <summary>
    ''' Both arrays stay Nothing until Load fills them. The change handlers check for Nothing
    ''' because setting control values during form initialisation can raise their events before Load
    ''' runs.
    ''' </summary>
    Private m_txt() As TextBox

    Private Sub dlgHZei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim n As Integer

        m_cbo = New ComboBox() {cboKoumoku1, cboKoumoku2, cboKoumoku3, cboKoumoku4, cboKoumoku5, cboKoumoku6, cboKoumoku7, cboKoumoku8}
        m_txt = New TextBox() {txtKingaku1, txtKingaku2, txtKingaku3, txtKingaku4, txtKingaku5, txtKingaku6, txtKingaku7, txtKingaku8}

        Me.Cursor = Cursors.WaitCursor
        Try
            ' Clearing before each Fill keeps a reopened dialog from duplicating rows. A load
            ' failure is only reported, so the code below works with whatever rows remain.
            frmM.DsHZei1.Clear()
            frmM.oleDaHZei.Fill(frmM.DsHZei1)
            frmM.DsHKZ1.Clear()
            frmM.oleDaHKZ.Fill(frmM.DsHKZ1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'マスタの項目名を各行の一覧に
        For i = 0 To 7
            m_cbo(i).Items.Clear()
            ' Item names that are DBNull are skipped, so no blank entries appear in the lists.
            For Each dr As DataRow In frmM.DsHZei1.HikazeiDB.Rows
                If Not IsDBNull(dr("Koumoku")) Then m_cbo(i).Items.Add(dr("Koumoku"))
            Next
        Next

        ' 保存済みの見積は tbl_HKZ (HKNo 1～8) の行を、新規の見積は g_Hkazei を表示する
        For Each dr As DataRow In frmM.DsHKZ1.tbl_HKZ.Rows
            ' HKNo is stored 1-based: HKNo 1 maps to g_Hkazei(0). Rows outside 1 to 8 are ignored.
            n = CInt(dr("HKNo")) - 1
            If n >= 0 And n <= 7 Then
                g_Hkazei(n).HZKomoku = dr("HKZKomoku").ToString
                If IsDBNull(dr("Kingaku")) Then
                    g_Hkazei(n).HZKingaku = 0
                Else
                    g_Hkazei(n).HZKingaku = CLng(dr("Kingaku"))
                End If
            End If
        Next

        For i = 0 To 7
            ' 項目名を先に入れる (一覧の項目と一致するとマスタの金額が入るので、金額は後で上書き)
            m_cbo(i).Text = g_Hkazei(i).HZKomoku
            ' An amount of 0 shows as an empty box. stKingaku reads that blank back as 0, so an
            ' unchanged row saves as 0 again.
            If g_Hkazei(i).HZKingaku <> 0 Then
                m_txt(i).Text = g_Hkazei(i).HZKingaku.ToString
            Else
                m_txt(i).Text = ""
            End If
        Next
        ' Needed for the case where no box's text changed in the loop: TextChanged then never
        ' fires, and the label would otherwise keep its old text.
        stSum()
        Me.Cursor = Cursors.Default
    End Sub

    '一覧から項目を選ぶと、マスタの金額を入れる
    Private Sub cboKoumoku_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKoumoku1.SelectedIndexChanged, cboKoumoku2.SelectedIndexChanged, cboKoumoku3.SelectedIndexChanged, cboKoumoku4.SelectedIndexChanged, cboKoumoku5.SelectedIndexChanged, cboKoumoku6.SelectedIndexChanged, cboKoumoku7.SelectedIndexChanged, cboKoumoku8.SelectedIndexChanged
        Dim i As Integer
        Dim drs() As DataRow

        If m_cbo Is Nothing Then Exit Sub
        ' Array.IndexOf finds which of the eight combos raised the event. Typed text that matches
        ' no list entry leaves SelectedIndex at -1, and nothing is filled in.
        i = Array.IndexOf(m_cbo, sender)
        If i < 0 Or m_cbo(i).SelectedIndex < 0 Then Exit Sub

        ' Single quotes are doubled so that a name containing ' still forms a valid
        ' DataTable.Select filter. If the master holds duplicate names, the first matching row's
        ' amount is used.
        drs = frmM.DsHZei1.HikazeiDB.Select("Koumoku = '" & CStr(m_cbo(i).SelectedItem).Replace("'", "''") & "'")
        If drs.Length > 0 Then
            ' Setting the text raises TextChanged, which recomputes the total.
            m_txt(i).Text = drs(0)("kingaku").ToString
        End If
    End Sub

    Private Sub txtKingaku_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKingaku1.TextChanged, txtKingaku2.TextChanged, txtKingaku3.TextChanged, txtKingaku4.TextChanged, txtKingaku5.TextChanged, txtKingaku6.TextChanged, txtKingaku7.TextChanged, txtKingaku8.TextChanged
        If m_txt Is Nothing Then Exit Sub
        stSum()
    End Sub

    '金額の欄は数字だけ (Enter で次の欄へ)
    Private Sub txtKingaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKingaku1.KeyPress, txtKingaku2.KeyPress, txtKingaku3.KeyPress, txtKingaku4.KeyPress, txtKingaku5.KeyPress, txtKingaku6.KeyPress, txtKingaku7.KeyPress, txtKingaku8.KeyPress
        ' Only digits and Backspace are accepted as typed characters. Enter is rejected as a
        ' character but still moves focus. Pasted text is not filtered here, and stKingaku copes
        ' with commas in it.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            SendKeys.Send(vbTab)    '次のコントロールに移る
        End If
    End Sub

    '金額の欄の値 (空欄は 0、"1,800" の区切りも読む)
    Private Function stKingaku(ByVal i As Integer) As Long
        ' Val stops at the first character it cannot read, so "12abc" gives 12. Without removing
        ' commas first, "1,800" would give only 1.
        Return CLng(Val(m_txt(i).Text.Replace(",", "")))
    End Function

    Private Sub stSum()
        Dim lngSum As Long = 0
        For i As Integer = 0 To 7
            lngSum = lngSum + stKingaku(i)
        Next
        lblHZSum.Text = lngSum.ToString("#,##0")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim i As Integer
        Dim lngSum As Long = 0
        Dim drs() As DataRow
        Dim dr As DataRow

        ' 金額だけで項目名の無い行は受け付けない
        For i = 0 To 7
            ' A row with a name and a zero or blank amount is accepted and saved with Kingaku 0.
            If m_cbo(i).Text.Trim = "" And stKingaku(i) <> 0 Then
                MsgBox("非課税項目を入力してください。")
                m_cbo(i).Focus()
                Exit Sub
            End If
        Next

        For i = 0 To 7
            g_Hkazei(i).HZKomoku = m_cbo(i).Text.Trim
            g_Hkazei(i).HZKingaku = stKingaku(i)
            lngSum = lngSum + g_Hkazei(i).HZKingaku
        Next
        ' HZSum is Integer, so the eight Long amounts must total at most Integer.MaxValue for CInt
        ' to succeed.
        g_Denpyo.HZSum = CInt(lngSum)

        ' 作業中の見積の tbl_HKZ も８行 (HKNo 1～8) で書き換える。保存 (frmFile の stHKZ) も同じ並び
        Me.Cursor = Cursors.WaitCursor
        Try
            For i = 0 To 7
                ' An existing row with the same HKNo is reused, so saving again updates it instead
                ' of adding a duplicate. Missing rows are added under the current estimate number,
                ' g_Denpyo.DNo.
                drs = frmM.DsHKZ1.tbl_HKZ.Select("HKNo = " & (i + 1).ToString)
                If drs.Length = 0 Then
                    dr = frmM.DsHKZ1.tbl_HKZ.NewRow
                    dr("HDPNo") = g_Denpyo.DNo
                    dr("HKNo") = i + 1
                    frmM.DsHKZ1.tbl_HKZ.Rows.Add(dr)
                Else
                    dr = drs(0)
                End If
                dr("HKZKomoku") = g_Hkazei(i).HZKomoku
                dr("Kingaku") = g_Hkazei(i).HZKingaku
                dr.EndEdit()
            Next
            ' Update sends the added and modified rows through oleDaHKZ's commands. If it fails,
            ' the message is shown and the dialog stays open, with g_Hkazei and HZSum already
            ' holding the new values.
            frmM.oleDaHKZ.Update(frmM.DsHKZ1)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub

    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        Me.Close()
    End Sub

    Private Sub dlgHZei_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub

End Class
