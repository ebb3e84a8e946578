' Saves the records behind one file into several DataSets and manages the list of saved files and
' their copies on disk. stKKK_Data, stNBK and stHKZ copy fields of g_Kokyaku, g_Nebiki and
' g_Hkazei into their DataSets, either as new rows (flag 1) or over existing rows (flag 2), and
' push them through frmM's data adapters. stFileDat fills the summary labels and date pickers from
' g_Denpyo and g_Kokyaku and finds the row index fileNum for the open file. saveFileData then
' inserts that file row or overwrites it, using the same labels and pickers. The ListBox1 handler
' publishes the selected row's path, name and dates through globals that Button1 (copy the file to
' fn) and Button5 (delete it) then use.
Imports System.IO

Partial Public Class frmFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flag 1 reloads DsKJ1 from the adapter and appends one new row keyed by the current
    ''' g_Denpyo.DNo, with KJNo fixed at 1. Flag 2 overwrites row 0 of whatever DsKJ1 already holds,
    ''' so it needs an earlier fill that left the row for this record at index 0. Any other flag
    ''' changes nothing and only sends pending changes to the database.
    ''' </summary>
    Private Sub stKKK_Data(ByVal flg As Short)

        Select Case flg
            Case 1
                DsKJ1.Clear()
                ' Clear comes before Fill so rows from an earlier call are not kept alongside the
                ' reloaded ones; the new row is then added to the reloaded table.
                frmM.oleDaKJ.Fill(DsKJ1)
                Dim dr As DataRow
                dr = DsKJ1.tbl_KJ.NewRow
                dr.Item("KDPNo") = g_Denpyo.DNo
                dr.Item("KJNo") = 1
                dr.Item("KS") = g_Kokyaku.Keisyo
                dr.Item("Namae") = g_Kokyaku.Name

                dr.Item("Post") = g_Kokyaku.Post
                dr.Item("Jyusyo1") = g_Kokyaku.Jyusyo1
                dr.Item("Jyusyo2") = g_Kokyaku.Jyusyo2
                dr.Item("TEL") = g_Kokyaku.TEL
                dr.Item("FAX") = g_Kokyaku.FAX
                dr.Item("Cell") = g_Kokyaku.CLL
                dr.Item("KaisyaN") = g_Kokyaku.KName
                dr.Item("KaisyaJ1") = g_Kokyaku.KJyusyo1
                dr.Item("KaisyaJ2") = g_Kokyaku.KJyusyo2
                dr.Item("KaisyaPost") = g_Kokyaku.KPost
                dr.Item("KaisyaTEL") = g_Kokyaku.KTEL
                dr.Item("KaisyaFAX") = g_Kokyaku.KFAX
                dr.Item("KaisyaCell") = g_Kokyaku.KCELL

                dr.Item("KNo") = g_Kokyaku.KNo
                dr.Item("KKubun") = g_Kokyaku.Kubun
                dr.Item("Memo") = g_Kokyaku.Memo

                dr.Item("SNo") = g_Kokyaku.SNo
                dr.Item("Syonendo") = g_Kokyaku.Syonendo
                dr.Item("Katasiki") = g_Kokyaku.Katasiki
                dr.Item("SyataiNo") = g_Kokyaku.SyataiNo
                dr.Item("Meka") = g_Kokyaku.Meka
                dr.Item("Syamei") = g_Kokyaku.Syamei

                dr.Item("Touroku") = g_Kokyaku.Touroku
                dr.Item("Eg") = g_Kokyaku.Eg
                dr.Item("Syajyu") = g_Kokyaku.Kg
                dr.Item("KataSitei") = g_Kokyaku.KataSitei
                dr.Item("Ruibetu") = g_Kokyaku.Ruibetu

                dr.Item("Yuko") = g_Kokyaku.YukoDay
                dr.Item("IroNo") = g_Kokyaku.IroNo
                dr.Item("IroSyurui") = g_Kokyaku.IroSyurui
                dr.Item("Koukinou") = g_Kokyaku.Koukinou
                dr.Item("NyuDay") = g_Kokyaku.NyuDay

                dr.Item("Soukou") = g_Kokyaku.Km
                dr.Item("Bikou") = g_Kokyaku.Bikou

                dr.Item("dat_Maka") = g_Kokyaku.dat_Maka
                dr.Item("sD_Maka") = g_Kokyaku.sD_Maka
                dr.Item("dat_Syasyu") = g_Kokyaku.dat_Syasyu
                dr.Item("sD_Syaryou") = g_Kokyaku.sD_Syaryou
                dr.Item("sD_Syasyu") = g_Kokyaku.sD_Syasyu
                dr.Item("sD_SyaryouID") = g_Kokyaku.sD_SyaryouID

                DsKJ1.tbl_KJ.Rows.Add(dr)
            Case 2

            ' There is no Clear or Fill here. The edit goes to the row already in memory, and an
            ' empty table makes Rows(0) throw out of this method.
            DsKJ1.tbl_KJ.Rows(0).Item("KS") = g_Kokyaku.Keisyo
            DsKJ1.tbl_KJ.Rows(0).Item("Namae") = g_Kokyaku.Name

            DsKJ1.tbl_KJ.Rows(0).Item("Post") = g_Kokyaku.Post
            DsKJ1.tbl_KJ.Rows(0).Item("Jyusyo1") = g_Kokyaku.Jyusyo1
            DsKJ1.tbl_KJ.Rows(0).Item("Jyusyo2") = g_Kokyaku.Jyusyo2
            DsKJ1.tbl_KJ.Rows(0).Item("TEL") = g_Kokyaku.TEL
            DsKJ1.tbl_KJ.Rows(0).Item("FAX") = g_Kokyaku.FAX
            DsKJ1.tbl_KJ.Rows(0).Item("Cell") = g_Kokyaku.CLL

            DsKJ1.tbl_KJ.Rows(0).Item("KaisyaN") = g_Kokyaku.KName
            DsKJ1.tbl_KJ.Rows(0).Item("KaisyaJ1") = g_Kokyaku.KJyusyo1
            DsKJ1.tbl_KJ.Rows(0).Item("KaisyaJ2") = g_Kokyaku.KJyusyo2
            DsKJ1.tbl_KJ.Rows(0).Item("KaisyaPost") = g_Kokyaku.KPost
            DsKJ1.tbl_KJ.Rows(0).Item("KaisyaTEL") = g_Kokyaku.KTEL
            DsKJ1.tbl_KJ.Rows(0).Item("KaisyaFAX") = g_Kokyaku.KFAX
            DsKJ1.tbl_KJ.Rows(0).Item("KaisyaCell") = g_Kokyaku.KCELL

            DsKJ1.tbl_KJ.Rows(0).Item("KNo") = g_Kokyaku.KNo
            DsKJ1.tbl_KJ.Rows(0).Item("KKubun") = g_Kokyaku.Kubun
            DsKJ1.tbl_KJ.Rows(0).Item("Memo") = g_Kokyaku.Memo

            DsKJ1.tbl_KJ.Rows(0).Item("SNo") = g_Kokyaku.SNo
            DsKJ1.tbl_KJ.Rows(0).Item("Syonendo") = g_Kokyaku.Syonendo
            DsKJ1.tbl_KJ.Rows(0).Item("Katasiki") = g_Kokyaku.Katasiki
            DsKJ1.tbl_KJ.Rows(0).Item("SyataiNo") = g_Kokyaku.SyataiNo
            DsKJ1.tbl_KJ.Rows(0).Item("Meka") = g_Kokyaku.Meka
            DsKJ1.tbl_KJ.Rows(0).Item("Syamei") = g_Kokyaku.Syamei

            DsKJ1.tbl_KJ.Rows(0).Item("Touroku") = g_Kokyaku.Touroku
            DsKJ1.tbl_KJ.Rows(0).Item("Eg") = g_Kokyaku.Eg
            DsKJ1.tbl_KJ.Rows(0).Item("Syajyu") = g_Kokyaku.Kg
            DsKJ1.tbl_KJ.Rows(0).Item("KataSitei") = g_Kokyaku.KataSitei
            DsKJ1.tbl_KJ.Rows(0).Item("Ruibetu") = g_Kokyaku.Ruibetu

            DsKJ1.tbl_KJ.Rows(0).Item("Yuko") = g_Kokyaku.YukoDay
            DsKJ1.tbl_KJ.Rows(0).Item("IroNo") = g_Kokyaku.IroNo
            DsKJ1.tbl_KJ.Rows(0).Item("IroSyurui") = g_Kokyaku.IroSyurui
            DsKJ1.tbl_KJ.Rows(0).Item("Koukinou") = g_Kokyaku.Koukinou
            DsKJ1.tbl_KJ.Rows(0).Item("NyuDay") = g_Kokyaku.NyuDay

            DsKJ1.tbl_KJ.Rows(0).Item("Soukou") = g_Kokyaku.Km
            DsKJ1.tbl_KJ.Rows(0).Item("Bikou") = g_Kokyaku.Bikou

            DsKJ1.tbl_KJ.Rows(0).Item("dat_Maka") = g_Kokyaku.dat_Maka
            DsKJ1.tbl_KJ.Rows(0).Item("sD_Maka") = g_Kokyaku.sD_Maka
            DsKJ1.tbl_KJ.Rows(0).Item("dat_Syasyu") = g_Kokyaku.dat_Syasyu
            DsKJ1.tbl_KJ.Rows(0).Item("sD_Syasyu") = g_Kokyaku.sD_Syasyu
            DsKJ1.tbl_KJ.Rows(0).Item("sD_Syaryou") = g_Kokyaku.sD_Syaryou
            DsKJ1.tbl_KJ.Rows(0).Item("sD_SyaryouID") = g_Kokyaku.sD_SyaryouID

            DsKJ1.tbl_KJ.Rows(0).EndEdit()

        End Select
        ' Runs for every flag, outside the Select, and is not wrapped in Try, so a database error
        ' reaches the caller, unlike in stNBK.
        frmM.oleDaKJ.Update(DsKJ1)

    End Sub
    ''' <summary>
    ''' Uses the same flag scheme as stKKK_Data, but the table is always cleared and refilled first.
    ''' Flag 2 therefore edits row 0 of the freshly loaded rows rather than a row kept in memory,
    ''' and which row that is depends on the adapter's select command.
    ''' </summary>
    Private Sub stNBK(ByVal flg As Short)
        DsNebiki1.Clear()
        frmM.oleDaNebiki.Fill(DsNebiki1)

        Select Case flg
            Case 1
                Dim dr As DataRow
                dr = DsNebiki1.Nebiki.NewRow
                ' NeNo ties this row to the same g_Denpyo.DNo that the sibling methods store as
                ' KDPNo and HDPNo.
                dr.Item("NeNo") = g_Denpyo.DNo

                dr.Item("Paint_NebikiRitu") = g_Nebiki.Paint_NebikiRitu
                dr.Item("Paint_NebikiGaku") = g_Nebiki.Paint_NebikiGaku
                dr.Item("Kotin_NebikiRitu") = g_Nebiki.Kotin_NebikiRitu
                dr.Item("Kotin_NebikiGaku") = g_Nebiki.Kotin_NebikiGaku
                dr.Item("Buhin_NebikiRitu") = g_Nebiki.Buhin_NebikiRitu
                dr.Item("Buhin_NebikiGaku") = g_Nebiki.Buhin_NebikiGaku

                DsNebiki1.Nebiki.Rows.Add(dr)

            Case 2

                DsNebiki1.Nebiki.Rows(0).Item("Paint_NebikiRitu") = g_Nebiki.Paint_NebikiRitu
                DsNebiki1.Nebiki.Rows(0).Item("Paint_NebikiGaku") = g_Nebiki.Paint_NebikiGaku
                DsNebiki1.Nebiki.Rows(0).Item("Kotin_NebikiRitu") = g_Nebiki.Kotin_NebikiRitu
                DsNebiki1.Nebiki.Rows(0).Item("Kotin_NebikiGaku") = g_Nebiki.Kotin_NebikiGaku
                DsNebiki1.Nebiki.Rows(0).Item("Buhin_NebikiRitu") = g_Nebiki.Buhin_NebikiRitu
                DsNebiki1.Nebiki.Rows(0).Item("Buhin_NebikiGaku") = g_Nebiki.Buhin_NebikiGaku

                DsNebiki1.Nebiki.Rows(0).EndEdit()
        End Select
        ' An update error is only shown in a message box. The method then returns normally, so the
        ' caller cannot tell that the save failed.
        Try
            frmM.oleDaNebiki.Update(DsNebiki1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Always stores eight rows, one for each of g_Hkazei(0) to g_Hkazei(7), so g_Hkazei needs at
    ''' least eight entries. Flag 1 reloads and appends rows with HKNo 1 to 8; the row for
    ''' g_Hkazei(3) gets HKNo 4. Flag 2 overwrites table rows 0 to 7 in place without reloading, so
    ''' the table must already hold at least eight rows in matching order.
    ''' </summary>
    Private Sub stHKZ(ByVal flg As Short)

        Select Case flg
            Case 1
                DsHKZ1.Clear()
                frmM.oleDaHKZ.Fill(DsHKZ1)
                For ss As Integer = 0 To 7
                    Dim nn As Integer
                    nn = ss
                    Dim dr As DataRow
                    dr = DsHKZ1.tbl_HKZ.NewRow
                    dr.Item("HDPNo") = g_Denpyo.DNo
                    dr.Item("HKNo") = ss + 1
                    dr.Item("HKZKomoku") = g_Hkazei(nn).HZKomoku
                    dr.Item("Kingaku") = g_Hkazei(nn).HZKingaku

                    DsHKZ1.tbl_HKZ.Rows.Add(dr)
                Next
            Case 2
                For ss As Integer = 0 To 7
                    Dim nn As Integer
                    nn = ss

                    DsHKZ1.tbl_HKZ.Rows(ss).Item("HKZKomoku") = g_Hkazei(nn).HZKomoku
                    DsHKZ1.tbl_HKZ.Rows(ss).Item("Kingaku") = g_Hkazei(nn).HZKingaku
                    DsHKZ1.tbl_HKZ.Rows(ss).EndEdit()

                Next

        End Select

        ' As in stKKK_Data, the update is unguarded and its exceptions go to the caller.
        frmM.oleDaHKZ.Update(DsHKZ1)

    End Sub
    ''' <summary>
    ''' Fills the summary labels and date pickers, then finds the open file's row in DsFileName1.
    ''' Its index goes into fileNum and the ListBox2 selection, for use by saveFileData(2).
    ''' </summary>
    Private Sub stFileDat()
        Dim Bl As Boolean = True
        Dim fileCo As Integer = 0
        Label24.Text = g_Denpyo.SDay.ToString("yyyy年MM月dd日")
        ' Kubun is compared with False and then True. False shows Name and True shows KName; a
        ' value matching neither leaves Label23 as it was.
        Select Case g_Kokyaku.Kubun
            Case Not Bl
                Label23.Text = g_Kokyaku.Name
            Case Bl
                Label23.Text = g_Kokyaku.KName
        End Select
        Label22.Text = g_Kokyaku.Touroku
        Label21.Text = g_Kokyaku.Meka & " " & g_Kokyaku.Syamei
        ' The #,### pattern groups thousands, so 1234567 becomes 1,234,567, but a zero sum gives
        ' an empty string. saveFileData later copies these label texts into the file row.
        Label20.Text = g_Denpyo.KSSum.ToString("#,###")
        Label19.Text = g_Denpyo.BSSum.ToString("#,###")
        Label18.Text = g_Denpyo.PaintGSum.ToString("#,###")
        Label17.Text = g_Denpyo.GSum.ToString("#,###")
        ' The picker throws when the stored date lies outside its MinDate to MaxDate range, as an
        ' unset Date does. The error is ignored and the picker keeps its current value.
        Try
            dtpInD.Value = g_InDay
        Catch ex As Exception

        End Try
        Try
            dtpOutD.Value = g_OutDay
        Catch ex As Exception

        End Try
        Label36.Text = g_OPEN_FileName
        ' A failure here clears the ListBox2 selection and sets fileNum to -1, which
        ' saveFileData(2) cannot use as a row index.
        Try
            fileCo = DsFileName1.tbl_File.Count
        Catch ex As Exception
            ListBox2.SelectedIndex = -1
            fileNum = -1
            Exit Sub
        End Try

        ' Only the first row whose FileName equals g_OPEN_FileName is used. If none matches,
        ' fileNum and the ListBox2 selection keep their previous values. The dates read here reach
        ' g_InDay and g_OutDay after the pickers were already set above, so they only affect later
        ' readers of those globals.
        For fil As Integer = 0 To fileCo - 1
            If g_OPEN_FileName = CStr(DsFileName1.tbl_File.Rows(fil).Item("FileName")) Then
                Try

                    ' A stored Date.MinValue, or a value CDate cannot convert such as DBNull,
                    ' makes both dates fall back to today.
                    If CDate(DsFileName1.tbl_File.Rows(fil).Item("FileInDay")) = Date.MinValue Then
                        g_InDay = Date.Today
                        g_OutDay = Date.Today
                    Else
                        g_InDay = CDate(DsFileName1.tbl_File.Rows(fil).Item("FileInDay"))
                        g_OutDay = CDate(DsFileName1.tbl_File.Rows(fil).Item("FileOutDay"))
                    End If
                Catch ex As Exception
                    g_InDay = Date.Today
                    g_OutDay = Date.Today
                End Try

                ' Relies on ListBox2 listing the files in the same order as the tbl_File rows.
                ListBox2.SelectedIndex = fil
                fileNum = fil
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Flag 1 appends a new file row and flag 2 overwrites row fileNum found by stFileDat; both
    ''' take their values from the labels and pickers that stFileDat filled. Most assignments sit in
    ''' their own Try, so a column that rejects its value is left unset and saving goes on.
    ''' FileTourokuNo and FileCarName are unguarded and throw to the caller.
    ''' </summary>
    Private Sub saveFileData(ByVal flg As Short)
        Dim num As Integer = 0
        Select Case flg
            Case 1
                Dim dr As DataRow
                dr = DsFileName1.tbl_File.NewRow
                Try
                    dr.Item("FileName") = g_OPEN_FileName.Trim
                Catch ex As Exception

                End Try

                Try
                    dr.Item("FileAdress") = g_OPEN_FileAdress
                Catch ex As Exception

                End Try
                Try
                    ' FileDate is the only column whose failure is reported to the user.
                    dr.Item("FileDate") = g_Denpyo.SDay
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                dr.Item("FileTourokuNo") = Label22.Text.Trim
                dr.Item("FileCarName") = Label21.Text.Trim
                Try
                    dr.Item("FileKoutin") = Label20.Text.Trim
                Catch ex As Exception

                End Try
                Try
                    dr.Item("FileBuhin") = Label19.Text.Trim
                Catch ex As Exception

                End Try
                Try
                    dr.Item("FileTosou") = Label18.Text.Trim
                Catch ex As Exception

                End Try
                Try
                    dr.Item("FileGoukei") = Label17.Text.Trim
                Catch ex As Exception

                End Try

                Try
                    ' Dates are written as yyyy/MM/dd text, which drops the time. The globals take
                    ' the picker values, time part included.
                    dr.Item("FileInDay") = dtpInD.Value.ToString("yyyy/MM/dd")
                    g_InDay = dtpInD.Value
                Catch ex As Exception

                End Try
                Try
                    dr.Item("FileOutDay") = dtpOutD.Value.ToString("yyyy/MM/dd")
                    g_OutDay = dtpOutD.Value
                Catch ex As Exception

                End Try
                Try
                    dr.Item("FileKokyakuName") = g_Kokyaku.Name
                Catch ex As Exception

                End Try
                DsFileName1.tbl_File.Rows.Add(dr)
                ' The new row was added last, so Count - 1 is its index: with five existing rows
                ' it lands at index 5. FileNo is read before the adapter update, so it is whatever
                ' the DataTable holds for that row at this point.
                num = DsFileName1.tbl_File.Count - 1
                g_FileNameIndex = DsFileName1.tbl_File.Rows(num).Item("FileNo")

            Case 2

                Try
                    ' fileNum must be a valid row index here. With -1, the guarded assignments
                    ' fail silently, but the unguarded FileTourokuNo assignment throws.
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileName") = g_OPEN_FileName.Trim
                Catch ex As Exception

                End Try
                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileAdress") = g_OPEN_FileAdress
                Catch ex As Exception

                End Try
                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileDate") = g_Denpyo.SDay
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                DsFileName1.tbl_File.Rows(fileNum).Item("FileTourokuNo") = Label22.Text.Trim
                DsFileName1.tbl_File.Rows(fileNum).Item("FileCarName") = Label21.Text.Trim
                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileKoutin") = Label20.Text.Trim
                Catch ex As Exception

                End Try
                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileBuhin") = Label19.Text.Trim
                Catch ex As Exception

                End Try
                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileTosou") = Label18.Text.Trim
                Catch ex As Exception

                End Try
                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileGoukei") = Label17.Text.Trim
                Catch ex As Exception

                End Try

                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileInDay") = dtpInD.Value.ToString("yyyy/MM/dd")
                    g_InDay = dtpInD.Value
                Catch ex As Exception

                End Try
                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileOutDay") = dtpOutD.Value.ToString("yyyy/MM/dd")
                    g_OutDay = dtpOutD.Value
                Catch ex As Exception

                End Try
                Try
                    DsFileName1.tbl_File.Rows(fileNum).Item("FileKokyakuName") = g_Kokyaku.Name
                Catch ex As Exception

                End Try
                DsFileName1.tbl_File.Rows(fileNum).EndEdit()
                g_FileNameIndex = DsFileName1.tbl_File.Rows(fileNum).Item("FileNo")
        End Select

        ' Sends the inserted or edited row to the database, without a Try.
        frmM.oleDaFileName.Update(DsFileName1)
    End Sub
    ''' <summary>
    ''' Acts only on the first tab of TB1, with a path set and a ListBox1 entry chosen. It then
    ''' replaces the file at fn with a copy of g_OPEN_FileAdress and closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If TB1.SelectedIndex <> 0 Then
            Exit Sub
        End If
        ' In Visual Basic, comparing a String with = Nothing is also True for an empty string, so
        ' either value stops the copy.
        If g_OPEN_FileAdress = Nothing Then
            Exit Sub
        End If
        If ListBox1.SelectedIndex < 0 Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        FAdless = Nothing
        FAdless = g_OPEN_FileAdress

        ' A missing source file is handled like a failed copy: a message is shown, the frmM menus
        ' are shown again and g_flg is set.
        If File.Exists(FAdless) Then
            Try
                'ファイルが存在しているときに削除する
                If File.Exists(fn) Then
                    ' File.Copy without an overwrite argument throws when the target exists, so
                    ' the old file at fn is removed first.
                    File.Delete(fn)
                End If
                'ファイルをコピーする

                File.Copy(FAdless, fn)
                ' The edit flag is set only after a successful copy. An exception from Delete or
                ' Copy is reported, the menus are shown again, and the form still closes.
                g_glnFileEdit = True
            Catch ex As Exception
                MsgBox(ex.Message)
                frmM.mnuF.Visible = True
                frmM.mnuSet.Visible = True
                g_flg = True
            End Try
        Else
            MsgBox("ファイルが有りません")
            frmM.mnuF.Visible = True
            frmM.mnuSet.Visible = True
            g_flg = True
        End If

        Me.Cursor = Cursors.Default
        Close()
    End Sub
    ''' <summary>
    ''' Publishes the chosen row's path, name and dates into globals, assuming ListBox1 items follow
    ''' tbl_File row order. Button1 is enabled on a selection but never disabled here. With index -1
    ''' the row lookup throws, the outer Try ignores it, and all globals stay unchanged. A later
    ''' error, such as an unconvertible FileDate, leaves the path and name set but the dates
    ''' unchanged.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        Dim fnameS As String = Nothing
        Dim Adress As Integer = -1
        Dim wD As Date = Nothing
        Try
            Adress = ListBox1.SelectedIndex
            If Adress >= 0 Then
                Button1.Enabled = True
            End If
            fnameS = DsFileName1.tbl_File(Adress).Item("FileAdress")
            g_OPEN_FileAdress = fnameS
            g_OPEN_FileName = DsFileName1.tbl_File(Adress).Item("FileName")

            wD = CDate(DsFileName1.tbl_File.Rows(Adress).Item("FileDate"))
            Label9.Text = wD.ToString("yyyy年MM月dd日")
            Try
                ' Uses the same fallback as stFileDat: Date.MinValue or an unconvertible value
                ' gives today for both dates.
                If CDate(DsFileName1.tbl_File.Rows(Adress).Item("FileInDay")) = Date.MinValue Then
                    g_InDay = Date.Today
                    g_OutDay = Date.Today
                Else
                    g_InDay = CDate(DsFileName1.tbl_File.Rows(Adress).Item("FileInDay"))
                    g_OutDay = CDate(DsFileName1.tbl_File.Rows(Adress).Item("FileOutDay"))
                End If
            Catch ex As Exception
                g_InDay = Date.Today
                g_OutDay = Date.Today
            End Try
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Removes the row and runs the adapter update before deleting the file itself. If the update
    ''' throws, the file stays and only Err_3 is shown. If the file is already gone, the row is
    ''' still deleted and Err_2 is shown. With no selection, the lookup shows Err_1 and the delete
    ''' attempt then shows Err_3. g_OPEN_FileAdress is left holding the deleted path.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim num As Integer = -1
        Dim filenames As String = Nothing
        Me.Cursor = Cursors.WaitCursor
        num = ListBox1.SelectedIndex
        Try

            filenames = DsFileName1.tbl_File(num).Item("FileAdress")
            g_OPEN_FileAdress = filenames
        Catch ex As Exception
            MsgBox("Err_1")

        End Try
        Try

            ' Delete only marks the row; the following Update sends the deletion to the database.
            DsFileName1.tbl_File.Rows(num).Delete()
            frmM.oleDaFileName.Update(DsFileName1)

            If File.Exists(filenames) Then
                File.Delete(filenames)
            Else
                MsgBox("Err_2")

            End If
        Catch ex As Exception
            MsgBox("Err_3")
        End Try
        Me.Cursor = Cursors.Default

    End Sub

End Class
