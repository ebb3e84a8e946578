' Lets the user pick an order file, either from a list or from a month calendar of orders, and on
' confirmation copies it over the working file fn and closes. The calendar tab rebuilds dgv1
' through dgv_GantDay, which lays out the fixed columns, one column per day and the weekday
' headings, then calls dgv_SetScedule to fill one row per record of DsFile_Name1.tbl_File and draw
' a bar from entry day to delivery day. Shared globals carry the state between forms:
' g_OPEN_FileAdress names the source, and g_glnFileEdit marks that a copy was made. When the form
' closes without copying, g_flg and the main form's menus are restored.
Imports System.Data.OleDb
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class frmFile
    Inherits System.Windows.Forms.Form

    'カレンダー

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        '---
        '受注ファイル
        '---

        If g_OPEN_FileAdress = Nothing Then
            ' Comparing a string with Nothing is also True for an empty string, so an empty path
            ' exits here as well.
            Exit Sub
        End If

        Dim i As Integer


        ' The selection only gates the action; the file copied is g_OPEN_FileAdress, not the
        ' selected item.
        i = ListBox1.SelectedIndex
        If i < 0 Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor


        FAdless = Nothing
        FAdless = g_OPEN_FileAdress


        If File.Exists(FAdless) Then
            'ファイルがある
            If File.Exists(fn) Then
                'ファイルがある
                File.Delete(fn)
            End If
            ' fn is deleted first because File.Copy without an overwrite flag throws when the
            ' target exists. g_glnFileEdit then records that the working file was replaced.
            File.Copy(FAdless, fn)
            g_glnFileEdit = True
        Else
            ' With the source missing, the main form's file and settings menus are shown again and
            ' g_flg is set, the same state Button11 leaves. The form closes in both branches.
            MsgBox("ファイルが有りません")

            frmM.mnuF.Visible = True
            frmM.mnuSet.Visible = True
            g_flg = True
        End If
        Me.Cursor = Cursors.Default
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim DirAdress As String = Nothing

        ' Text set while the form is hidden does not rebuild the path.
        If Me.Visible = False Then
            Exit Sub
        End If

        Try
            ' The new path keeps the previous file's folder and swaps in the typed name: a
            ' previous path X\a.mdb with the text " b " gives X\b.mdb.
            DirAdress = Path.GetDirectoryName(g_OPEN_FileAdress)
            g_OPEN_FileName = Nothing
            g_OPEN_FileName = TextBox1.Text.Trim & ".mdb"
            g_OPEN_FileAdress = Nothing
            ' If the directory came back Nothing, Trim throws here after the address was cleared.
            ' The Catch then leaves g_OPEN_FileAdress as Nothing and the label unchanged, although
            ' g_OPEN_FileName already holds the new name.
            g_OPEN_FileAdress = DirAdress.Trim & ("\") & g_OPEN_FileName

            Label36.Text = g_OPEN_FileAdress.Trim
            FName = Nothing
            FName = g_OPEN_FileName

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB1.SelectedIndexChanged
        ' While g_flgFile is True, tab changes do nothing, not even the cursor change.
        If g_flgFile = True Then
            Exit Sub 'イベント対応が必要な場合削除
        End If
        Me.Cursor = Cursors.WaitCursor
        Select Case Me.TB1.SelectedIndex
            Case 0
                ' Tab 0 shows the open panel with DsFile_Name1 emptied and no list selection.
                ' Button1 is enabled only when DsFileName1.tbl_File has rows.
                Me.DsFile_Name1.Clear()
                Me.pnlFileOpen.Visible = True
                Me.pnlFileSave.Visible = False
                If DsFileName1.tbl_File.Count < 1 Then
                    Button1.Enabled = False
                Else
                    Button1.Enabled = True
                End If
                Me.ListBox1.SelectedIndex = -1

            Case 1
                ' Tab 1 is the calendar. Setting zero columns and rows drops every cell and style
                ' from the last build, so dgv_GantDay starts from an empty grid and gets numDat
                ' and filData(1) after gtDate runs.
                Me.dgv1.ColumnCount = 0
                Me.dgv1.RowCount = 0
                gtDate()
                dgv_GantDay(numDat, filData(1))
        End Select
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' DataGridViewに表示
    ''' </summary>
    ''' <param name="d">基準になる日付 年／月／日</param>
    ''' <param name="ct">データーカウント数</param>
    ''' <remarks></remarks>
    Private Sub dgv_GantDay(ByVal d As String, ByVal ct As Integer)
        Dim GtD, GtD1 As Date
        Dim i, n As Integer
        Dim eDt As Date
        Dim lastDay As Integer
        Dim maxDy As Integer = 0
        Dim youbiName As String = Nothing
        Dim dayW, strFCl As Integer

        Dim dg_Head() As String = {"月", "火", "水", "木", "金", "土", "日"}
        Dim nHead As Integer = dg_Head.Length
        Dim nDoW As Integer = 0
        Dim strCurMon As String = Today.ToString("yyyy/MM") 'frmFileオープン時
        Dim strCurDay As String = Today.ToString("yyyy/MM/dd") 'frmFileオープン時

        Dim lnCol As Integer = 0
        Dim nKokyakuCnt, nKokyakuW, nTourokuW As Integer

        strFCl = 10
        GtD = Nothing
        lastDay = 0
        nKokyakuCnt = 0
        nKokyakuW = 0
        nTourokuW = 0

        Me.Cursor = Cursors.WaitCursor
        Dim rect As Rectangle = Screen.GetBounds(Me)
        dayW = rect.Width
        ' Screens narrower than 1240 pixels get narrower customer, registration and day columns:
        ' 100, 80 and 20 against 120, 100 and 27.
        If dayW < 1240 Then
            nKokyakuCnt = 20
            nKokyakuW = 100
            nTourokuW = 80
            strFCl = 10
        Else
            nKokyakuCnt = 27
            nKokyakuW = 120
            nTourokuW = 100
            strFCl = 12
        End If
        ' The span runs from d to the day before the same day of the next month, and lastDay is
        ' that end day's number. With d on the 1st of a 30-day month, eDt is the 1st of the next
        ' month, GtD1 the 30th and lastDay 30. With d on the 15th, lastDay would be 14, so the day
        ' columns match a whole month only when d is a 1st. d_Matu keeps the same end date.
        GtD = d
        eDt = CDate(GtD).AddMonths(+1)
        GtD1 = CDate(eDt).AddDays(-1)
        d_Matu = CDate(eDt).AddDays(-1)
        ' ToString("ddd") gives the culture's abbreviated weekday, which matches an entry of
        ' dg_Head only when those names are these single characters.
        youbiName = GtD.ToString("ddd")
        lastDay = GtD1.Day


        maxDy = lastDay
        ' Columns are iFCl fixed ones plus one per day. Rows are ct plus iFRw when ct exceeds the
        ' current iRw; otherwise they are the iRw kept from earlier calls plus iFRw.
        iCl = maxDy + iFCl        '列の数
        If ct > iRw Then
            iRw = ct + iFRw
        Else
            iRw = iRw + iFRw               '行数
        End If
        dgv1.Visible = False
        Me.dgv1.RowCount = iRw
        Me.dgv1.ColumnCount = iCl
        ' Row 0 holds the weekday names and column titles, so it stays frozen. Freezing column
        ' iFCl-1 also freezes every column to its left while the days scroll.
        dgv1.Rows(0).Frozen = True         '最初の１行目を固定
        dgv1.Columns(iFCl - 1).Frozen = True 'インデックス
        dgv1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter 'ヘッダーのデーターセンター印字
        dgv1.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgv1.RowHeadersWidth = 50      '行の幅
        dgv1.Columns(0).Width = nKokyakuW '顧客幅
        dgv1.Item(0, 0).Value = "顧  客  名"
        dgv1.Item(0, 0).Style.BackColor = dgv1.ColumnHeadersDefaultCellStyle.BackColor
        dgv1.Item(0, 0).Style.ForeColor = dgv1.ColumnHeadersDefaultCellStyle.ForeColor
        dgv1.Item(0, 0).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgv1.Columns(1).Width = nTourokuW '登録番号
        dgv1.Item(1, 0).Value = "登 録 番 号"
        dgv1.Item(1, 0).Style.BackColor = dgv1.ColumnHeadersDefaultCellStyle.BackColor
        dgv1.Item(1, 0).Style.ForeColor = dgv1.ColumnHeadersDefaultCellStyle.ForeColor
        dgv1.Item(1, 0).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Columns 2 and 3 are hidden, yet they still receive each record's entry and delivery
        ' dates from dgv_SetScedule.
        dgv1.Columns(2).Visible = False
        dgv1.Item(2, 0).Value = "入 庫 日"
        dgv1.Columns(3).Visible = False
        dgv1.Item(3, 0).Value = "納車日"
        dgv1.Columns(4).Width = nTourokuW '車名
        dgv1.Item(4, 0).Value = "車  　  名"
        dgv1.Item(4, 0).Style.BackColor = dgv1.ColumnHeadersDefaultCellStyle.BackColor
        dgv1.Item(4, 0).Style.ForeColor = dgv1.ColumnHeadersDefaultCellStyle.ForeColor
        dgv1.Item(4, 0).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        '表題は年月をセット
        dgv1.Columns(0).HeaderText = GtD1.Year.ToString & "/" & GtD1.Month.ToString
        ' ソート使用不可
        For Each c As DataGridViewColumn In dgv1.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        '列幅設定
        For lnCol = iFCl To iCl - 1 '固定列の後
            ' Day column iFCl+k is headed k+1, so day n sits at column iFCl+n-1, which
            ' dgv_SetScedule relies on when placing bars.
            dgv1.Columns(lnCol).Width = nKokyakuCnt '日付設定
            dgv1.Columns(lnCol).HeaderText = (lnCol - (iFCl - 1)).ToString
            dgv1.Item(lnCol, 0).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            'タイトルに曜日
            If lnCol = iFCl Then
                ' Only the first day column looks up its weekday. If nothing matches, that heading
                ' cell stays empty and nDoW stays 0, so the next column shows 火.
                For r As Integer = 0 To nHead - 1
                    If dg_Head(r).ToString = youbiName Then
                        dgv1.Item(iFCl, 0).Value = youbiName
                        nDoW = r
                        Exit For
                    End If
                Next
            Else
                ' Later columns step through dg_Head, wrapping from 日 at index 6 back to 月.
                If nDoW = 6 Then
                    nDoW = 0
                Else
                    nDoW = nDoW + 1
                End If
                dgv1.Item(lnCol, 0).Value = dg_Head(nDoW)
            End If

            '日曜日の着色
            If CStr(dgv1.Item(lnCol, 0).Value) = "日" Then
                ' A Sunday column is tinted in every row, data rows included.
                For j As Integer = 0 To iRw - 1
                    dgv1.Item(lnCol, j).Style.BackColor = Color.LightPink
                Next
            End If
            '当月の当日を着色
            If GtD.ToString("yyyy/MM") = strCurMon Then
                '当月なら
                If Now.Day.ToString = dgv1.Columns(lnCol).HeaderText Then '日に一致で青
                    ' Today is marked in the header row only when d falls in the current month, by
                    ' matching Now.Day against the column's heading number.
                    dgv1.Item(lnCol, 0).Style.BackColor = Color.Blue
                    dgv1.Item(lnCol, 0).Style.ForeColor = Color.Yellow
                End If
            End If
        Next

        '行数設定
        n = 1
        ' Data rows are numbered from 1 upward in their row headers, after the iFRw fixed rows.
        For i = iFRw To iRw - 1 '固定行の後
            dgv1.Rows(i).HeaderCell.Value = n.ToString
            n = n + 1
        Next
        '行毎に表示
        dgv_SetScedule(numDat, d_Matu.Day)

        Me.Cursor = Cursors.Default
        ' dgv1 stays hidden from before the resize until here, so the cell-by-cell styling is not
        ' drawn while it runs.
        dgv1.Visible = True
    End Sub

    '------ 日付の印字 ------
    ''' <summary>
    ''' 受注データーの表示
    ''' </summary>
    ''' <param name="d">検索の起点となる日付</param>
    ''' <param name="cl">検索期間</param>
    ''' <remarks></remarks>
    Private Sub dgv_SetScedule(ByVal d As String, ByVal cl As Integer)
        Dim m As Integer
        Dim sIn_Day, sOut_Day As String
        Dim stFlc, edFlc As Integer
        Dim sKokyaku, sTouroku_No, sCar_Name As String
        Dim gCnt As Integer = 0

        ' Record m of DsFile_Name1.tbl_File goes to grid row iFRw+m, so the grid must already have
        ' that many rows from dgv_GantDay.
        Dim iiRow As Integer = iFRw '開始行位置
        Dim iEnd As Integer = 0 '終了行位置
        Dim eCnt As Integer = 0
        Dim s As Integer


        '件数カウント
        sKokyaku = Nothing
        sTouroku_No = Nothing
        sIn_Day = Nothing
        sOut_Day = Nothing
        sCar_Name = Nothing

        edFlc = 0
        stFlc = 0
        m = 0
        s = 0
        Dim nEd As Integer = 0
        eCnt = DsFile_Name1.tbl_File.Count  '行のカウント
        If eCnt = 0 Then
            Exit Sub
        End If

        iEnd = iiRow + eCnt - 1
        ' s and nEd are the month and year of d, the reference for placing each bar.
        s = CDate(d).Month
        nEd = CDate(d).Year
        For i As Integer = iiRow To iEnd '行数ループ
            Try
                ' A null field fails the String conversion. Its Try skips only that cell, and the
                ' variable keeps the previous row's value, except the two dates, which are
                ' cleared so that row gets no bar.
                sKokyaku = DsFile_Name1.tbl_File.Rows(m).Item("FileKokyakuName")
                dgv1.Item(0, i).Value = sKokyaku
                dgv1.Item(0, i).Style.BackColor = dgv1.ColumnHeadersDefaultCellStyle.BackColor
                dgv1.Item(0, i).Style.ForeColor = dgv1.ColumnHeadersDefaultCellStyle.ForeColor
            Catch ex As Exception

            End Try

            Try
                sTouroku_No = DsFile_Name1.tbl_File.Rows(m).Item("FileTourokuNo")
                dgv1.Item(1, i).Value = sTouroku_No
                dgv1.Item(1, i).Style.BackColor = dgv1.ColumnHeadersDefaultCellStyle.BackColor
                dgv1.Item(1, i).Style.ForeColor = dgv1.ColumnHeadersDefaultCellStyle.ForeColor

            Catch ex As Exception

            End Try
            Try
                sIn_Day = DsFile_Name1.tbl_File.Rows(m).Item("FileInDay")
                dgv1.Item(2, i).Value = sIn_Day
            Catch ex As Exception
                sIn_Day = Nothing
            End Try
            Try
                sOut_Day = DsFile_Name1.tbl_File.Rows(m).Item("FileOutDay")
                dgv1.Item(3, i).Value = sOut_Day
            Catch ex As Exception
                sOut_Day = Nothing
            End Try

            Try
                sCar_Name = DsFile_Name1.tbl_File.Rows(m).Item("FileCarName")
                dgv1.Item(4, i).Value = sCar_Name
                dgv1.Item(4, i).Style.BackColor = dgv1.ColumnHeadersDefaultCellStyle.BackColor
                dgv1.Item(4, i).Style.ForeColor = dgv1.ColumnHeadersDefaultCellStyle.ForeColor
            Catch ex As Exception

            End Try

            ' A record lacking either date keeps its text columns but gets no bar.
            If sIn_Day Is Nothing OrElse sOut_Day Is Nothing Then
                m = m + 1
                Continue For
            End If
            '納期設定位置 納車開始月
            If (CDate(sIn_Day).Year = nEd) = True Then
                '前月以前の場合
                If CDate(sIn_Day).Month < s Then
                    ' Start column: an entry in an earlier month of the same year, or any entry in
                    ' another year, starts at the first day column. Otherwise entry day n gives
                    ' stFlc = n + iFCl. An entry in a later month of the same year is placed by
                    ' its day number alone.
                    stFlc = iFCl + 1
                Else
                    stFlc = CDate(sIn_Day).Day + iFCl
                End If
            Else
                stFlc = iFCl + 1
            End If
            '納車完了位置
            If CDate(sOut_Day).Year = nEd Then
                '翌月以降の場合
                If s < CDate(sOut_Day).Month Then
                    ' End column: a delivery in a later month of the same year, or any delivery in
                    ' another year, ends at day cl, the span's last day number. Otherwise the
                    ' delivery day gives edFlc.
                    edFlc = iFCl + cl
                Else
                    edFlc = CDate(sOut_Day).Day + iFCl
                End If
            Else
                edFlc = iFCl + cl
            End If
            ' stFlc-1 and edFlc-1 are the columns of those days, so entry on day 3 and delivery on
            ' day 10 fill the columns for days 3 to 10 inclusive. If edFlc is below stFlc, the
            ' loop does not run and no bar is drawn.
            For gCnt = stFlc - 1 To edFlc - 1
                dgv1.Item(gCnt, i).Value = ">>>"
                dgv1.Item(gCnt, i).Style.BackColor = Color.Blue
                dgv1.Item(gCnt, i).Style.ForeColor = Color.LightYellow
                dgv1.Item(gCnt, i).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
            m = m + 1

        Next

        '開始時に行選択
        dgv1.Item(0, 1).Selected = True

    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim n As Integer
        If g_flgFile = True Then
            Exit Sub 'イベント対応が必要な場合削除
        End If
        Me.Cursor = Cursors.WaitCursor
        ' Refreshes the calendar only when tab 1 is shown, using the same rebuild as switching to
        ' that tab.
        n = Me.TB1.SelectedIndex
        Select Case n
            Case 1
                dgv1.ColumnCount = 0
                Me.dgv1.RowCount = 0
                gtDate()
                dgv_GantDay(numDat, filData(1))
        End Select
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click

        ' Cancels: restores the main form's menus and g_flg and closes without copying any file.
        frmM.mnuF.Visible = True
        frmM.mnuSet.Visible = True
        g_flg = True

        Me.Close()
    End Sub
    Private Sub dgv1_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv1.CellClick
        Dim nRow As Integer = 0
        Me.Cursor = Cursors.WaitCursor
        Try
            ' The grid row minus the iFRw fixed rows gives the record index passed to gtData, and
            ' Button8 is then enabled by whether Label60 has text. Errors, such as having no
            ' current row, are swallowed.
            nRow = Me.dgv1.CurrentRow.Index - iFRw
            gtData(nRow)
            If Label60.Text <> Nothing Then
                Me.Button8.Enabled = True
            Else
                Me.Button8.Enabled = False
            End If
        Catch ex As Exception
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Button8_Click_1(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Button8 acts only on the calendar tab and needs both a source path and text in Label60.
        ' It then performs the same copy and close as a double-click on the list.
        If TB1.SelectedIndex = 1 Then
            If g_OPEN_FileAdress = Nothing Then
                Exit Sub
            End If
            If Label60.Text = Nothing Then
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            FAdless = Nothing
            FAdless = g_OPEN_FileAdress


            If File.Exists(FAdless) Then
                'ファイルがある
                If File.Exists(fn) Then
                    'ファイルがある
                    File.Delete(fn)
                End If
                File.Copy(FAdless, fn)
                g_glnFileEdit = True
            Else
                MsgBox("ファイルが有りません")

                frmM.mnuF.Visible = True
                frmM.mnuSet.Visible = True
                g_flg = True
            End If
            Me.Cursor = Cursors.Default
            Me.Close()
            Exit Sub
        End If
    End Sub
End Class
