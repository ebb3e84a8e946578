' Handles editing of the rows of DsBankin1.Tbl_BKN_SS shown in grid DG2. btnEdit_Click copies the
' selected grid row into the input controls, btnOK_Click writes them back to the matching table
' row, btnDel_Click deletes the row through frmM.oleDaBankin, and btnIns_Click drops rows still in
' the Added state. Grid rows and table rows are matched through the BNo value held in Label23, and
' m_idx carries the found table index between steps. ctl switches between two control layouts, and
' DtSort rebinds the grid in the order kept in g_Denpyo.BSort. The other handlers fill the edit
' fields: an inline editor for lblBNo, fixed entries from pnlKokkaku, and a dialog whose menu item
' ListBox2 enables.
Imports System.Data.OleDb
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmSakusei
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuS_Exit As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlB As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents mnuBankinsisu As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ListBox2_SelectedIndexChanged shows this button only for the two correction values; clicking
    ''' it opens pnlKokkaku.
    ''' </summary>
    Friend WithEvents btnKokkaku As System.Windows.Forms.Button
    ''' <summary>
    ''' btnKokkaku_Click shows this panel, and each of the four fixed-entry handlers at the end of
    ''' the class hides it again.
    ''' </summary>
    Friend WithEvents pnlKokkaku As System.Windows.Forms.Panel
    ''' <summary>
    ''' btnEdit_Click fills lblAN and lblBN from grid columns 12 and 13, and btnOK_Click builds the
    ''' part-number keys from them.
    ''' </summary>
    Friend WithEvents lblAN As System.Windows.Forms.Label
    Friend WithEvents lblBN As System.Windows.Forms.Label

