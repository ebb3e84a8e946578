Imports System.IO
Imports System.Linq
Imports DranoRix
Imports DranoRix.Module1
Imports Xunit

' 002 の設定とマスタ: 設定画面 (frmSetting1) のタブ、自社情報、見積の非課税項目と費用項目
Public Class SettingsTests

    Private ReadOnly m_dir As String = TestData.Folder002()

    ''' <summary>
    ''' Line feeds become spaces, so a multi-row result compares as one line, e.g. "2.0|殿方 3.0|御中".
    ''' </summary>
    Private Function Sql(ByVal db As String, ByVal s As String) As String
        Return TestData.Sqlite(Path.Combine(m_dir, db), s).Replace(vbLf, " ")
    End Function

    ' frmMain をプログラムと同じに開いて act に渡し、最後に閉じる
    Private Sub WithMain(ByVal act As Action(Of frmMain))
        ' The Finally disposes the main form even when an assertion inside act throws, so a
        ' failing test leaves no window open.
        Ui.Run(Sub()
                   Dim m As New frmMain
                   m.Show()
                   Ui.Activate(m)
                   Try
                       act(m)
                   Finally
                       m.Dispose()
                   End Try
               End Sub)
    End Sub

    ' 設定メニューのモーダルな frmSetting1 で act を実行し、閉じるボタンで閉じる
    Private Sub Setting(ByVal m As frmMain, ByVal act As Action(Of frmSetting1))
        ' The handler must be set up before the click because the dialog is modal. Finally presses
        ' Button1 so the dialog closes even after a failed assertion; otherwise the menu click
        ' would never return.
        Ui.WhenShown(Of frmSetting1)(Sub(f)
                                         Try
                                             act(f)
                                         Finally
                                             f.Button1.PerformClick()
                                         End Try
                                     End Sub)
        m.mnuKeisyo.PerformClick()
    End Sub

    ' 新規見積 (見積番号は決まった値にする)
    Private Sub NewEstimate(ByVal m As frmMain)
        m.mnuNew.PerformClick()
        ' A fixed number lets the saved rows be compared against literal keys such as 2501011200.
        g_Denpyo.DNo = "2501011200"
        Ui.Activate(m)
    End Sub

    <Fact>
    Public Sub HonorificTabAddsEditsAndDeletes()
        Dim messages As New List(Of String)
        WithMain(Sub(m) Setting(m, Sub(f)
                                       ' Adding 様 is refused as already registered, and 閣下 is
                                       ' added. The entry at index 1 is then renamed to 殿方 with
                                       ' Button2, and the entry at index 0 is deleted after Yes.
                                       f.TextBox1.Text = "様"
                                       Ui.AnswerMessage(messages)
                                       f.Button4.PerformClick()
                                       f.TextBox1.Text = "閣下"
                                       f.Button4.PerformClick()
                                       f.ListBox1.SelectedIndex = 1
                                       f.TextBox1.Text = "殿方"
                                       f.Button2.PerformClick()
                                       f.ListBox1.SelectedIndex = 0
                                       Ui.AnswerMessage(messages, DialogResult.Yes)
                                       f.Button5.PerformClick()
                                   End Sub))
        Assert.Equal({"すでに登録済みです。", "削除してよろしいですか？"}, messages)
        ' KesyoNo 1 is gone, 2 has the new text, and 閣下 took the next number, 5.
        Assert.Equal("2.0|殿方 3.0|御中 4.0|先生 5.0|閣下", Sql("DataDN/BasicData.mdb", "SELECT * FROM M_TKesyo ORDER BY KesyoNo;"))
    End Sub

    ' 全角空白の入ったタブ名、-1 で保存した郵便番号の設定、空の一覧への追加、区切り付きの金額
    <Fact>
    Public Sub TabsShowStoredSettingsAndAddToEmptyLists()
        ' With SelectFont at -1 the font tab should show rdoMinchyo checked, and with REVISION at
        ' -1 chkTDFKen should be checked. M_TTitle is emptied so the add below goes into an empty
        ' list.
        Sql("DataDN/BasicData.mdb", "UPDATE tblPrintSetting SET SelectFont = -1; DELETE FROM M_TTitle;")
        Sql("FilDN/zipsrch.mdb", "UPDATE T_Version SET REVISION = -1;")
        Dim minchyo, tdfKen As Boolean
        WithMain(Sub(m) Setting(m, Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage8
                                       minchyo = f.rdoMinchyo.Checked
                                       f.TabControl1.SelectedTab = f.TabPage11
                                       tdfKen = f.chkTDFKen.Checked
                                       f.TabControl1.SelectedTab = f.TabPage2
                                       f.TextBox2.Text = "御請求書"
                                       f.Button6.PerformClick()
                                       f.TabControl1.SelectedTab = f.TabPage3
                                       f.TextBox4.Text = "車庫証明"
                                       ' The amount is typed with a thousands separator and stored
                                       ' as 2750.
                                       f.TextBox5.Text = "2,750"
                                       f.Button10.PerformClick()
                                   End Sub))
        Assert.True(minchyo)
        Assert.True(tdfKen)
        ' The first title added to the empty table gets number 1.
        Assert.Equal("1.0|御請求書", Sql("DataDN/BasicData.mdb", "SELECT TitleNo, 表題 FROM M_TTitle;"))
        ' The new non-taxable item is given number 5.
        Assert.Equal("5|2750", Sql("DataDN/BasicData.mdb", "SELECT HZNo, kingaku FROM HikazeiDB WHERE Koumoku = '車庫証明';"))
    End Sub

    ' 行を選ばずに押した編集・削除、保存できなかった編集と、読めない係数は何も変えない
    <Fact>
    Public Sub NothingChosenAFailedSaveOrAnUnreadableCoefficientChangesNothing()
        Dim messages As New List(Of String)
        Dim titles As Integer
        Dim maker, work As String
        Dim waiting As Boolean
        ' メタリックの割増係数 (txtM)
        Const metallic As String = "SELECT ROUND(Keisu, 4) FROM Zairyo_warimasi ORDER BY WzrimasiNo LIMIT 1 OFFSET 2;"
        Dim keisu As String = Sql("DataDN/PartDB.mdb", metallic)
        WithMain(Sub(m) Setting(m, Sub(f)
                                       f.TabControl1.SelectedTab = f.TabPage2
                                       ' With no title selected, Button7 must leave the list
                                       ' matching the table's row count and must not leave the
                                       ' wait cursor on.
                                       f.Button7.PerformClick()
                                       titles = f.ListBox2.Items.Count
                                       waiting = f.Cursor Is Cursors.WaitCursor
                                       f.TabControl1.SelectedTab = f.TabPage5
                                       Ui.AnswerMessage(messages, DialogResult.Yes)
                                       ' Only the second Button13 press, made with a row selected,
                                       ' asks for confirmation.
                                       f.Button13.PerformClick()
                                       f.ListBox5.SelectedIndex = 0
                                       f.Button13.PerformClick()
                                       ' With M_Sagyo renamed, the edit's save fails. The SQLite
                                       ' error text appears as a message, and the list keeps 脱着
                                       ' rather than 分解. The table is renamed back before its rows
                                       ' are counted.
                                       Sql("DataDN/BasicData.mdb", "ALTER TABLE M_Sagyo RENAME TO sg;")
                                       f.ListBox5.SelectedIndex = 0
                                       f.TextBox7.Text = "分解"
                                       Ui.AnswerMessage(messages)
                                       f.Button15.PerformClick()
                                       Sql("DataDN/BasicData.mdb", "ALTER TABLE sg RENAME TO M_Sagyo;")
                                       work = f.ListBox5.GetItemText(f.ListBox5.Items(0))
                                       f.TabControl1.SelectedTab = f.TabPage4
                                       ' With no maker selected, Button12 leaves the typed text in
                                       ' TextBox6.
                                       f.ListBox4.SelectedIndex = -1
                                       f.TextBox6.Text = "レクサス"
                                       f.Button12.PerformClick()
                                       maker = f.TextBox6.Text
                                       f.TabControl1.SelectedTab = f.TabPage10
                                       ' "1..2" is not a number, so Button26 leaves the stored
                                       ' coefficient as it was.
                                       f.txtM.Text = "1..2"
                                       f.Button26.PerformClick()
                                   End Sub))
        Assert.Equal(CInt(Sql("DataDN/BasicData.mdb", "SELECT COUNT(*) FROM M_TTitle;")), titles)
        Assert.False(waiting)
        Assert.Equal({"削除してよろしいですか？", "SQLite error" & vbCrLf & "no such table: M_Sagyo"}, messages)
        Assert.Equal("脱着", work)
        Assert.Equal("レクサス", maker)
        Assert.Equal("7", Sql("DataDN/BasicData.mdb", "SELECT COUNT(*) FROM M_Sagyo;"))
        Assert.Equal(keisu, Sql("DataDN/PartDB.mdb", metallic))
    End Sub

    <Fact>
    Public Sub CompanyDetailsAreSavedAndNeedAName()
        Dim messages As New List(Of String)
        WithMain(Sub(m)
                     Ui.WhenShown(Of dlgJisya)(Sub(f)
                                                   Try
                                                       ' A blank-only name is refused and the dialog stays
                                                       ' open, so the second OK runs on the same dialog.
                                                       ' Finally closes it only if OK did not.
                                                       f.txtJisyamei.Text = " "
                                                       Ui.AnswerMessage(messages)
                                                       f.btnOK.PerformClick()
                                                       f.txtJisyamei.Text = "テスト自動車"
                                                       f.txtJTEL.Text = "03-1234-5678"
                                                       f.txtMstrRate.Text = "9000"
                                                       ' Combo indices 1 and 2 are saved as math_kurai 1
                                                       ' and math_round 2.
                                                       f.cboKurai.SelectedIndex = 1
                                                       f.cboRound.SelectedIndex = 2
                                                       f.btnOK.PerformClick()
                                                   Finally
                                                       If Not f.IsDisposed Then f.Close()
                                                   End Try
                                               End Sub)
                     m.mnuJisya.PerformClick()
                 End Sub)
        Assert.Equal({"会社名を入力してください。"}, messages)
        Assert.Equal("テスト自動車|03-1234-5678|9000|1|2", Sql("DataDN/BasicData.mdb", "SELECT Jisyamei, JTEL, MstrRate, math_kurai, math_round FROM Jisya_Jyouhou;"))
    End Sub

    <Fact>
    Public Sub NonTaxableItemsReachTheEstimate()
        Dim messages As New List(Of String)
        Dim refused As Boolean
        WithMain(Sub(m)
                     NewEstimate(m)
                     m.mnuHZei.PerformClick()
                     Dim f As dlgHZei = m.MdiChildren.OfType(Of dlgHZei).Single()
                     f.cboKoumoku1.SelectedIndex = 0
                     f.txtKingaku2.Text = "1,800"
                     Ui.AnswerMessage(messages)
                     f.btnOK.PerformClick()
                     refused = Not f.IsDisposed
                     f.cboKoumoku2.Text = "印紙代"
                     f.btnOK.PerformClick()
                 End Sub)
        Assert.Equal({"非課税項目を入力してください。"}, messages)
        Assert.True(refused)
        Assert.Equal("自賠責保険料", g_Hkazei(0).HZKomoku)
        Assert.Equal(1800L, g_Hkazei(1).HZKingaku)
        Assert.Equal(19450, g_Denpyo.HZSum)
        ' Only lines with an amount are listed; the table holds 8 rows in all.
        Assert.Equal("2501011200|1|自賠責保険料|17650 2501011200|2|印紙代|1800 8", Sql("FilDN/CP_NewFile.mdb",
                     "SELECT * FROM tbl_HKZ WHERE Kingaku > 0 ORDER BY HKNo; SELECT COUNT(*) FROM tbl_HKZ;"))
    End Sub

    <Fact>
    Public Sub CostLinesAreSavedWithTheirSum()
        Dim messages As New List(Of String)
        WithMain(Sub(m)
                     NewEstimate(m)
                     m.mnuHiyouKoumoku.PerformClick()
                     Dim f As frmHiyo = m.MdiChildren.OfType(Of frmHiyo).Single()
                     f.lstHiyou.SelectedIndex = 0
                     f.txtKingaku.Text = "15000"
                     ' Item 0 at 15,000 is added. An immediate second Add is refused with a prompt
                     ' for the item. Then item 0 of the other list is added at 5,000.
                     f.btnAdd.PerformClick()
                     Ui.AnswerMessage(messages)
                     f.btnAdd.PerformClick()
                     f.rdoSonota.Checked = True
                     f.lstHiyou.SelectedIndex = 0
                     f.txtKingaku.Text = "5000"
                     f.btnAdd.PerformClick()
                     f.lstHiyoDP.SelectedIndex = 0
                     f.txtKingaku.Text = "16000"
                     f.btnEdit.PerformClick()
                     f.lstHiyoDP.SelectedIndex = 1
                     Ui.AnswerMessage(messages, DialogResult.Yes)
                     f.btnDel.PerformClick()
                 End Sub)
        Assert.Equal({"費用項目を入力してください。", "削除してよろしいですか？"}, messages)
        ' Only the edited first line is left, so the cost sum is its 16,000.
        Assert.Equal(16000L, g_HiyouSum)
        Assert.Equal("1|2501011200|16000|車検代行料", Sql("FilDN/CP_NewFile.mdb", "SELECT * FROM tbl_Hiyou;"))
    End Sub

End Class
