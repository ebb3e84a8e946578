''' <summary>
''' Edits the single company-information row used when printing estimates. Load refills that table
''' through frmMain's adapter and copies the first row into the text boxes and combos; if the table
''' is empty it selects the first entry of each combo instead. OK checks the company name and the
''' numeric fields, creates row JNo 1 if none exists, writes every control back to the first row and
''' saves it with oleDaMJisya.Update.
''' </summary>
Public Class dlgJisya

    ''' <summary>
    ''' frmMain が最前面のときに作ること。自社情報は frmMain の oleDaMJisya / DsJJyohou1 で
    ''' 読み書きし、見積書の印刷 (frmMPrev) は同じ行を読む。
    ''' </summary>
    Private frmM As frmMain = Form.ActiveForm

    Private Sub dlgJisya_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As DataRow

        Try
            frmM.DsJJyohou1.Clear()
            ' After a failed Fill the table is empty because of the Clear above, so the default
            ' branch below runs.
            frmM.oleDaMJisya.Fill(frmM.DsJJyohou1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '自社情報は先頭の１行だけ
        If frmM.DsJJyohou1.Jisya_Jyouhou.Count < 1 Then
            ' Index 0 is selected in each combo so none starts with no selection. The text boxes
            ' keep their designer text.
            cboKouza.SelectedIndex = 0
            cboKurai.SelectedIndex = 0
            cboRound.SelectedIndex = 0
            cboZeiRound.SelectedIndex = 0
            Exit Sub
        End If
        dr = frmM.DsJJyohou1.Jisya_Jyouhou.Rows(0)

        ' DBNull.ToString は空文字になる
        txtJisyamei.Text = dr("Jisyamei").ToString
        txtJPost.Text = dr("JPost").ToString
        txtJJyusyo.Text = dr("JJyusyo").ToString
        txtJTEL.Text = dr("JTEL").ToString
        txtJFAX.Text = dr("JFAX").ToString
        txtComent.Text = dr("Coment").ToString
        txtGinkou.Text = dr("Ginkou").ToString
        txtSiten.Text = dr("Siten").ToString
        txtMiseNo.Text = dr("MiseNo").ToString
        cboKouza.Text = dr("Kouza").ToString
        txtKozaNo.Text = dr("KozaNo").ToString
        txtKozaName.Text = dr("KozaName").ToString
        txtMstrRate.Text = dr("MstrRate").ToString
        txtPaintRate.Text = dr("PaintRate").ToString
        txtZeiritu.Text = dr("Zeiritu").ToString
        ' 端数の桁 0:1の位 1:10の位 2:100の位、端数処理 0:四捨五入 1:切り上げ 2:切り捨て
        cboKurai.SelectedIndex = stIdx(dr("math_kurai"))
        cboRound.SelectedIndex = stIdx(dr("math_round"))
        cboZeiRound.SelectedIndex = stIdx(dr("sZei_round"))
    End Sub

    ''' <summary>
    ''' Converts a stored code into a combo index. DBNull or any value outside 0 to 2 becomes 0, so
    ''' 5 gives 0 and 2 gives 2. A non-numeric value makes CInt throw.
    ''' </summary>
    Private Function stIdx(ByVal v As Object) As Integer
        If IsDBNull(v) Then Return 0
        If CInt(v) < 0 Or CInt(v) > 2 Then Return 0
        Return CInt(v)
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim dr As DataRow

        ' 会社名は見積書の見出しに印刷する
        If txtJisyamei.Text.Trim = "" Then
            MsgBox("会社名を入力してください。")
            txtJisyamei.Focus()
            Exit Sub
        End If
        ' IsNumeric accepts decimals. The CInt calls below then round the two rates to even, so
        ' 8500.5 is stored as 8500.
        If Not IsNumeric(txtMstrRate.Text) Or Not IsNumeric(txtPaintRate.Text) Or Not IsNumeric(txtZeiritu.Text) Then
            MsgBox("レートと消費税率は数字で入力してください。")
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            ' Only one company row is kept. The first save into an empty table adds it with JNo 1
            ' and KozaPrint False; this dialog has no control for KozaPrint.
            If frmM.DsJJyohou1.Jisya_Jyouhou.Count < 1 Then
                dr = frmM.DsJJyohou1.Jisya_Jyouhou.NewRow
                dr("JNo") = 1
                dr("KozaPrint") = False
                frmM.DsJJyohou1.Jisya_Jyouhou.Rows.Add(dr)
            End If
            dr = frmM.DsJJyohou1.Jisya_Jyouhou.Rows(0)

            dr("Jisyamei") = txtJisyamei.Text.Trim
            dr("JPost") = txtJPost.Text.Trim
            dr("JJyusyo") = txtJJyusyo.Text.Trim
            dr("JTEL") = txtJTEL.Text.Trim
            dr("JFAX") = txtJFAX.Text.Trim
            dr("Coment") = txtComent.Text.Trim
            dr("Ginkou") = txtGinkou.Text.Trim
            dr("Siten") = txtSiten.Text.Trim
            dr("MiseNo") = txtMiseNo.Text.Trim
            dr("Kouza") = cboKouza.Text.Trim
            dr("KozaNo") = txtKozaNo.Text.Trim
            dr("KozaName") = txtKozaName.Text.Trim
            dr("MstrRate") = CInt(txtMstrRate.Text)
            dr("PaintRate") = CInt(txtPaintRate.Text)
            ' Zeiritu is written as trimmed text, while the two rates are converted with CInt
            ' first.
            dr("Zeiritu") = txtZeiritu.Text.Trim
            ' The selected indexes are stored as the codes themselves, which is the form stIdx
            ' reads back on the next load.
            dr("math_kurai") = cboKurai.SelectedIndex
            dr("math_round") = cboRound.SelectedIndex
            dr("sZei_round") = cboZeiRound.SelectedIndex
            dr.EndEdit()

            ' If saving fails, the dialog stays open so the user's input is kept.
            frmM.oleDaMJisya.Update(frmM.DsJJyohou1)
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

    Private Sub dlgJisya_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub

End Class
