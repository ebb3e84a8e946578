' Moves paint-estimate data between the shared g_PaintKs, g_BampaPaint and g_Denpyo objects and
' this form's controls and datasets, and handles editing of the rate value PRate. GetPaintKiso
' copies g_PaintKs into text boxes, check boxes, combos and labels. SetBampaFileDat and
' GetBampaFileDat copy g_BampaPaint to and from the first row of DsBampaFile1.tbl_Bampa.
' Double-clicking lblPRate swaps it for txtPRate. When txtPRate validates with a changed value,
' PRate is stored in g_Denpyo before PRateChange_ReCalc reruns KoutinKeisan over every stored
' index value, and clk(False) is then called.
Imports System.Data.SqlClient
Imports classRegist
Imports classCalculation
Imports System.Math

Partial Public Class frmPaintMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each value sits in its own Try, so a field that fails to format or match blanks or resets
    ''' only its own control and the rest still load.
    ''' </summary>
    Private Sub GetPaintKiso()

        Try
            ' "F" is fixed-point with the culture's default number of decimals, so 3.5 typically
            ' shows as 3.50.
            TextBox2.Text = g_PaintKs.Kiso_KS.ToString("F")
        Catch ex As Exception
            TextBox2.Text = Nothing
        End Try

        Try
            Dim icboCnt As Integer
            Dim icboIdx As Integer

            ' The loop sets SelectedIndex on every pass to read the item, so each step changes the
            ' live selection. If no item matches, the last item stays selected.
            icboCnt = cboMaisu.Items.Count
            For icboIdx = 0 To icboCnt - 1
                cboMaisu.SelectedIndex = icboIdx
                ' CInt throws on a non-numeric item, which sends control to the Catch and selects
                ' the first entry.
                If g_PaintKs.Kiso_Maisu = CInt(cboMaisu.SelectedItem) Then
                    cboMaisu.SelectedIndex = icboIdx
                    Exit For
                End If
            Next
        Catch ex As Exception
            cboMaisu.SelectedIndex = 0
        End Try

        ' Any nonzero Teiinpei_KS ticks the box. Only an exact zero clears it. KS_2S below follows
        ' the same rule.
        If g_PaintKs.Teiinpei_KS = 0 Then
            chkTeiinpei.Checked = False
        Else
            chkTeiinpei.Checked = True
        End If

        If g_PaintKs.KS_2S = 0 Then
            chk2S.Checked = False
        Else
            chk2S.Checked = True
        End If

        Try
            ' "#,###" adds group separators, so 12345 shows as 12,345. A zero value renders as an
            ' empty string because # placeholders drop insignificant zeros. The labels below use
            ' the same format.
            Label36.Text = g_PaintKs.Pint_Kotin_Sum.ToString("#,###")
        Catch ex As Exception
            Label36.Text = Nothing
        End Try


        Try
            Label35.Text = g_PaintKs.KK_Ssum.ToString("#,###")
        Catch ex As Exception
            Label35.Text = Nothing
        End Try

        Try
            Label34.Text = g_PaintKs.Pint_Zairyo_Sum.ToString("#,###")
        Catch ex As Exception
            Label34.Text = Nothing
        End Try

        Try
            Label28.Text = g_PaintKs.Paint_Sum.ToString("#,###")
        Catch ex As Exception
            Label28.Text = Nothing
        End Try

        Try
            Dim cboCnt As Integer
            Dim cboIdx As Integer

            ' The M_Toryo row index is used directly as cboToryo.SelectedIndex, so the combo's
            ' items must be in the same order as the table rows. With no match, the selection is
            ' left unchanged.
            cboCnt = DsToryo1.M_Toryo.Rows.Count
            For cboIdx = 0 To cboCnt - 1
                If g_PaintKs.Toryou = CStr(DsToryo1.M_Toryo(cboIdx).Item("Toryo")) Then
                    cboToryo.SelectedIndex = cboIdx
                    Exit For
                End If
            Next
        Catch ex As Exception
            cboToryo.SelectedIndex = 0
        End Try

        Try
            Dim cboCnt As Integer
            Dim cboIdx As Integer

            ' Matches on the SID column, again mapping the row position straight to
            ' cboSyasyu.SelectedIndex.
            cboCnt = DsSyasyu1.M_Syasyu.Rows.Count
            For cboIdx = 0 To cboCnt - 1
                If g_PaintKs.SyasyuID = CStr(DsSyasyu1.M_Syasyu(cboIdx).Item("SID")) Then
                    cboSyasyu.SelectedIndex = cboIdx
                    Exit For
                End If
            Next
        Catch ex As Exception
            cboSyasyu.SelectedIndex = 0
        End Try

        Try
            lblFukasisuSum.Text = g_PaintKs.FS_Ssum.ToString("F")
        Catch ex As Exception
            lblFukasisuSum.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' Keeps only one bumper row. If row 0 exists, every field except PampaNo is overwritten in
    ''' place. Otherwise a new row keyed by g_Denpyo.DNo is added. Only the in-memory dataset
    ''' changes here.
    ''' </summary>
    Private Sub SetBampaFileDat()
        If DsBampaFile1.tbl_Bampa.Rows.Count > 0 Then
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BanpaTantai") = g_BampaPaint.BanpaTantai
            DsBampaFile1.tbl_Bampa.Rows(0).Item("FrBampaSyuri") = g_BampaPaint.FrBampaSyuri
            DsBampaFile1.tbl_Bampa.Rows(0).Item("FrBampaKeijyou") = g_BampaPaint.FrBampaKeijyou
            DsBampaFile1.tbl_Bampa.Rows(0).Item("FrBampaColor") = g_BampaPaint.FrBampaColor
            DsBampaFile1.tbl_Bampa.Rows(0).Item("FrBampaSibori") = g_BampaPaint.FrBampaSibori
            DsBampaFile1.tbl_Bampa.Rows(0).Item("FrBampaSisu") = g_BampaPaint.FrBampaSisu
            DsBampaFile1.tbl_Bampa.Rows(0).Item("FrBampaKoutin") = g_BampaPaint.FrBampaKoutin
            DsBampaFile1.tbl_Bampa.Rows(0).Item("RrBampaSyuri") = g_BampaPaint.RrBampaSyuri
            DsBampaFile1.tbl_Bampa.Rows(0).Item("RrBampaKeijyou") = g_BampaPaint.RrBampaKeijyou
            DsBampaFile1.tbl_Bampa.Rows(0).Item("RrBampaColor") = g_BampaPaint.RrBampaColor
            DsBampaFile1.tbl_Bampa.Rows(0).Item("RrBampaSibori") = g_BampaPaint.RrBampaSibori
            DsBampaFile1.tbl_Bampa.Rows(0).Item("RrBampaSisu") = g_BampaPaint.RrBampaSisu
            DsBampaFile1.tbl_Bampa.Rows(0).Item("RrBampaKoutin") = g_BampaPaint.RrBampaKoutin
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BampaBetuChyousyoku") = g_BampaPaint.BampaBetuChyousyoku
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BetuChyousyoku_SinsyaHappyo") = g_BampaPaint.BetuChyousyoku_SinsyaHappyo
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BetuChosyoku_Color") = g_BampaPaint.BetuChosyoku_Color
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BetuChosyoku_ColorIdx") = g_BampaPaint.BetuChosyoku_ColorIdx
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BetuChyousyoku_Sisu") = g_BampaPaint.BetuChyousyoku_Sisu
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BetuChyousyoku_Koutin") = g_BampaPaint.BetuChyousyoku_Koutin
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BampaSisu_Sum") = g_BampaPaint.BampaSisu_Sum
            DsBampaFile1.tbl_Bampa.Rows(0).Item("BampaKoutin_Sum") = g_BampaPaint.BampaKoutin_Sum

            ' EndEdit commits the pending edits on row 0 so the row no longer holds a proposed
            ' version.
            DsBampaFile1.tbl_Bampa.Rows(0).EndEdit()
        Else
            Dim drBampaFile As DataRow
            ' NewRow returns a detached row with the table's schema. It joins the table only at
            ' the Add call.
            drBampaFile = DsBampaFile1.tbl_Bampa.NewRow

            ' Add sits inside the Try, so a failure on any field assignment skips the Add and no
            ' row is created.
            Try
                drBampaFile.Item("PampaNo") = g_Denpyo.DNo
                drBampaFile.Item("BanpaTantai") = g_BampaPaint.BanpaTantai
                drBampaFile.Item("FrBampaSyuri") = g_BampaPaint.FrBampaSyuri
                drBampaFile.Item("FrBampaKeijyou") = g_BampaPaint.FrBampaKeijyou
                drBampaFile.Item("FrBampaColor") = g_BampaPaint.FrBampaColor
                drBampaFile.Item("FrBampaSibori") = g_BampaPaint.FrBampaSibori
                drBampaFile.Item("FrBampaSisu") = g_BampaPaint.FrBampaSisu
                drBampaFile.Item("FrBampaKoutin") = g_BampaPaint.FrBampaKoutin
                drBampaFile.Item("RrBampaSyuri") = g_BampaPaint.RrBampaSyuri
                drBampaFile.Item("RrBampaKeijyou") = g_BampaPaint.RrBampaKeijyou
                drBampaFile.Item("RrBampaColor") = g_BampaPaint.RrBampaColor
                drBampaFile.Item("RrBampaSibori") = g_BampaPaint.RrBampaSibori
                drBampaFile.Item("RrBampaSisu") = g_BampaPaint.RrBampaSisu
                drBampaFile.Item("RrBampaKoutin") = g_BampaPaint.RrBampaKoutin
                drBampaFile.Item("BampaBetuChyousyoku") = g_BampaPaint.BampaBetuChyousyoku
                drBampaFile.Item("BetuChyousyoku_SinsyaHappyo") = g_BampaPaint.BetuChyousyoku_SinsyaHappyo
                drBampaFile.Item("BetuChosyoku_Color") = g_BampaPaint.BetuChosyoku_Color
                drBampaFile.Item("BetuChosyoku_ColorIdx") = g_BampaPaint.BetuChosyoku_ColorIdx
                drBampaFile.Item("BetuChyousyoku_Sisu") = g_BampaPaint.BetuChyousyoku_Sisu
                drBampaFile.Item("BetuChyousyoku_Koutin") = g_BampaPaint.BetuChyousyoku_Koutin
                drBampaFile.Item("BampaSisu_Sum") = g_BampaPaint.BampaSisu_Sum
                drBampaFile.Item("BampaKoutin_Sum") = g_BampaPaint.BampaKoutin_Sum

                DsBampaFile1.tbl_Bampa.Rows.Add(drBampaFile)
                drBampaFile = Nothing

            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Reverse of SetBampaFileDat, returning immediately when the table is empty. Each field is
    ''' read from row 0 on its own. A value that can't be converted to the field's type falls back
    ''' to False for flags and Nothing for the rest.
    ''' </summary>
    Private Sub GetBampaFileDat()
        If DsBampaFile1.tbl_Bampa.Rows.Count = 0 Then Exit Sub

        Try
            Try
                g_BampaPaint.BanpaTantai = DsBampaFile1.tbl_Bampa(0).Item("BanpaTantai")
            Catch ex As Exception
                g_BampaPaint.BanpaTantai = False
            End Try
            Try
                g_BampaPaint.FrBampaSyuri = DsBampaFile1.tbl_Bampa(0).Item("FrBampaSyuri")
            Catch ex As Exception
                g_BampaPaint.FrBampaSyuri = Nothing
            End Try
            Try
                g_BampaPaint.FrBampaKeijyou = DsBampaFile1.tbl_Bampa(0).Item("FrBampaKeijyou")
            Catch ex As Exception
                g_BampaPaint.FrBampaKeijyou = Nothing
            End Try
            Try
                g_BampaPaint.FrBampaColor = DsBampaFile1.tbl_Bampa(0).Item("FrBampaColor")
            Catch ex As Exception
                g_BampaPaint.FrBampaColor = Nothing
            End Try
            Try
                g_BampaPaint.FrBampaSibori = DsBampaFile1.tbl_Bampa(0).Item("FrBampaSibori")
            Catch ex As Exception
                g_BampaPaint.FrBampaSibori = Nothing
            End Try
            Try
                g_BampaPaint.FrBampaSisu = DsBampaFile1.tbl_Bampa(0).Item("FrBampaSisu")
            Catch ex As Exception
                g_BampaPaint.FrBampaSisu = Nothing
            End Try
            Try
                g_BampaPaint.FrBampaKoutin = DsBampaFile1.tbl_Bampa(0).Item("FrBampaKoutin")
            Catch ex As Exception
                g_BampaPaint.FrBampaKoutin = Nothing
            End Try
            Try
                g_BampaPaint.RrBampaSyuri = DsBampaFile1.tbl_Bampa(0).Item("RrBampaSyuri")
            Catch ex As Exception
                g_BampaPaint.RrBampaSyuri = Nothing
            End Try
            Try
                g_BampaPaint.RrBampaKeijyou = DsBampaFile1.tbl_Bampa(0).Item("RrBampaKeijyou")
            Catch ex As Exception
                g_BampaPaint.RrBampaKeijyou = Nothing
            End Try
            Try
                g_BampaPaint.RrBampaColor = DsBampaFile1.tbl_Bampa(0).Item("RrBampaColor")
            Catch ex As Exception
                g_BampaPaint.RrBampaColor = Nothing
            End Try
            Try
                g_BampaPaint.RrBampaSibori = DsBampaFile1.tbl_Bampa(0).Item("RrBampaSibori")
            Catch ex As Exception
                g_BampaPaint.RrBampaSibori = Nothing
            End Try
            Try
                g_BampaPaint.RrBampaSisu = DsBampaFile1.tbl_Bampa(0).Item("RrBampaSisu")
            Catch ex As Exception
                g_BampaPaint.RrBampaSisu = Nothing
            End Try
            Try
                g_BampaPaint.RrBampaKoutin = DsBampaFile1.tbl_Bampa(0).Item("RrBampaKoutin")
            Catch ex As Exception
                g_BampaPaint.RrBampaKoutin = Nothing
            End Try
            Try
                g_BampaPaint.BampaBetuChyousyoku = DsBampaFile1.tbl_Bampa(0).Item("BampaBetuChyousyoku")
            Catch ex As Exception
                g_BampaPaint.BampaBetuChyousyoku = False
            End Try
            Try
                g_BampaPaint.BetuChyousyoku_SinsyaHappyo = DsBampaFile1.tbl_Bampa(0).Item("BetuChyousyoku_SinsyaHappyo")
            Catch ex As Exception
                g_BampaPaint.BetuChyousyoku_SinsyaHappyo = False
            End Try
            Try
                g_BampaPaint.BetuChosyoku_Color = DsBampaFile1.tbl_Bampa(0).Item("BetuChosyoku_Color")
            Catch ex As Exception
                g_BampaPaint.BetuChosyoku_Color = Nothing
            End Try
            Try
                g_BampaPaint.BetuChosyoku_ColorIdx = DsBampaFile1.tbl_Bampa(0).Item("BetuChosyoku_ColorIdx")
            Catch ex As Exception
                g_BampaPaint.BetuChosyoku_ColorIdx = Nothing
            End Try
            Try
                g_BampaPaint.BetuChyousyoku_Sisu = DsBampaFile1.tbl_Bampa(0).Item("BetuChyousyoku_Sisu")
            Catch ex As Exception
                g_BampaPaint.BetuChyousyoku_Sisu = Nothing
            End Try
            Try
                g_BampaPaint.BetuChyousyoku_Koutin = DsBampaFile1.tbl_Bampa(0).Item("BetuChyousyoku_Koutin")
            Catch ex As Exception
                g_BampaPaint.BetuChyousyoku_Koutin = Nothing
            End Try
            Try
                g_BampaPaint.BampaSisu_Sum = DsBampaFile1.tbl_Bampa(0).Item("BampaSisu_Sum")
            Catch ex As Exception
                g_BampaPaint.BampaSisu_Sum = Nothing
            End Try
            Try
                g_BampaPaint.BampaKoutin_Sum = DsBampaFile1.tbl_Bampa(0).Item("BampaKoutin_Sum")
            Catch ex As Exception
                g_BampaPaint.BampaKoutin_Sum = Nothing
            End Try

            ' For a numeric field, comparing with Nothing means comparing with 0, so a zero labour
            ' total blanks Label29.
            If g_BampaPaint.BampaKoutin_Sum <> Nothing Then
                Label29.Text = g_BampaPaint.BampaKoutin_Sum.ToString("#,###")
            Else
                Label29.Text = Nothing
            End If

        Catch ex As Exception
            ' The per-field Trys absorb conversion failures, so this box only reports errors
            ' raised outside them.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the read-only label for an editable text box seeded with the current rate, or with 0
    ''' when the label is empty, and gives it focus.
    ''' </summary>
    Private Sub lblPRate_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPRate.DoubleClick
        Dim iPRate As Integer

        iPRate = 0

        lblPRate.Hide()

        txtPRate.Show()
        If lblPRate.Text <> Nothing Then
            iPRate = lblPRate.Text
        End If
        txtPRate.Text = iPRate.ToString
        txtPRate.Select()
    End Sub

    Private Sub txtPRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPRate.KeyPress
        ' Only the digits 0-9 and Backspace get through, so the rate can't be negative or
        ' fractional.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> Chr(Keys.Back) Then e.Handled = True
        ' Keys.Enter and Keys.Return share the value 13, so the next block also runs and turns the
        ' key into a Tab.
        If e.KeyChar = Chr(Keys.Enter) Then e.Handled = True
        If e.KeyChar = Chr(Keys.Return) Then
            e.Handled = True
            ' Sending Tab moves focus off txtPRate, which raises Validated and commits the value.
            SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Recalculation runs only when the typed rate differs from g_Denpyo.PRate. An empty box skips
    ''' the update but still swaps back to the label.
    ''' </summary>
    Private Sub txtPRate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPRate.Validated
        If txtPRate.Text <> Nothing Then

            If g_Denpyo.PRate <> CInt(txtPRate.Text) Then
                ' The rate is stored before PRateChange_ReCalc so the recalculation runs against
                ' the updated g_Denpyo.
                g_Denpyo.PRate = txtPRate.Text
                Me.Cursor = Cursors.WaitCursor
                PRateChange_ReCalc()
                clk(False)
                Me.Cursor = Cursors.Default
            End If

            ' With "#,###", a rate of 1500 shows as 1,500.
            lblPRate.Text = g_Denpyo.PRate.ToString("#,###")
        End If
        lblPRate.Show()
        txtPRate.Hide()
    End Sub

    ''' <summary>
    ''' Reapplies KoutinKeisan to every stored index value. That covers the grid rows in
    ''' DsPaint1.tbl_PaintSS, three text box pairs, the Fuka sum and the bumper fields.
    ''' </summary>
    Private Sub PRateChange_ReCalc()
        Dim sKK As Long
        Dim sSisu As Double
        Dim rowCount As Integer
        Dim PInt_Kotin_Sum As Double
        Dim sZairyo As Long
        Dim ipaint As Integer

        sKK = 0
        sSisu = 0
        sZairyo = 0

        ' Label15 is read once before the loop, so every row's material uses the same total. A
        ' blank or non-numeric Label15 makes this conversion throw before any row is touched.
        PInt_Kotin_Sum = Label15.Text

        'PRate‚©‚çZo
        rowCount = DsPaint1.tbl_PaintSS.Count

        For ipaint = 0 To rowCount - 1
            ' Every row needs a numeric PSisu. Material is derived from the new labour and the
            ' total read from Label15.
            '指数のない行（工賃の直接入力）はそのまま
            If DsPaint1.tbl_PaintSS.Rows(ipaint).Item("PSisu") Is DBNull.Value Then Continue For
            ' Rows whose PSisu is DBNull were skipped just above, so their PKK and Zairyo keep the
            ' values already entered.
            sSisu = DsPaint1.tbl_PaintSS.Rows(ipaint).Item("PSisu")
            sKK = KoutinKeisan(sSisu)
            ' Labour is computed first because the material calculation takes that labour as its
            ' input.
            sZairyo = stZairyouKeisan(sKK, PInt_Kotin_Sum)

            DsPaint1.tbl_PaintSS.Rows(ipaint).Item("PKK") = sKK
            DsPaint1.tbl_PaintSS.Rows(ipaint).Item("Zairyo") = sZairyo

            DsPaint1.tbl_PaintSS.Rows(ipaint).EndEdit()
        Next

        ' Update repaints DG2 so the edited cells show. It does not save the data.
        DG2.Update()

        Dim dTIsu As Double
        ' Each index box feeds its neighbouring amount box. With "#,###;-#,###", 1234 gives 1,234,
        ' -1234 gives -1,234, and 0 gives an empty string. A box that fails IsNumeric leaves its
        ' partner unchanged.
        If IsNumeric(TextBox2.Text) Then
            dTIsu = TextBox2.Text
            TextBox3.Text = KoutinKeisan(dTIsu).ToString("#,###;-#,###")
        End If

        If IsNumeric(TextBox4.Text) Then
            dTIsu = TextBox4.Text
            TextBox5.Text = KoutinKeisan(dTIsu).ToString("#,###;-#,###")
        End If

        If IsNumeric(TextBox6.Text) Then
            dTIsu = TextBox6.Text
            TextBox7.Text = KoutinKeisan(dTIsu).ToString("#,###;-#,###")
        End If

        ' The Fuka index sum is the value GetPaintKiso wrote with the "F" format.
        If IsNumeric(lblFukasisuSum.Text) Then
            dTIsu = lblFukasisuSum.Text
            lblFukaKingakuSum.Text = KoutinKeisan(dTIsu).ToString("#,###;-#,###")
        End If


        Dim bampasisuSum As Double
        Try


            ' Each bumper field has its own Try, so a failing conversion leaves that labour value
            ' as it was and the next field is still recalculated.
            bampasisuSum = g_BampaPaint.FrBampaSisu
            g_BampaPaint.FrBampaKoutin = KoutinKeisan(bampasisuSum)
        Catch ex As Exception
        End Try

        Try
            bampasisuSum = g_BampaPaint.RrBampaSisu
            g_BampaPaint.RrBampaKoutin = KoutinKeisan(bampasisuSum)
        Catch ex As Exception

        End Try

        Try
            bampasisuSum = g_BampaPaint.BetuChyousyoku_Sisu
            g_BampaPaint.BetuChyousyoku_Koutin = KoutinKeisan(bampasisuSum)
        Catch ex As Exception
        End Try

        Try
            ' The bumper labour total is recomputed from BampaSisu_Sum directly, not by adding the
            ' three labour values above. Label29 then uses the same format as GetBampaFileDat.
            bampasisuSum = g_BampaPaint.BampaSisu_Sum
            g_BampaPaint.BampaKoutin_Sum = KoutinKeisan(bampasisuSum)
            Label29.Text = g_BampaPaint.BampaKoutin_Sum.ToString("#,###")
        Catch ex As Exception
        End Try

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' And binds tighter than Or, so this rejects the characters from space up to before '-',
        ' everything above '9', and '/'. Digits, '-', '.' and control keys such as Backspace pass.
        ' Because the check is per key, text like 1-2 can still be typed, and IsNumeric in
        ' PRateChange_ReCalc then skips that box.
        If e.KeyChar >= " " And e.KeyChar < "-" Or e.KeyChar > "9" Or e.KeyChar = ("/") Then e.Handled = True

        ' Enter is replaced by Tab to move focus to the next control.
        If e.KeyChar = Chr(Keys.Return) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        ' Same filter and Enter handling as TextBox2.
        If e.KeyChar >= " " And e.KeyChar < "-" Or e.KeyChar > "9" Or e.KeyChar = ("/") Then e.Handled = True

        If e.KeyChar = Chr(Keys.Return) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' Same filter and Enter handling as TextBox2.
        If e.KeyChar >= " " And e.KeyChar < "-" Or e.KeyChar > "9" Or e.KeyChar = ("/") Then e.Handled = True

        If e.KeyChar = Chr(Keys.Return) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        ' Same filter and Enter handling as TextBox2.
        If e.KeyChar >= " " And e.KeyChar < "-" Or e.KeyChar > "9" Or e.KeyChar = ("/") Then e.Handled = True

        If e.KeyChar = Chr(Keys.Return) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If
    End Sub
End Class