#Region "  メンバー変数"

    ''' <summary>
    ''' This is an index into Tbl_BKN_SS.Rows in table order, not grid order. btnEdit_Click sets it
    ''' from the grid, and the BNo lookups in btnDel_Click and btnOK_Click reset it.
    ''' </summary>
    Private m_idx As Integer            '変更対象DataSetのindex
    ''' <summary>
    ''' mnuBankinsisu_Click creates this on first use and reuses it until it is disposed.
    ''' </summary>
    Private dlgBS As dlgBankin    '板金指数枝番表示フォーム

#End Region
    ''' <summary>
    ''' Loads the first selected grid row into the input controls and does nothing when no row is
    ''' selected. Each cell is read in its own Try, so a DBNull or unreadable cell clears only its
    ''' own control.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim I As Integer
        Dim rTCnt As Integer = DsBankin1.Tbl_BKN_SS.Count      '行数取得
        Dim seldF As Boolean = False
        Dim selIdx As Integer = -1
        Dim cTxt As String = Nothing

        ' Only the first rTCnt grid rows are checked, where rTCnt is the table's row count, and
        ' the first selected row wins.
        For I = 0 To rTCnt - 1
            If DG2.IsSelected(I) Then
                seldF = True
                selIdx = I
                Exit For
            End If
        Next
        If seldF Then
            m_idx = selIdx
            Try
                ' Column 11 holds the BNo key that btnDel_Click and btnOK_Click use to find the
                ' table row. The grid follows the sorted view, so its row index can differ from
                ' the table index.
                Label23.Text = DG2.Item(selIdx, 11)
            Catch ex As Exception
                Label23.Text = "0"
            End Try
            Try        '伝票番号
                lblBNo.Text = DG2.Item(selIdx, 1)
            Catch ex As Exception
                lblBNo.Text = Nothing
            End Try
            Try
                Dim sb As String = DG2.Item(selIdx, 2)
                Dim lstCt As Integer = ListBox1.Items.Count
                Dim J As Integer
                ' Selects each item in turn and compares its value with the cell. On a match, Exit
                ' Try leaves that item selected; otherwise the selection falls back to item 0,
                ' which is also where it ends when nothing matches.
                For J = 0 To lstCt - 1
                    ListBox1.SelectedIndex = J
                    Try
                        cTxt = ListBox1.SelectedValue
                    Catch ex As Exception
                        cTxt = ""
                    End Try
                    If sb = cTxt Then
                        Exit Try
                    Else
                        ListBox1.SelectedIndex = 0
                    End If
                Next
            Catch ex As Exception
                ListBox1.SelectedIndex = 0
            End Try

            Try        '部位
                TextBox1.Text = DG2.Item(selIdx, 3)
            Catch ex As Exception
                TextBox1.Text = Nothing
            End Try
            Try        '部品・技術料
                TextBox2.Text = DG2.Item(selIdx, 4)
            Catch ex As Exception
                TextBox2.Text = Nothing
            End Try
            Try
                Dim sb As String = DG2.Item(selIdx, 5)
                Dim lstCt As Integer = ListBox2.Items.Count
                Dim J As Integer
                ' Uses the same matching as ListBox1. Each selection change here also runs
                ' ListBox2_SelectedIndexChanged, so the menu and btnKokkaku end up matching the
                ' final selected item.
                For J = 0 To lstCt - 1
                    ListBox2.SelectedIndex = J
                    cTxt = Nothing
                    cTxt = ListBox2.SelectedValue
                    If sb = cTxt Then
                        Exit Try
                    Else
                        ListBox2.SelectedIndex = 0
                    End If
                Next
            Catch ex As Exception
                ListBox2.SelectedIndex = 0
            End Try

            '単価
            Try
                ' A zero or empty cell shows as a blank box. When btnOK_Click later runs CInt on
                ' that blank text it fails, so DBNull is stored instead of 0.
                If CStr(Me.DG2.Item(selIdx, 6)) = Nothing Or CStr(Me.DG2.Item(selIdx, 6)) = "0" Then
                    TextBox3.Text = Nothing
                Else
                    TextBox3.Text = Me.DG2.Item(selIdx, 6)
                End If
            Catch ex As Exception
                TextBox3.Text = Nothing
            End Try
            '工数
            Try
                If CStr(Me.DG2.Item(selIdx, 7)) = Nothing Or CStr(Me.DG2.Item(selIdx, 7)) = "0" Then
                    TextBox4.Text = Nothing
                Else
                    TextBox4.Text = Me.DG2.Item(selIdx, 7)
                End If
            Catch ex As Exception
                TextBox4.Text = Nothing
            End Try
            '指数
            Try
                If CStr(Me.DG2.Item(selIdx, 9)) = Nothing Or CStr(Me.DG2.Item(selIdx, 9)) = "0" Then
                    TextBox5.Text = Nothing
                Else
                    TextBox5.Text = Me.DG2.Item(selIdx, 9)
                End If
            Catch ex As Exception
                TextBox5.Text = Nothing
            End Try
            Try
                If CStr(Me.DG2.Item(selIdx, 10)) = Nothing Or CStr(Me.DG2.Item(selIdx, 10)) = "0" Then
                    TextBox6.Text = Nothing
                Else
                    TextBox6.Text = Me.DG2.Item(selIdx, 10)
                End If
            Catch ex As Exception
                TextBox6.Text = Nothing
            End Try
            Try
                If CStr(Me.DG2.Item(selIdx, 8)) = Nothing Or CStr(Me.DG2.Item(selIdx, 8)) = "0" Then
                    Label14.Text = Nothing
                Else
                    Label14.Text = Me.DG2.Item(selIdx, 8)
                End If
            Catch ex As Exception
                Label14.Text = Nothing
            End Try
            Try
                If CStr(Me.DG2.Item(selIdx, 13)) = Nothing Or CStr(Me.DG2.Item(selIdx, 13)) = "0" Then
                    lblBN.Text = Nothing
                Else
                    lblBN.Text = Me.DG2.Item(selIdx, 13)
                End If
            Catch ex As Exception
                lblBN.Text = Nothing
            End Try
            Try
                If CStr(Me.DG2.Item(selIdx, 12)) = Nothing Or CStr(Me.DG2.Item(selIdx, 12)) = "0" Then
                    lblAN.Text = Nothing
                Else
                    lblAN.Text = Me.DG2.Item(selIdx, 12)
                End If
            Catch ex As Exception
                lblAN.Text = Nothing
            End Try
            ' Switches to the False layout: btnAdd hidden, GroupBox3, pnlB and mnuS_Exit disabled,
            ' and GroupBox2 shown.
            ctl(False)
        End If
    End Sub

#Region "  コントロールブロックセレクタ"
    ''引数："T"　作成モード
    ''      ："F"  参照モード
    ''機能：作成、参照モードに応じてコントロールブロックのEnableを設定
    Private Sub ctl(ByVal flg As Boolean)
        Const s As Boolean = True
        btnAdd.Visible = flg                ' 追加ボタン
        Me.GroupBox3.Enabled = flg          ' 作成・編集     
        Me.pnlB.Enabled = flg
        Me.mnuS_Exit.Enabled = flg          ' コマンドボタン
        ' s only serves as the True case label, and both branches do nothing but set GroupBox2's
        ' visibility to the opposite of flg.
        Select Case flg                ' データグリッド
            Case False
                Me.GroupBox2.Visible = True

            Case s
                Me.GroupBox2.Visible = False
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Deletes the selected row after a Yes/No confirmation and does nothing when no row is
    ''' selected. Label23 is reset to "0" first, so a key left over from an earlier edit is not
    ''' carried into the search.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim I As Integer
        Dim rTCnt As Integer = DsBankin1.Tbl_BKN_SS.Count      '行数取得
        Dim rtnRes As System.Windows.Forms.DialogResult
        Dim k As Integer = 0
        Dim sFlg As Boolean = False
        Label23.Text = "0"
        For I = 0 To rTCnt - 1
            If DG2.IsSelected(I) Then
                sFlg = True
                Label23.Text = DG2.Item(I, 11)
                Exit For
            End If
        Next
        If sFlg Then
            ctl(False)
            ' Overrides the visibility that ctl(False) just set, keeping GroupBox2 hidden while
            ' the question is shown.
            Me.GroupBox2.Visible = False       'データグリッド

            rtnRes = MessageBox.Show("削除してよろしいですか？", _
                                    "データの削除", _
                                    MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Warning)

            Select Case rtnRes
                Case System.Windows.Forms.DialogResult.Yes

                    ' Finds the table index whose BNo equals the key in Label23; if no row
                    ' matches, m_idx keeps its previous value.
                    For I = 0 To rTCnt - 1
                        k = DsBankin1.Tbl_BKN_SS.Rows(I).Item("BNo")
                        Dim z As Integer = Label23.Text
                        If k = z Then
                            m_idx = I
                            Exit For
                        End If
                    Next
                    Try
                        DsBankin1.Tbl_BKN_SS.Rows(m_idx).Delete()            '指定行の削除
                        ' Writes the deletion to the database through frmM's adapter; if any step
                        ' fails, only the error message is shown.
                        frmM.oleDaBankin.Update(DsBankin1)
                        DtSort(g_Denpyo.BSort)
                        clrCtl()
                        clk()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "データの削除", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                    ' Runs whether or not the delete succeeded, so the grid is rebound in either
                    ' case.
                    DtSort(g_Denpyo.BSort)
                Case System.Windows.Forms.DialogResult.No
            End Select
            ' Restores the True layout whichever answer was given.
            ctl(True)
        End If
        Exit Sub
    End Sub

#Region "  データ格納ブロック"
    ''' <summary>
    ''' Writes the edit fields back into the table row whose BNo matches Label23, then clears the
    ''' fields and re-sorts the grid. Only the DataSet row changes here; this handler calls no
    ''' adapter Update.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim bN As Integer           '伝票番号
        Dim rTCnt As Integer             '行数
        Dim cRNo As Integer = 0                '行番号
        Dim bnA As Integer = 0              '部品番号key1(西暦年)
        Dim bnB As Integer = 0              '部品番号key2(更新時連番)
        Dim aN As Integer = 0         '選択している見積書番号格納用
        Dim bh As Integer = 0          '見積も参照日付と比較用

        bN = Label23.Text
        rTCnt = DsBankin1.Tbl_BKN_SS.Count      '行数
        cRNo = 0
        bnA = 0
        bnB = 0
        aN = 0
        bh = 0
        '編集不可にする
        ctl(True)

        For I As Integer = 0 To rTCnt - 1
            cRNo = DsBankin1.Tbl_BKN_SS.Rows(I).Item("BNo")
            If cRNo = bN Then
                m_idx = I   'データテーブルのindexを見つける
                Exit For
            End If
        Next

        ' bh is the first four characters of iX taken as a number, and it is compared below with
        ' lblAN.
        bh = CInt(CStr(iX).Substring(0, 4))
        ' An empty lblAN, left blank by the edit handler for a zero or empty cell, is read as 0.
        Try
            aN = CInt(lblAN.Text)
        Catch ex As Exception
            aN = 0
        End Try

        ' 西暦年と連番を数字に分解 --更新する追加行のもの－－--
        If aN <> bh Then
            ' When lblAN differs from bh, both keys come from lblBNo, so "123405" gives BBno_A
            ' 1234 and BBno_B 5. A shorter text makes Substring fail and leaves that key at 0, so
            ' "1234" gives 1234 and 0. btnKi_Click's "999991" gives 9999 and 91.
            Try
                bnA = CInt(lblBNo.Text.Substring(0, 4))
            Catch ex As Exception
            End Try
            Try
                bnB = CInt(lblBNo.Text.Substring(4, 2))
            Catch ex As Exception
            End Try
        Else
            ' When they are equal, BBno_A is lblAN's first four characters and BBno_B is the whole
            ' value of lblBN.
            Try
                bnA = CInt(lblAN.Text.Substring(0, 4))
            Catch ex As Exception
            End Try
            Try
                bnB = CInt(lblBN.Text)
            Catch ex As Exception
            End Try
        End If

        Try
            ' If these first writes fail, for example because m_idx is outside the table, the
            ' handler stops and no later field is written, though ctl(True) has already switched
            ' the layout.
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BBno") = lblBNo.Text  '部品番号
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BBno_A") = bnA        '部品番号Key1(西暦年)
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BBno_B") = bnB        '部品番号key2(更新時の連番)
        Catch ex As Exception
            Exit Sub
        End Try

        ' 文章項目の格納Value
        ' 部位：小分類
        Try
            Dim s As String = ListBox1.SelectedValue
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Bbui") = s
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Bbui") = System.DBNull.Value
        End Try
        '補足項目Value
        Try
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BSbui") = TextBox1.Text
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BSbui") = System.DBNull.Value
        End Try
        '部品・技術料 入力項目Value
        Try
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BuhinBG") = TextBox2.Text
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BuhinBG") = System.DBNull.Value
        End Try
        '部品金額種類Value
        Try
            Dim s As String = ListBox2.SelectedValue
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BSG") = s
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BSG") = System.DBNull.Value
        End Try
        '単価
        Try
            ' CInt throws on blank or non-numeric text, and the Catch then stores DBNull; Bkosu,
            ' Bktin and Buhin below work the same way.
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Btnka") = CInt(TextBox3.Text)
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Btnka") = System.DBNull.Value
        End Try
        '工数
        Try
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Bkosu") = CInt(TextBox4.Text)
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Bkosu") = System.DBNull.Value
        End Try
        '指数
        Try
            ' FormatNumber rounds to two decimals before the value is stored, so 3.456 is saved as
            ' 3.46, while blank text fails and stores DBNull.
            Dim s As Double = FormatNumber(TextBox5.Text, 2, TriState.True, TriState.False, TriState.UseDefault)
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BSisu") = s
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("BSisu") = System.DBNull.Value
        End Try
        '入力単価
        Try
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Bktin") = CInt(TextBox6.Text)
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Bktin") = System.DBNull.Value
        End Try
        Try
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Buhin") = CInt(Label14.Text)
        Catch ex As Exception
            DsBankin1.Tbl_BKN_SS.Rows(m_idx).Item("Buhin") = System.DBNull.Value
        End Try

        ' Ends the edit before the refresh, clear and re-sort, and DtSort rebinds DG2 so the row
        ' appears in its new BBno_A and BBno_B position.
        DsBankin1.Tbl_BKN_SS.Rows(m_idx).EndEdit()
        DG2.Update()
        clrCtl()
        clk()
        DG2.UnSelect(DG2.CurrentRowIndex)
        DtSort(g_Denpyo.BSort)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Leaves the table untouched and resets only the layout, the fields and the grid selection.
    ''' </summary>
    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        ctl(True)
        clrCtl()
        DG2.UnSelect(DG2.CurrentRowIndex)
        Exit Sub
    End Sub
