' Drives a form that either opens a saved estimate file or saves the current one, with g_flgFile
' choosing the mode at load. On load it takes the named mutex "frmMitsumori" and closes at once if
' that mutex is already held elsewhere. It then fills the file-history dataset and, in save mode,
' also fills the DP, KJ, Nebiki and HKZ datasets from frmM's adapters. Saving writes the g_Denpyo
' globals into those datasets, inserting when a table is empty and otherwise updating it. The
' working database at fn is then copied to mitsuFN plus FName, and the file history is recorded
' through saveFileData. Closing releases the mutex only if this form acquired it, then clears and
' disposes every dataset.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.IO

Partial Public Class frmFile
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Working database that savDataFile writes into and that each save copies to the estimate
    ''' file; the path is built once when the form is created, so later changes to m_strAppPath or
    ''' g_cp_FN do not reach it.
    ''' </summary>
    Dim fn As String = m_strAppPath & g_cp_FN

    ''' <summary>
    ''' Keeps the calling frmMitsumori in frmMi.
    ''' </summary>
    Sub New(ByVal fMi As frmMitsumori)
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()


        '新しいコードは以下に追加
        frmMi = fMi


    End Sub
    ''' <summary>
    ''' Set only when the named mutex was acquired; FormClosed uses a non-Nothing value as the sign
    ''' that this form owns it and must release it.
    ''' </summary>
    Private mtx As System.Threading.Mutex

    Private Sub frmFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim blnFlag As Boolean = True
        Dim cnt As Integer
        mtx = New System.Threading.Mutex(False, "frmMitsumori")
        cnt = 0
        ' A zero timeout returns at once instead of blocking, so if the mutex is held elsewhere
        ' this form simply closes.
        If mtx.WaitOne(0, False) = False Then
            ' 既に起動していると判断する
            mtx = Nothing
            ' mtx is cleared first so that FormClosed, which runs on this Close, does not release
            ' a mutex this form never acquired.
            Me.Close()
            Exit Sub
        End If

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Fill adds to whatever rows are already in the table, so clearing first keeps a reload
        ' from stacking old rows.
        DsFileName1.Clear()
        frmM.oleDaFileName.Fill(DsFileName1)
        If g_flgFile = False Then
            'ファイルを開くのロード

            '各初期設定
            rdoID.Checked = True
            rdoOD.Checked = False
            lblTd.Text = Date.Today.ToShortDateString()
            nmdYea.Value = Date.Today.Year
            nmdMon.Value = Date.Today.Month
            pnlFileOpen.BringToFront()
            pnlFileOpen.Dock = DockStyle.Fill
            pnlFileSave.Dock = DockStyle.None
            pnlFileOpen.Visible = True
            pnlFileSave.Visible = False
            ' The selected tab decides what is listed: tab 0 shows the history list, and tab 1
            ' shows a month chart built from the schedule query.
            Select Case TB1.SelectedIndex
                Case 0
                    '履歴順

                    DsFile_Name1.Clear()
                    ' Button1 is enabled only when history rows exist, but the line after the
                    ' whole If block disables it again on every load path.
                    If DsFileName1.tbl_File.Count < 1 Then
                        Button1.Enabled = False
                    Else
                        Button1.Enabled = True
                    End If

                    ListBox1.SelectedIndex = -1

                Case 1
                    'スケジュール順
                    rdoID.Checked = True
                    rdoOD.Checked = False
                    lblTd.Text = Date.Today.ToShortDateString()
                    nmdYea.Value = Date.Today.Year
                    nmdMon.Value = Date.Today.Month

                    dgv1.ColumnCount = 0
                    dgv1.RowCount = 0

                    ' gtDate must run before the chart call so that numDat holds the chosen month;
                    ' filData(1) refills DsFile_Name1 for that month and passes its row count to
                    ' dgv_GantDay.
                    gtDate()
                    dgv_GantDay(numDat, filData(1))


            End Select

            Me.Text = "ファイルを開く"

        ElseIf g_flgFile = True Then
            'ファイルの保存のロード

            '情報ファイルロード
            DsDP1.Clear()
            ' Each of these four datasets is cleared and refilled so that savDataFile can tell
            ' from its row count whether to insert or update.
            frmM.oleDaDP.Fill(DsDP1)

            DsKJ1.Clear()
            frmM.oleDaKJ.Fill(DsKJ1)

            DsNebiki1.Clear()
            frmM.oleDaNebiki.Fill(DsNebiki1)

            DsHKZ1.Clear()
            frmM.oleDaHKZ.Fill(DsHKZ1)


            '各設定
            pnlFileSave.BringToFront()
            pnlFileOpen.Dock = DockStyle.None
            pnlFileSave.Dock = DockStyle.Fill
            pnlFileOpen.Visible = False
            pnlFileSave.Visible = True

            '名前を付けて保存(初回)ロードの場合

            If g_flgNameSaveFile = False Then


                '新規作成保存時の処理
                If m_blnNew = True Then
                    'ファイル保存場所とファイル名をクリアする
                    g_OPEN_FileName = Nothing
                    g_OPEN_FileAdress = Nothing
                    'ファイル名定義
                    If g_Kokyaku.Kubun = False Then
                        ' The file name is the customer name (Name when Kubun is False, KName when
                        ' True), an underscore, the slip number and ".mdb"; for example, name N
                        ' and slip number 12 give "N_12.mdb".
                        g_OPEN_FileName = g_Kokyaku.Name & "_" & g_Denpyo.DNo & ".mdb"
                    ElseIf g_Kokyaku.Kubun = True Then
                        g_OPEN_FileName = g_Kokyaku.KName & "_" & g_Denpyo.DNo & ".mdb"
                    End If
                    'ファイル保存アドレス設定
                    g_OPEN_FileAdress = mitsuFN & g_OPEN_FileName

                End If

            End If

            ' Both branches use the name and address built above, or those left by an earlier
            ' open; they differ only in whether the name box is shown and in the window title.
            If g_flgNameSaveFile = False Then
                'ファイル名定義
                FName = g_OPEN_FileName
                'ファイル保存アドレス設定
                Label36.Text = g_OPEN_FileAdress
                '名前入力欄を消去
                TextBox1.Visible = False
                'データ格納
                stFileDat()

                Me.Text = "ファイルの保存"

            ElseIf g_flgNameSaveFile = True Then
                'ファイル名定義
                FName = g_OPEN_FileName
                'ファイル名入力欄にファイル名表示
                TextBox1.Text = System.IO.Path.GetFileNameWithoutExtension(g_OPEN_FileAdress.Trim)
                'ファイル保存アドレス設定
                Label36.Text = g_OPEN_FileAdress
                '名前入力欄を表示
                TextBox1.Visible = True
                'データ格納
                stFileDat()

                Me.Text = "名前を付けて保存"

            End If


        End If
        ' Disables Button1 on every path that reaches here, replacing any state set in the
        ' open-mode tab 0 branch.
        Button1.Enabled = False

        ' Removing the control box leaves Button2, Button3 and Button4 as the only ways to close
        ' the form.
        ControlBox = False
        MinimizeBox = False
        MaximizeBox = False
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Builds the first-of-month text from the two numeric boxes into numDat; the month is not
    ''' zero-padded, so month 3 gives "…/3/01".
    ''' </summary>
    Private Sub gtDate()

        Dim iYea As Integer = 0
        Dim iMon As Integer = 0

        iYea = CInt(nmdYea.Value)
        iMon = CInt(nmdMon.Value)

        numDat = iYea & "/" & iMon & "/01"

    End Sub
    ''' <summary>
    ''' Copies row num of DsFile_Name1.tbl_File into the detail labels and the g_OPEN_FileAdress,
    ''' g_OPEN_FileName, g_InDay and g_OutDay globals. Each field has its own Try, so one bad or
    ''' missing value blanks only its own label, or leaves its global as Nothing, while the rest
    ''' still load.
    ''' </summary>
    Private Sub gtData(ByVal num As Integer)

        Try
            g_OPEN_FileAdress = Nothing
            g_OPEN_FileAdress = DsFile_Name1.tbl_File.Item(num).Item("FileAdress")


        Catch ex As Exception

        End Try


        Try
            g_OPEN_FileName = Nothing
            g_OPEN_FileName = DsFile_Name1.tbl_File.Item(num).Item("FileName")


        Catch ex As Exception

        End Try


        Try
            lblTourokuNo.Text = Nothing
            lblTourokuNo.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileTourokuNo")

        Catch ex As Exception
            lblTourokuNo.Text = Nothing
        End Try

        Try
            lblSyamei.Text = Nothing
            lblSyamei.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileCarName")

        Catch ex As Exception
            lblSyamei.Text = Nothing
        End Try

        Try
            lblNyukoDay.Text = Nothing
            lblNyukoDay.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileInDay")

            ' The in and out days are also kept in globals for use after the form closes; if the
            ' conversion throws, the label is blanked and the global keeps its previous value.
            g_InDay = DsFile_Name1.tbl_File.Rows(num).Item("FileInDay") '入庫日

        Catch ex As Exception
            lblNyukoDay.Text = Nothing
        End Try

        Try
            lblSyukoDay.Text = Nothing
            lblSyukoDay.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileOutDay")

            g_OutDay = DsFile_Name1.tbl_File.Rows(num).Item("FileOutDay") '出庫日

        Catch ex As Exception
            lblSyukoDay.Text = Nothing
        End Try

        Try
            lblKokyakumei.Text = Nothing
            lblKokyakumei.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileKokyakuName")

        Catch ex As Exception
            lblKokyakumei.Text = Nothing
        End Try

        Try
            Label60.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileName")

        Catch ex As Exception
            Label60.Text = Nothing
        End Try


        Try
            lblFileKoutin.Text = Nothing
            ' Amount labels get "円" appended to the stored value; on failure the label is left
            ' empty instead.
            lblFileKoutin.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileKoutin") & "円"

        Catch ex As Exception
            lblFileKoutin.Text = Nothing
        End Try


        Try
            lblFileBuhin.Text = Nothing
            lblFileBuhin.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileBuhin") & "円"

        Catch ex As Exception
            lblFileBuhin.Text = Nothing
        End Try

        Try
            lblFileTosou.Text = Nothing
            lblFileTosou.Text = DsFile_Name1.tbl_File.Rows(num).Item("FileTosou") & "円"

        Catch ex As Exception
            lblFileTosou.Text = Nothing
        End Try

        Dim kei As String = Nothing

        Try
            lblFileGoukei.Text = Nothing
            ' The stored text already holds its separators, so 1,234,567 shows as "1,234,567円".
            kei = DsFile_Name1.tbl_File.Rows(num).Item("FileGoukei") & "円"
            lblFileGoukei.Text = kei
        Catch ex As Exception
            lblFileGoukei.Text = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Computes the first and last day of the month chosen in nmdYea and nmdMon, refills
    ''' DsFile_Name1 with one of two date-range queries picked by the radio buttons, and returns the
    ''' row count; flg is not read.
    ''' </summary>
    Private Function filData(ByVal flg As Short) As Integer

        Dim iCnt As Integer = 0
        Dim dtDay As Date
        Dim thisLast As Date
        Try
            Dim year As Decimal = nmdYea.Value
            Dim month As Decimal = nmdMon.Value
            Dim dt As String = year.ToString() & "/" & month.ToString() & "/01"
            ' The text is converted to a Date by implicit conversion under Option Strict Off; if
            ' that throws, the message is shown and dtDay and thisLast stay at Date's default
            ' value.
            dtDay = dt

            '月の最終日を求める
            Dim nextFirst As Date

            '翌月の１日を求める
            nextFirst = dtDay.AddMonths(1)
            '１日前を求める
            thisLast = nextFirst.AddDays(-1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' rdoID uses FillByScheInOutIn and rdoOD uses FillByScheInOutOut, both with the same first
        ' and last day; if neither is checked, or a query throws, the count stays 0.
        If rdoID.Checked = True Then
            'ファイル履歴を表示

            '作成日					Sql文
            'なし					ScheOutDayが OutDayより大きくて、 ScheInDayがInDayより小さい

            Try
                DsFile_Name1.Clear()
                'ScheOutDayが OutDayより大きくて、 ScheInDayがInDayより小さい
                frmM.Ta_tblFileName.FillByScheInOutIn(DsFile_Name1.tbl_File, dtDay, thisLast)
                iCnt = DsFile_Name1.tbl_File.Rows.Count

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf rdoOD.Checked = True Then
            'ファイル履歴を表示

            '入出庫日				Sql文
            'なし					OutDayが ScheOutDayより大きい

            Try
                DsFile_Name1.Clear()
                'OutDayが ScheOutDayより大きい
                frmM.Ta_tblFileName.FillByScheInOutOut(DsFile_Name1.tbl_File, dtDay, thisLast)
                iCnt = DsFile_Name1.tbl_File.Rows.Count

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
        Return iCnt

    End Function
    ''' <summary>
    ''' Shows the main form's file and settings menus again and sets g_flg before closing.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmM.mnuF.Visible = True
        frmM.mnuSet.Visible = True
        g_flg = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs after FormClosing has already cleared the datasets, and disposes them here; the mutex
    ''' is released only by the form that acquired it in Load.
    ''' </summary>
    Private Sub frmFile_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If Not mtx Is Nothing Then
            mtx.ReleaseMutex()
            mtx.Close()
        End If
        'データセットの破棄
        DsDP1.Dispose()
        DsKJ1.Dispose()
        DsNebiki1.Dispose()
        DsHKZ1.Dispose()
        DsFile_Name1.Dispose()

        DsFileName1.Dispose()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Empties every dataset before the form goes away; FormClosed then disposes them.
    ''' </summary>
    Private Sub frmFile_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        DsDP1.Clear()
        DsKJ1.Clear()
        DsNebiki1.Clear()
        DsHKZ1.Clear()

        DsFile_Name1.Clear()
        DsFileName1.Clear()
    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves in one of three ways: a new file, an overwrite of the open file, or a save under a new
    ''' name. Cancel returns without closing the form, and every other path ends by closing it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim blnFlag As Boolean = True
        Dim s As DialogResult
        Dim ficp As String = Nothing

        ' Destination of the copy: the estimate folder mitsuFN plus FName as set in Load.
        ficp = mitsuFN & FName

        ' New file: savDataFile runs before the copy so that the copied database includes the data
        ' just written. The copy overwrites a file of the same name, as the overwrite branch does.
        If m_blnNew = True Then
            '新規作成したファイルを保存する場合
            s = MessageBox.Show("新規作成ファイルを保存しますか？", "ファイルの新規保存", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Select Case s
                Case DialogResult.Yes
                    ' 電票ファイル保存
                    savDataFile()
                    '見積書ファイル作成
                    If System.IO.File.Exists(fn) = True Then
                        '上書きコピー
                        System.IO.File.Copy(fn, ficp, True)
                    Else
                        MsgBox("ファイルが有りません")
                    End If
                    'ファイル履歴データ登録
                    saveFileData(1)

                ' Choosing No writes nothing, but the lines after this Select still clear
                ' m_blnNew, set g_blnFileOn and close the form.
                Case DialogResult.No

                Case DialogResult.Cancel

                    Exit Sub

            End Select
            m_blnNew = False
            g_blnFileOn = True

        Else

            If g_flgNameSaveFile = False Then
                s = MessageBox.Show("ファイルを上書き保存しますか？", "ファイルの新規保存", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Select Case s
                    Case DialogResult.Yes
                        '電票ファイル保存
                        savDataFile()
                        ' Copy is called without the overwrite flag, which throws when the target
                        ' exists, so an existing estimate file is deleted first; any exception
                        ' here is shown as a message.
                        Try
                            '見積書ファイル作成
                            If System.IO.File.Exists(fn) = True Then
                                'ファイルがある場合、先に消去後
                                If System.IO.File.Exists(ficp) = True Then
                                    System.IO.File.Delete(ficp)
                                    '上書きコピー
                                    System.IO.File.Copy(fn, ficp)
                                Else
                                    '上書きコピー
                                    System.IO.File.Copy(fn, ficp)
                                End If


                            Else
                                MsgBox("ファイルが有りません")
                            End If
                            'ファイル履歴データ登録
                            saveFileData(2)
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    ' As in the new-file branch, No writes nothing but still resets the flags and
                    ' closes.
                    Case DialogResult.No

                    Case DialogResult.Cancel

                        Exit Sub

                End Select

                m_blnNew = False
                g_blnFileOn = True

            ElseIf g_flgNameSaveFile = True Then
                ' Stamps today's date into the slip before savDataFile, so the stored slip carries
                ' the save date.
                g_Denpyo.SDay = Now.Date
                'ファイルを変更して保存する場合
                '同じファイル名がないか確認
                ' それでもある場合は 
                ' 電票ファイル保存
                savDataFile()


                '見積書ファイル作成
                If System.IO.File.Exists(fn) = True Then
                    '上書きしない

                    If System.IO.File.Exists(ficp) = True Then
                        ' Exit Sub keeps the form open so another name can be entered, even though
                        ' savDataFile has already written to fn.
                        s = MessageBox.Show("同じ名前のファイルが有ります。" & vbCrLf &
                           "もう一度ファイル名を入力してください。", "ファイルの重複", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub

                    Else

                        System.IO.File.Copy(fn, ficp)

                    End If

                Else
                    MsgBox("ファイルが有りません")
                End If
                'ファイル履歴データ登録
                saveFileData(1)

                ' Resets the save-as flag so the next save-mode load takes the plain save path.
                g_flgNameSaveFile = False

            End If

        End If

        Me.Close()

    End Sub
    ''' <summary>
    ''' Writes g_Denpyo into the DP table: flg 1 adds a new row, and flg 2 overwrites row 0. The
    ''' Update call at the end then pushes the change through frmM.oleDaDP. Callers pick flg from
    ''' the table's row count, so flg 2 is used only when row 0 exists.
    ''' </summary>
    Private Sub stDenp_Data(ByVal flg As Short)

        Dim newRow As DataRow

        Select Case flg
            Case 1

                newRow = DsDP1.DP.NewRow
                newRow("Dno") = g_Denpyo.DNo
                newRow("Hdai") = g_Denpyo.HDai
                newRow("Sday") = g_Denpyo.SDay
                newRow("Rrate") = g_Denpyo.RRate
                newRow("PRate") = g_Denpyo.PRate
                ' In the insert case, each numeric field falls back to 0 if assigning the global
                ' throws, so one bad value does not stop the row from being added.
                Try
                    newRow("PaintSum") = g_Denpyo.PaintSum
                Catch ex As Exception
                    newRow("PaintSum") = 0
                End Try

                Try
                    newRow("PaintZairyo") = g_Denpyo.PaintZairyo
                Catch ex As Exception
                    newRow("PaintZairyo") = 0
                End Try
                Try
                    newRow("PaintBump") = g_Denpyo.PaintBump
                Catch ex As Exception
                    newRow("PaintBump") = 0
                End Try
                Try
                    newRow("Kssum") = g_Denpyo.KSSum
                Catch ex As Exception
                    newRow("Kssum") = 0
                End Try
                Try
                    newRow("Bssum") = g_Denpyo.BSSum
                Catch ex As Exception
                    newRow("Bssum") = 0
                End Try
                Try
                    newRow("Ssum") = g_Denpyo.SSum
                Catch ex As Exception
                    newRow("Ssum") = 0
                End Try
                Try
                    newRow("Knebiki") = g_Denpyo.KNebiki
                Catch ex As Exception
                    newRow("Knebiki") = 0
                End Try
                Try
                    newRow("Knebikiritu") = g_Denpyo.KNebikiritu
                Catch ex As Exception
                    newRow("Knebikiritu") = 0
                End Try
                Try
                    newRow("NebikiGSum") = g_Denpyo.NebikiGSum
                Catch ex As Exception
                    newRow("NebikiGSum") = 0
                End Try
                Try
                    newRow("Szei") = g_Denpyo.SZei
                Catch ex As Exception
                    newRow("Szei") = 0
                End Try
                Try
                    ' Unlike its neighbours, a failure for SZeiGaku shows the message and leaves
                    ' the column unassigned instead of storing 0.
                    newRow("SZeiGaku") = g_Denpyo.SZeiGaku
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

                Try
                    newRow("ZKomiSum") = g_Denpyo.ZKomiSum
                Catch ex As Exception
                    newRow("ZKomiSum") = 0
                End Try
                Try
                    newRow("HZSum") = g_Denpyo.HZSum
                Catch ex As Exception
                    newRow("HZSum") = 0
                End Try
                Try
                    newRow("Sum") = g_Denpyo.Sum
                Catch ex As Exception
                    newRow("Sum") = 0
                End Try
                Try
                    newRow("Azukari") = g_Denpyo.Azukari
                Catch ex As Exception
                    newRow("Azukari") = 0
                End Try
                Try
                    newRow("Gsum") = g_Denpyo.GSum
                Catch ex As Exception
                    newRow("Gsum") = 0
                End Try

                newRow("DMemo") = g_Denpyo.DMemo
                Try
                    newRow("PSort") = g_Denpyo.PSort
                Catch ex As Exception
                    newRow("PSort") = 0
                End Try
                Try
                    newRow("BSort") = g_Denpyo.BSort
                Catch ex As Exception
                    newRow("BSort") = 0
                End Try
                Me.DsDP1.DP.Rows.Add(newRow)

            Case 2

                ' The update case changes only the first row and, apart from SZeiGaku, has no Try,
                ' so a value the column rejects throws to the caller.
                DsDP1.DP.Rows(0)("Dno") = g_Denpyo.DNo
                DsDP1.DP.Rows(0)("Hdai") = g_Denpyo.HDai
                DsDP1.DP.Rows(0)("Sday") = g_Denpyo.SDay

                DsDP1.DP.Rows(0)("Rrate") = g_Denpyo.RRate
                DsDP1.DP.Rows(0)("PRate") = g_Denpyo.PRate
                DsDP1.DP.Rows(0)("PaintSum") = g_Denpyo.PaintSum
                DsDP1.DP.Rows(0)("PaintZairyo") = g_Denpyo.PaintZairyo
                DsDP1.DP.Rows(0)("PaintBump") = g_Denpyo.PaintBump

                DsDP1.DP.Rows(0)("Kssum") = g_Denpyo.KSSum
                DsDP1.DP.Rows(0)("Bssum") = g_Denpyo.BSSum

                DsDP1.DP.Rows(0)("Ssum") = g_Denpyo.SSum
                DsDP1.DP.Rows(0)("Knebiki") = g_Denpyo.KNebiki
                DsDP1.DP.Rows(0)("Knebikiritu") = g_Denpyo.KNebikiritu
                DsDP1.DP.Rows(0)("NebikiGSum") = g_Denpyo.NebikiGSum
                DsDP1.DP.Rows(0)("Szei") = g_Denpyo.SZei
                Try
                    DsDP1.DP.Rows(0)("SZeiGaku") = g_Denpyo.SZeiGaku
                Catch ex As Exception

                End Try

                DsDP1.DP.Rows(0)("ZKomiSum") = g_Denpyo.ZKomiSum
                DsDP1.DP.Rows(0)("HZSum") = g_Denpyo.HZSum
                DsDP1.DP.Rows(0)("Sum") = g_Denpyo.Sum
                DsDP1.DP.Rows(0)("Azukari") = g_Denpyo.Azukari
                DsDP1.DP.Rows(0)("Gsum") = g_Denpyo.GSum
                DsDP1.DP.Rows(0)("DMemo") = g_Denpyo.DMemo
                DsDP1.DP.Rows(0)("PSort") = g_Denpyo.PSort
                DsDP1.DP.Rows(0)("BSort") = g_Denpyo.BSort

                ' Ends the edit on the row before Update so the adapter sees the change.
                DsDP1.DP.Rows(0).EndEdit()


        End Select

        ' Sends the inserted or modified rows to the database behind oleDaDP.
        frmM.oleDaDP.Update(DsDP1)

    End Sub

    ''' <summary>
    ''' For each of the DP, KJ, Nebiki and HKZ tables, it inserts when the table is empty and
    ''' otherwise updates. This relies on the save-mode Load having filled all four tables, because
    ''' an unfilled table counts as empty and would get an extra inserted row.
    ''' </summary>
    Private Sub savDataFile()

        Dim iCnt As Integer = -1

        iCnt = DsDP1.DP.Count
        If iCnt = 0 Then
            stDenp_Data(1)
        Else
            stDenp_Data(2)
        End If


        iCnt = DsKJ1.tbl_KJ.Count
        If iCnt = 0 Then
            stKKK_Data(1)
        Else
            stKKK_Data(2)
        End If

        iCnt = DsNebiki1.Nebiki.Count
        If iCnt = 0 Then
            stNBK(1)
        Else
            stNBK(2)
        End If

        iCnt = DsHKZ1.tbl_HKZ.Count
        If iCnt = 0 Then
            stHKZ(1)
        Else
            stHKZ(2)
        End If

    End Sub

    ''' <summary>
    ''' 印刷の前に、画面の見積（伝票と顧客）を保存と同じように作業中のファイルへ書く。見積ファイルは作らない。
    ''' </summary>
    Friend Sub savPrintData()
        ' Refills each table before checking its count, because this can be called when the
        ' save-mode Load has not filled them; an empty, unfilled table would cause a second slip
        ' or KJ row to be inserted.
        DsDP1.Clear()
        frmM.oleDaDP.Fill(DsDP1)
        stDenp_Data(If(DsDP1.DP.Count = 0, 1, 2))
        DsKJ1.Clear()
        frmM.oleDaKJ.Fill(DsKJ1)
        stKKK_Data(If(DsKJ1.tbl_KJ.Count = 0, 1, 2))
    End Sub

End Class
