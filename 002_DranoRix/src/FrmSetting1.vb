' Maintains several lookup tables from one settings dialog: honorifics, titles with body text,
' tax-exempt items with amounts, and, through tab-change handling, material surcharge coefficients
' and postal-code settings. Load fills typed datasets through data adapters exposed by frmM. The
' tabs' lists, text boxes and buttons then edit rows in memory and push them back with the same
' adapter's Update. List positions are used directly as row indexes, so a list's order must match
' its table's row order. A named mutex is taken on load and released on close, and a copy of the
' form that cannot take it closes at once.
Imports System.Data.OleDb
Partial Public Class frmSetting1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Closing runs frmSetting1_Closed, which releases the mutex and disposes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Named system mutex held for the form's lifetime. It is set to Nothing when it is not
    ''' acquired, so the Closed handler knows whether to release it.
    ''' </summary>
    Private mutex As System.Threading.Mutex

    Private Sub frmSetting1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' WaitOne(0) returns at once. False means another holder of a mutex with this name, in
        ' this or another process, owns it, so this form closes before any data is loaded.
        mutex = New System.Threading.Mutex(False, "frmMitsumori")
        If Not mutex.WaitOne(0, False) Then
            mutex = Nothing
            Me.Close()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' Each dataset is cleared before it is filled, so rows left from an earlier fill are not
        ' doubled.
        Dskeisyou1.Clear()
        DsTitle1.Clear()
        DsHZei1.Clear()
        DsMaker1.Clear()
        DsSgy1.Clear()
        DsTouroku1.Clear()
        DsBI1.Clear()
        DsPrintSetting1.Clear()
        DsZipVer1.Clear()
        DsZipKen1.Clear()

        ' Each fill has its own Try, so a failing table leaves only its own dataset empty while
        ' the rest still load. Errors are not reported to the user.
        Try
            frmM.olDAKeisyo.Fill(Dskeisyou1)
            ' Binding selects the first row automatically. Setting -1 clears that selection, and
            ' the selection handler then empties TextBox1.
            ListBox1.SelectedIndex = -1

        Catch ex As Exception

        End Try

        Try
            frmM.olDATitle.Fill(DsTitle1)
            ListBox2.SelectedIndex = -1
        Catch ex As Exception

        End Try

        Try
            frmM.oleDaHZei.Fill(DsHZei1)
            ' Tax-exempt items are not data-bound. setHikazei copies them into ListBox3 as text
            ' once the fill has finished.
            setHikazei()
        Catch ex As Exception

        End Try

        Try
            frmM.oleDaMaker.Fill(DsMaker1)
            ListBox4.SelectedIndex = -1
        Catch ex As Exception

        End Try

        Try
            frmM.oleDaSgy.Fill(DsSgy1)
            ListBox5.SelectedIndex = -1
        Catch ex As Exception

        End Try

        Try
            frmM.oleDaTouroku.Fill(DsTouroku1)
            ListBox6.SelectedIndex = -1
        Catch ex As Exception

        End Try

        Try
            frmM.oleDaBI.Fill(DsBI1)
            ListBox7.SelectedIndex = -1
        Catch ex As Exception

        End Try

        Try
            frmM.oleDaPrintSetting.Fill(DsPrintSetting1)
        Catch ex As Exception

        End Try

        ' Version and prefecture tables share one Try, so a failure in the version fill also skips
        ' the prefecture fill.
        Try
            frmM.oleDaZipVer.Fill(DsZipVer1)
            frmM.oleDaZipKen.Fill(DsZipKen1)
        Catch ex As Exception

        End Try

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' li stays -1 unless a selection can be read. Any negative value means there is nothing to
        ' save.
        Dim li As Integer = -1
        Me.Cursor = Cursors.WaitCursor

        Try
            li = ListBox1.SelectedIndex
        Catch ex As Exception
            Exit Sub
        End Try
        If li < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' Rows(li) relies on list position matching row position in M_TKesyo; with no selection
        ' nothing is saved. A failed Update is shown and the row takes back its stored value.
        Try
            Dskeisyou1.M_TKesyo.Rows(li).Item("Kesyo") = TextBox1.Text.Trim()
            Dskeisyou1.M_TKesyo.Rows(li).EndEdit()
            frmM.olDAKeisyo.Update(Dskeisyou1)
        Catch ex As Exception
            Dskeisyou1.M_TKesyo.RejectChanges()
            MsgBox(ex.Message)
        End Try

        Try

        Catch ex As Exception

        End Try

        ListBox1.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' SelectedValue comes from the bound value member. With no selection it is Nothing, and
        ' the box is emptied.
        TextBox1.Text = ListBox1.SelectedValue


    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' myc is the row count before the add. It also gives the index of the last row as myc - 1.
        Dim myc As Integer = Dskeisyou1.M_TKesyo.Count
        Dim i As Integer
        Dim kensu As Double
        Dim flg1 As Boolean = False
        Dim NewDr As System.Data.DataRow

        If TextBox1.Text = Nothing Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' The box text must equal a stored honorific exactly. A row whose value cannot be
        ' converted to String is skipped by the empty Catch.
        For i = 0 To myc - 1
            Try
                If TextBox1.Text = CStr(Dskeisyou1.M_TKesyo.Rows(i).Item("Kesyo")) Then
                    flg1 = True
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next i

        If flg1 = False Then
            ' The new number is the last row's KesyoNo plus one, e.g. 12 becomes 13, so the last row
            ' must hold the highest number; an empty list starts at 1.
            If myc > 0 Then
                kensu = Dskeisyou1.M_TKesyo.Rows(myc - 1).Item("KesyoNo")
            End If
            NewDr = Dskeisyou1.M_TKesyo.NewRow()
            NewDr.Item("KesyoNo") = kensu + 1
            NewDr.Item("Kesyo") = TextBox1.Text.Trim()

            Dskeisyou1.M_TKesyo.Rows.Add(NewDr)

            ' Update writes the new row through the same adapter that loaded the table.
            frmM.olDAKeisyo.Update(Dskeisyou1)

            TextBox1.Text = Nothing
        Else
            ' Shown when an exact match exists. Nothing is added, and the text stays in the box.
            MsgBox("すでに登録済みです。")
        End If

        ListBox1.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim li As Integer = -1
        Dim myResult As DialogResult

        ' An empty list returns before the wait cursor is set.
        If ListBox1.Items.Count < 1 Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        Try
            li = ListBox1.SelectedIndex

        Catch ex As Exception
            Exit Sub
        End Try

        If li < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        myResult = MessageBox.Show("削除してよろしいですか？", "削除", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Select Case myResult
            Case DialogResult.Yes
                ' Delete only marks the row. Update sends the database delete and then drops the
                ' row from the table.
                Dskeisyou1.M_TKesyo.Rows(li).Delete()
                frmM.olDAKeisyo.Update(Dskeisyou1)
                TextBox1.Text = Nothing
            Case DialogResult.No
        End Select
        ListBox1.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmSetting1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Nothing here means Load did not acquire the mutex, and releasing a mutex this thread
        ' does not own would throw.
        If Not mutex Is Nothing Then
            mutex.ReleaseMutex()
            mutex.Close()
        End If
        Me.Dispose()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Dim li As Integer = -1

        Try
            li = ListBox2.SelectedIndex

        Catch ex As Exception
            Exit Sub
        End Try

        Try
            ' With no selection, Rows(-1) throws, and the Catch leaves both boxes holding their
            ' previous text. A null column has the same effect on the boxes that follow it.
            TextBox2.Text = DsTitle1.M_TTitle.Rows(li).Item("表題")
            TextBox3.Text = DsTitle1.M_TTitle.Rows(li).Item("Bun")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim li As Integer = -1
        Me.Cursor = Cursors.WaitCursor

        Try
            li = ListBox2.SelectedIndex

        Catch ex As Exception
            Exit Sub
        End Try
        If li < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        ' The list is unbound while the row changes and rebound with the same display and value
        ' members afterwards, also when the update fails: then the error is shown and the row
        ' takes back its stored values.
        ListBox2.DataSource = Nothing

        Try
            DsTitle1.M_TTitle.Rows(li).Item("表題") = TextBox2.Text.Trim()
            DsTitle1.M_TTitle.Rows(li).Item("Bun") = TextBox3.Text.Trim()
            ' EndEdit commits the two pending column values so that Update sees the row as
            ' modified.
            DsTitle1.M_TTitle.Rows(li).EndEdit()
            frmM.olDATitle.Update(DsTitle1)
        Catch ex As Exception
            DsTitle1.M_TTitle.RejectChanges()
            MsgBox(ex.Message)
        End Try
        ListBox2.DataSource = DsTitle1.Tables("M_TTitle")
        ListBox2.DisplayMember = "表題"
        ListBox2.ValueMember = "TitleNo"

        ListBox2.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim myc As Integer = DsTitle1.M_TTitle.Count
        Dim i As Integer
        Dim kensu As Double
        Dim flg1 As Boolean = False
        Dim NewDr As System.Data.DataRow

        ' Only the title is required. The body text in TextBox3 may be empty.
        If TextBox2.Text = Nothing Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' Duplicates are judged by title alone, so a new body under an existing title is refused.
        For i = 0 To myc - 1
            Try
                If TextBox2.Text = CStr(DsTitle1.M_TTitle.Rows(i).Item("表題")) Then
                    flg1 = True
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next i

        If flg1 = False Then
            ' Same numbering as the honorific list: last row's TitleNo plus one, 1 for an empty list.
            If myc > 0 Then
                kensu = DsTitle1.M_TTitle.Rows(myc - 1).Item("TitleNo")
            End If
            NewDr = DsTitle1.M_TTitle.NewRow()
            NewDr.Item("TitleNo") = kensu + 1
            NewDr.Item("表題") = TextBox2.Text.Trim()
            NewDr.Item("Bun") = TextBox3.Text.Trim()

            DsTitle1.M_TTitle.Rows.Add(NewDr)

            frmM.olDATitle.Update(DsTitle1)

            TextBox2.Text = Nothing
            TextBox3.Text = Nothing
        Else
            MsgBox("すでに登録済みです。")
        End If

        ListBox2.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim li As Integer = -1
        Dim myResult As DialogResult

        ' An empty list returns before the wait cursor is set.
        If ListBox2.Items.Count < 1 Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        Try
            li = ListBox2.SelectedIndex
        Catch ex As Exception
            Exit Sub
        End Try

        If li < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        myResult = MessageBox.Show("削除してよろしいですか？", "削除", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Select Case myResult
            Case DialogResult.Yes
                ' The row is marked deleted and removed from the database by Update. Both edit
                ' boxes are then cleared.
                DsTitle1.M_TTitle.Rows(li).Delete()
                frmM.olDATitle.Update(DsTitle1)
                TextBox2.Text = Nothing
                TextBox3.Text = Nothing
            Case DialogResult.No
        End Select
        ListBox2.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim str1 As String

        ' Spaces, full-width ones too, are removed from the tab caption, so each Case label must
        ' match the caption without them.
        str1 = TabControl1.SelectedTab.Text.Replace(" ", "").Replace("　", "")
        Me.Cursor = Cursors.WaitCursor

        Select Case str1.Trim
            Case "敬称"
                ListBox1.Refresh()
                ListBox1.SelectedIndex = -1
            Case "印刷"
                getFont()
            Case "部位"
                ListBox7.Refresh()
                ListBox7.SelectedIndex = -1
            Case "作業"
                ListBox5.Refresh()
                ListBox5.SelectedIndex = -1
            Case "メーカー名"
                ListBox4.Refresh()
                ListBox4.SelectedIndex = -1
            Case "非課税項目"
                ListBox3.Refresh()
                ListBox3.SelectedIndex = -1
            Case "表題"
                ListBox2.Refresh()
                ListBox2.SelectedIndex = -1
            Case "登録地名"
                ListBox6.Refresh()
                ListBox6.SelectedIndex = -1
            Case "費用"
                ' Opening this tab always resets the option buttons to rdoSonota.
                rdoSonota.Checked = True
            Case "材料費加算"
                ' Both datasets are refilled on every visit to this tab, so they show the
                ' database's current values.
                DsPZairyo1.Clear()
                frmM.oleDaPZairyo.Fill(DsPZairyo1)
                DsZairyoWarimasi1.Clear()
                frmM.oleDaZairyoWarimasi.Fill(DsZairyoWarimasi1)

                ' Rows 1 through 6 are read by position and row 0 is not shown, so each table
                ' needs at least seven rows in a fixed order. The labels show each row's
                ' coefficient and kind.
                lblS.Text = DsPZairyo1.PZairyohi.Rows(1).Item("Keisu")
                lblA1.Text = DsPZairyo1.PZairyohi.Rows(1).Item("PSyurui")
                lblM.Text = DsPZairyo1.PZairyohi.Rows(2).Item("Keisu")
                lblA2.Text = DsPZairyo1.PZairyohi.Rows(2).Item("PSyurui")
                lbl2P.Text = DsPZairyo1.PZairyohi.Rows(3).Item("Keisu")
                lblA3.Text = DsPZairyo1.PZairyohi.Rows(3).Item("PSyurui")
                lbl3P.Text = DsPZairyo1.PZairyohi.Rows(4).Item("Keisu")
                lblA4.Text = DsPZairyo1.PZairyohi.Rows(4).Item("PSyurui")
                lbl2.Text = DsPZairyo1.PZairyohi.Rows(5).Item("Keisu")
                lblA5.Text = DsPZairyo1.PZairyohi.Rows(5).Item("PSyurui")
                lbl3.Text = DsPZairyo1.PZairyohi.Rows(6).Item("Keisu")
                lblA6.Text = DsPZairyo1.PZairyohi.Rows(6).Item("PSyurui")

                ' The text boxes show the second table's coefficients for the same row positions
                ' that the labels above use.
                txtS.Text = DsZairyoWarimasi1.Zairyo_warimasi.Rows(1).Item("Keisu")
                txtM.Text = DsZairyoWarimasi1.Zairyo_warimasi.Rows(2).Item("Keisu")
                txt2P.Text = DsZairyoWarimasi1.Zairyo_warimasi.Rows(3).Item("Keisu")
                txt3P.Text = DsZairyoWarimasi1.Zairyo_warimasi.Rows(4).Item("Keisu")
                txt2.Text = DsZairyoWarimasi1.Zairyo_warimasi.Rows(5).Item("Keisu")
                txt3.Text = DsZairyoWarimasi1.Zairyo_warimasi.Rows(6).Item("Keisu")

            Case "郵便番号"
                Try
                    ' The flag is saved as CShort(True) = -1; other values leave the checkbox as it was.
                    Select Case g_flgTDFKen
                        Case 0
                            chkTDFKen.Checked = False
                        Case -1
                            chkTDFKen.Checked = True
                    End Select
                Catch ex As Exception
                End Try

                Try
                    ' All prefecture and version reads share one Try. A missing version row
                    ' therefore skips the prefecture selection as well.
                    Dim intR As Integer = DsZipKen1.県TBL.Count
                    Dim Version As String = DsZipVer1.T_Version.Rows(0)("VERSION")
                    Dim Rlsdata As String = DsZipVer1.T_Version.Rows(0)("RLSDATE")
                    Dim testStr As String = Nothing
                    Dim i As Integer
                    ' Shows VERSION and RLSDATE of the first version row, joined by a hyphen.
                    Label16.Text = Version & "-" & Rlsdata

                    ' Finds the prefecture row whose name equals g_SetKenmei and selects the same
                    ' index in lstKen, which relies on lstKen listing 県TBL in row order. When no
                    ' name matches, the selection is left unchanged.
                    For i = 0 To intR - 1
                        testStr = DsZipKen1.県TBL.Rows(i).Item("県名")
                        If testStr = g_SetKenmei Then
                            lstKen.SelectedIndex = i
                            Exit For
                        End If
                    Next
                    Label13.Text = g_SetKenmei
                Catch ex As Exception
                End Try
        End Select
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds ListBox3 from HikazeiDB as plain strings, with the item and its amount separated by
    ''' two spaces, e.g. item X with amount 1200 becomes "X  1200". The list index equals the row
    ''' index, and the select, update and delete handlers depend on that.
    ''' </summary>
    Private Sub setHikazei()
        Dim lintCount As Integer

        Dim str1 As String = Nothing
        Dim str2 As String = Nothing
        Dim str12 As String = Nothing
        Dim count As Integer = -1

        ListBox3.Items.Clear()

        Try
            ' If the count cannot be read, count stays -1 and the loop does not run, so the list
            ' stays empty.
            count = DsHZei1.HikazeiDB.Count
        Catch ex As Exception
        End Try
        For lintCount = 0 To count - 1
            Try
                ' A null field fails the conversion to String and is shown as empty in the list.
                str1 = DsHZei1.HikazeiDB.Rows(lintCount).Item("Koumoku")
            Catch ex As Exception
                str1 = Nothing
            End Try

            Try
                str2 = DsHZei1.HikazeiDB.Rows(lintCount).Item("kingaku")
            Catch ex As Exception
                str2 = Nothing
            End Try

            str12 = str1 & "  " & str2
            ListBox3.Items.Add(str12)
        Next
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        Dim li As Integer = -1

        Try
            li = ListBox3.SelectedIndex
        Catch ex As Exception

        End Try

        Try
            ' Each box is cleared before it is read, so a failed read leaves it blank instead of
            ' showing the previous item.
            TextBox4.Text = Nothing
            TextBox4.Text = DsHZei1.HikazeiDB.Rows(li)("Koumoku")
        Catch ex As Exception

        End Try

        Try
            TextBox5.Text = Nothing
            TextBox5.Text = DsHZei1.HikazeiDB.Rows(li)("kingaku")

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim li As Integer = -1
        Me.Cursor = Cursors.WaitCursor
        Try
            li = ListBox3.SelectedIndex
        Catch ex As Exception
        End Try
        Try
            DsHZei1.HikazeiDB.Rows(li).Item("Koumoku") = TextBox4.Text.Trim()
        Catch ex As Exception
        End Try
        Try
            ' If CLng fails, the stored amount is left unchanged, because the empty Catch swallows
            ' the error.
            DsHZei1.HikazeiDB.Rows(li).Item("kingaku") = CLng(TextBox5.Text)
        Catch ex As Exception
        End Try
        ' Update runs even when neither column changed. The list text is then rebuilt from the
        ' table.
        frmM.oleDaHZei.Update(DsHZei1)
        setHikazei()

        ListBox3.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim myc As Integer = DsHZei1.HikazeiDB.Count
        Dim i As Integer
        Dim kensu As Integer
        Dim flg1 As Boolean = False
        Dim NewDr As System.Data.DataRow

        If TextBox4.Text = Nothing Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        For i = 0 To myc - 1
            Try
                If TextBox4.Text = CStr(DsHZei1.HikazeiDB.Rows(i).Item("Koumoku")) Then
                    flg1 = True
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next i

        If flg1 = False Then
            ' New HZNo is the last row's number plus one, e.g. 7 becomes 8; an empty list starts at 1.
            If myc > 0 Then
                ' kensu is an Integer here, while the other two lists use a Double. The next
                ' number is HZNo plus one either way.
                kensu = DsHZei1.HikazeiDB.Rows(myc - 1).Item("HZNo")
            End If
            NewDr = DsHZei1.HikazeiDB.NewRow()
            NewDr.Item("HZNo") = kensu + 1
            NewDr.Item("Koumoku") = TextBox4.Text.Trim()
            ' Val stops at the first comma, so the commas added by TextBox5's formatting are
            ' removed first. Without that step, "1,200" would store 1 instead of 1200. Text that
            ' is not a number stores 0.
            NewDr.Item("kingaku") = Val(TextBox5.Text.Replace(",", ""))

            DsHZei1.HikazeiDB.Rows.Add(NewDr)

            frmM.oleDaHZei.Update(DsHZei1)

            setHikazei()
        Else
            MsgBox("すでに登録済みです。")
        End If

        ListBox3.Refresh()
        ' Both boxes are cleared after a duplicate as well as after an add.
        TextBox4.Text = Nothing
        TextBox5.Text = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reformats the amount with thousands separators once it is validated, so "1234" becomes
    ''' "1,234". Text that fails the implicit Long conversion becomes 0, and "#,###" formats 0 as an
    ''' empty string, which clears the box.
    ''' </summary>
    Private Sub TextBox5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.Validated
        Dim buffer As Long = 0
        Try
            buffer = TextBox5.Text
        Catch ex As Exception
            buffer = 0
        End Try
        TextBox5.Text = buffer.ToString("#,###")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim li As Integer = -1
        Dim myResult As DialogResult

        ' An empty list returns before the wait cursor is set.
        If ListBox3.Items.Count < 1 Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        Try
            li = ListBox3.SelectedIndex

        Catch ex As Exception
            Exit Sub
        End Try

        If li < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        myResult = MessageBox.Show("削除してよろしいですか？", "削除", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Select Case myResult
            Case DialogResult.Yes
                DsHZei1.HikazeiDB.Rows(li).Delete()
                frmM.oleDaHZei.Update(DsHZei1)
                ' The list is rebuilt after the delete, so list positions again line up with the
                ' remaining rows.
                setHikazei()
                TextBox4.Text = Nothing
                TextBox5.Text = Nothing
            Case DialogResult.No
        End Select
        ListBox3.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' TextBox6 is cleared first, so it stays empty if assigning SelectedValue fails.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        TextBox6.Text = Nothing
        Try
            TextBox6.Text = ListBox4.SelectedValue
        Catch ex As Exception
        End Try

    End Sub

End Class