#End Region

    ''' <summary>
    ''' Swaps lblBNo for TextBox7 so the number can be typed; TextBox7_KeyPress and TextBox7_Leave
    ''' copy it back.
    ''' </summary>
    Private Sub lblBNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBNo.Click
        TextBox7.Show()
        TextBox7.Text = lblBNo.Text
        lblBNo.Hide()
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        ' Blocks any printable character that is not a digit, while control characters such as
        ' Enter and Backspace still pass.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not Char.IsControl(e.KeyChar) Then
            'Enter,Tab,BackSpace,Ctrl+V,Ctrl+X,Ctrl+C,Deleteを除き入力を無効にする
            e.Handled = True
        End If
        'Enterが押された時
        If e.KeyChar = Chr(13) Then
            ' Enter commits the text to lblBNo and brings the label back, then the sent Tab moves
            ' focus on to the next control.
            lblBNo.Text = TextBox7.Text
            TextBox7.Hide()
            TextBox7.Text = Nothing
            lblBNo.Show()
            e.Handled = False
            'キーイベントを発生させる
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Leaving the box by any route commits the typed text in the same way Enter does.
    ''' </summary>
    Private Sub TextBox7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.Leave
        TextBox7.Hide()
        lblBNo.Text = TextBox7.Text
        TextBox7.Text = Nothing
        lblBNo.Show()
    End Sub

    ''' <summary>
    ''' Toggles the direction label and stores the choice in g_Denpyo.BSort, which the delete and OK
    ''' handlers also pass to DtSort. "降" switches to ascending (False) and "昇" switches to
    ''' descending (True); any other text does nothing.
    ''' </summary>
    Private Sub Label105_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label105.DoubleClick
        If Label105.Text = "降" Then
            Dim flg As Boolean = False
            Label105.Text = "昇"
            g_Denpyo.BSort = flg
            DtSort(flg)
        ElseIf Label105.Text = "昇" Then
            Dim flg As Boolean = True
            Label105.Text = "降"
            g_Denpyo.BSort = flg
            DtSort(flg)
        End If
    End Sub

    ''' <summary>
    ''' False sorts by BBNo_A and then BBNo_B, both ascending; True sorts BBNo_A descending with
    ''' BBNo_B still ascending, so keys (1234,2), (1235,1), (1234,1) show as 1235/1, 1234/1, 1234/2.
    ''' </summary>
    Private Sub DtSort(ByVal flg As Boolean)
        Const s As Boolean = True
        '一度外してから結び直し、空の表に足した最初の行もグリッドに出す（Mono の DataGrid）
        DG2.SetDataBinding(Nothing, "")
        Select Case flg
            Case False
                DsBankin1.Tbl_BKN_SS.DefaultView.Sort = "BBNo_A,BBNo_B"
                DG2.SetDataBinding(DsBankin1.Tbl_BKN_SS.DefaultView, "")
            Case s
                DsBankin1.Tbl_BKN_SS.DefaultView.Sort = "BBNo_A DESC,BBNo_B"
                DG2.SetDataBinding(DsBankin1.Tbl_BKN_SS.DefaultView, "")
        End Select
    End Sub

    ''' <summary>
    ''' Creates the dialog with this form as its argument on first use or after it was disposed. The
    ''' wait cursor stays on until the modal dialog returns.
    ''' </summary>
    Private Sub mnuBankinsisu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBankinsisu.Click
        If dlgBS Is Nothing OrElse dlgBS.IsDisposed Then
            dlgBS = New dlgBankin(Me)
        End If
        Me.Cursor = Cursors.WaitCursor
        dlgBS.ShowDialog(CType(Me, IWin32Window))
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' With no selection, SelectedValue gives Nothing, which falls to Case Else.
        Dim s As String = CType(ListBox2.SelectedValue, String)
        ' The first three values only enable the menu and the two correction values only show
        ' btnKokkaku. Both are cleared first, so only the control for the current value stays on.
        mnuBankinsisu.Enabled = False
        btnKokkaku.Visible = False
        Select Case s
            Case "修理"
                mnuBankinsisu.Enabled = True
            Case "板金"
                mnuBankinsisu.Enabled = True
            Case "分解板金"
                mnuBankinsisu.Enabled = True
            Case "修正"
                btnKokkaku.Visible = True
            Case "計測修正"
                btnKokkaku.Visible = True
            Case Else
                mnuBankinsisu.Enabled = False
                btnKokkaku.Visible = False
        End Select
        Exit Sub
    End Sub

    ''' <summary>
    ''' Cancels pending additions. RejectChanges on an Added row removes it from Rows, so the loop
    ''' runs from the end to keep the lower indices valid.
    ''' </summary>
    Private Sub btnIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIns.Click
        Dim l As Integer = -1
        Dim cRowC As Integer = CInt(m_RCount) - 1
        ' Only rows still in the Added state are rejected; other pending changes stay.
        For r As Integer = DsBankin1.Tbl_BKN_SS.Rows.Count - 1 To 0 Step -1
            If DsBankin1.Tbl_BKN_SS.Rows(r).RowState = System.Data.DataRowState.Added Then DsBankin1.Tbl_BKN_SS.Rows(r).RejectChanges() 'テーブル追加要素削除
        Next
        ' This Update also sends any Modified or Deleted rows still pending, such as rows changed
        ' by btnOK_Click.
        frmM.oleDaBankin.Update(DsBankin1)
        ' m_RCount is lowered by exactly one, using the value read before the rejection loop.
        m_RCount = cRowC
        l = DG2.CurrentRowIndex
        ' Clearing flgIns and setting btnAdd's caption back to 追加 returns the add button to its
        ' normal state, and btnIns then hides itself.
        flgIns = False
        btnAdd.Text = "追加"
        btnIns.Visible = False
        DG2.UnSelect(l)
        Exit Sub
    End Sub

    Private Sub btnKokkaku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKokkaku.Click
        pnlKokkaku.Visible = True
    End Sub

    ''' <summary>
    ''' Fills the base-index entry with a fixed part number, a description in TextBox1 and index
    ''' 3.5, then focuses TextBox5 so the index can be changed.
    ''' </summary>
    Private Sub btnKi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKi.Click
        lblBNo.Text = "999991"
        TextBox1.Text = "骨格修正　基本指数"
        TextBox5.Text = 3.5
        TextBox5.Select()
        pnlKokkaku.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the rank A entry with index 0.7. Unlike btnKi_Click, it writes TextBox2 and leaves
    ''' lblBNo unchanged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox2.Text = "骨格修正損傷ランクＡ"
        TextBox5.Text = 0.7
        TextBox5.Select()
        pnlKokkaku.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the rank B entry with index 1.5, following the same pattern as rank A.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox2.Text = "骨格修正損傷ランクＢ"
        TextBox5.Text = 1.5
        TextBox5.Select()
        pnlKokkaku.Visible = False
    End Sub

    ''' <summary>
    ''' Fills the rank C entry with index 2.5; the number becomes TextBox5's text through implicit
    ''' string conversion.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox2.Text = "骨格修正損傷ランクＣ"
        TextBox5.Text = 2.5
        TextBox5.Select()
        pnlKokkaku.Visible = False
    End Sub
End Class
