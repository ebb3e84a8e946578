Imports System.IO
Imports DranoRix
Imports Xunit

' 002 の見積: 新規作成・保存・名前を付けて保存・開く・スケジュール・ファイルの整理
Public Class EstimateTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so this initializer calls TestData.Folder002 once
    ''' per test.
    ''' </summary>
    Private ReadOnly m_dir As String = TestData.Folder002()
    ''' <summary>
    ''' There is no Dispose here, so each test disposes its own main form.
    ''' </summary>
    Private m As frmMain

    ' 主画面から新規見積を作り、お客様と作業 1 行 (工賃 10,000・部品 5,000) を入れる
    Private Function NewEstimate() As frmMitsumori
        ' g_Denpyo.DNo only exists after mnuNew, so the work row must be inserted after that step,
        ' and stGoukei must run after the insert for the totals to include it.
        Dim mi As frmMitsumori = Nothing
        Ui.Run(Sub()
                   m = New frmMain
                   m.Show()
                   Ui.Activate(m)
                   m.mnuNew.PerformClick()
                   ' Lets the new MDI child become active before ActiveMdiChild is read.
                   Ui.Pump()
                   mi = CType(m.ActiveMdiChild, frmMitsumori)
                   g_Kokyaku.Name = "山田太郎"
                   g_Kokyaku.Touroku = "品川 500 あ 12-34"
               End Sub)
        TestData.Sqlite(Path.Combine(m_dir, "FilDN", "CP_NewFile.mdb"),
                        "INSERT INTO Tbl_BKN_SS (Bno, BDPNo, BSBui, Bktin, Buhin) VALUES (1, '" & g_Denpyo.DNo & "', 'フロントバンパー', 10000, 5000);")
        Ui.Run(Sub() mi.stGoukei())
        Return mi
    End Function

    ' 見積のファイル メニューから保存する (名前を付けて保存のときは name)
    Private Sub Save(ByVal mi As frmMitsumori, Optional ByVal name As String = Nothing, Optional ByVal messages As List(Of String) = Nothing)
        Ui.Run(Sub()
                   ' The frmFile handler is registered before the menu click that opens it, since
                   ' the dialog blocks.
                   Ui.WhenShown(Of frmFile)(Sub(f)
                                                ' 保存は確認してから (名前を付けて保存は確認なし)
                                                If name Is Nothing Then
                                                    Ui.AnswerMessage(If(messages, New List(Of String)), DialogResult.Yes)
                                                Else
                                                    f.TextBox1.Text = name
                                                End If
                                                f.Button4.PerformClick()
                                            End Sub)
                   If name Is Nothing Then mi.mnuMSave.PerformClick() Else mi.mnuMNameSave.PerformClick()
               End Sub)
    End Sub

    Private Function Files() As String
        ' One line per saved file, "name|total", in FileNo order.
        Return TestData.Sqlite(Path.Combine(m_dir, "FilDN", "FileName.mdb"), "SELECT FileName || '|' || FileGoukei FROM tbl_File ORDER BY FileNo;")
    End Function

    <Fact>
    Public Sub NewEstimateGetsItsNumberRatesAndTotals()
        Dim mi As frmMitsumori = NewEstimate()
        ' Worked totals: 10,000 + 5,000 = 15,000, 10% tax 1,500, total 16,500; both rates default
        ' to 8,000.
        Assert.Matches("^[0-9]{10}$", g_Denpyo.DNo)
        Assert.Equal(8000, g_Denpyo.RRate)
        Assert.Equal(8000, g_Denpyo.PRate)
        Assert.Equal(15000, g_Denpyo.SSum)
        Assert.Equal(1500, g_Denpyo.SZeiGaku)
        Assert.Equal(16500, g_Denpyo.GSum)
        Assert.Equal("16,500", Ui.Get(Function() mi.lblGSum.Text))

        ' 値引き (工賃 10%) と預り金で計算し直す
        Ui.Run(Sub()
                   mi.txtKotinRitu.Text = "10"
                   mi.txtAzukari.Text = "6000"
               End Sub)
        Assert.Equal(1000, g_Denpyo.KNebiki)
        Assert.Equal(14000, g_Denpyo.NebikiGSum)
        Assert.Equal(15400, g_Denpyo.ZKomiSum)
        Assert.Equal(9400, g_Denpyo.GSum)
        Ui.Run(Sub() m.Dispose())
    End Sub

    ' 端数処理は積そのものに掛ける: 1.25 × 4,350 = 5,437.5 の切り捨て、1.1 × 8,000 と 110 円の 10% の切り上げ
    <Fact>
    Public Sub RoundingWorksOnTheExactProduct()
        Dim kei As New classCalculation.GoukeiKeisan
        Assert.Equal(5437, kei.koutin(1.25, 4350, 0, 2))
        ' The last argument selects rounding, 2 truncating and 1 rounding up; the expected 8,800
        ' and 11 show that rounding up adds nothing when the product is already whole.
        Assert.Equal(8800, kei.koutin(1.1, 8000, 0, 1))
        kei.Syoukei = 110
        kei.SyouhiZeiritu = 10 / 100
        Assert.Equal(110, kei.Nebikigo)
        Assert.Equal(11, kei.Syouhizei(0, 1))
    End Sub

    <Fact>
    Public Sub TotalsFollowWhenAWorkScreenCloses()
        Dim mi As frmMitsumori = NewEstimate()
        Ui.Run(Sub()
                   m.mnuHiyouKoumoku.PerformClick()
                   Ui.Pump()
                   Dim w As Form = m.ActiveMdiChild
                   Assert.IsType(Of frmHiyo)(w)
                   ' 作業画面が見積に行を書いてから閉じる
                   TestData.Sqlite(Path.Combine(m_dir, "FilDN", "CP_NewFile.mdb"), "INSERT INTO tbl_Hiyou (HiNo, HiDPNo, HiyoKomoku, HiyoKingaku) VALUES ('1', '" & g_Denpyo.DNo & "', '検査手数料', 2000);")
                   w.Close()
                   Ui.Pump()
                   Assert.Same(mi, m.ActiveMdiChild)
                   Assert.Equal("2,000", mi.lblHiyouSum.Text)
                   ' 18,700 is (15,000 + 2,000) × 1.1, so the expense is taxed as well.
                   Assert.Equal("18,700", mi.lblGSum.Text)
                   Assert.True(m.mnuSakusei.Visible)
                   m.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFileAndItsRow()
        Dim mi As frmMitsumori = NewEstimate()
        Dim messages As New List(Of String)
        ' 同じお客様・同じ見積番号のファイルは上書きする
        Dim saved As String = Path.Combine(m_dir, "MitsumoriDN", "山田太郎_" & g_Denpyo.DNo & ".mdb")
        File.WriteAllText(saved, "")
        Save(mi, messages:=messages)
        Assert.Equal({"新規作成ファイルを保存しますか？"}, messages)
        Assert.True(File.Exists(saved))
        ' The total is stored as formatted text, 16,500.
        Assert.Equal("山田太郎_" & g_Denpyo.DNo & ".mdb|16,500", Files())
        Assert.Equal("16500|山田太郎", TestData.Sqlite(saved, "SELECT Gsum FROM DP; SELECT Namae FROM tbl_KJ;").Replace(vbLf, "|"))
        ' After saving, the estimate no longer counts as new.
        Assert.False(m_blnNew)
        Ui.Run(Sub() m.Dispose())
    End Sub

    <Fact>
    Public Sub SaveAsAddsAFileUnderTheNewNameAndRefusesAnExistingOne()
        Dim mi As frmMitsumori = NewEstimate()
        ' The plain save creates the customer-named file first, so Save As adds a second row with
        ' the same total.
        Save(mi)
        Save(mi, "別見積")
        Assert.True(File.Exists(Path.Combine(m_dir, "MitsumoriDN", "別見積.mdb")))
        Assert.Equal("山田太郎_" & g_Denpyo.DNo & ".mdb|16,500" & vbLf & "別見積.mdb|16,500", Files())

        ' 同じ名前がある: 保存せず、ダイアログに名前を入れ直させる
        Dim messages As New List(Of String)
        Ui.Run(Sub()
                   Ui.WhenShown(Of frmFile)(Sub(f)
                                                f.TextBox1.Text = "別見積"
                                                Ui.AnswerMessage(messages)
                                                f.Button4.PerformClick()
                                                ' The duplicate name leaves the dialog open, and
                                                ' Button3 closes it without saving; the list still
                                                ' has 2 rows.
                                                Assert.True(f.Visible)
                                                f.Button3.PerformClick()
                                            End Sub)
                   mi.mnuMNameSave.PerformClick()
               End Sub)
        Assert.Equal({"同じ名前のファイルが有ります。" & vbCrLf & "もう一度ファイル名を入力してください。"}, messages)
        Assert.Equal(2, Files().Split(CChar(vbLf)).Length)
        Ui.Run(Sub() m.Dispose())
    End Sub

    <Fact>
    Public Sub OpenFromTheListBringsTheChosenEstimateBack()
        Dim mi As frmMitsumori = NewEstimate()
        Dim dno As String = g_Denpyo.DNo
        ' Index 0 gives the heading text that is checked again after reopening.
        Ui.Run(Sub() mi.cboHDai.SelectedIndex = 0)
        Save(mi)
        ' 作業中のファイルは保存のあとで変わり、開く見積とは別のものになる
        TestData.Sqlite(Path.Combine(m_dir, "FilDN", "CP_NewFile.mdb"),
                        "INSERT INTO Tbl_BKN_SS (Bno, BDPNo, BSBui, Bktin, Buhin) VALUES (2, '" & dno & "', 'リアバンパー', 5000, 0);")
        Ui.Run(Sub()
                   mi.mnuMClose.PerformClick()
                   ' 閉じたあとのファイル メニューにも、隠してある複製は出ない
                   GetType(MenuItem).GetMethod("OnPopup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m.mnuF, {EventArgs.Empty})
                   Assert.False(m.MenuItem9.Visible)
                   ' 起動し直して開く (バージョンを見たあとでも開ける)
                   m.Dispose()
                   ' Cleared so that the values checked after reopening can only come from the
                   ' saved file.
                   g_Denpyo = Nothing
                   g_Kokyaku = Nothing
                   m = New frmMain
                   m.Show()
                   Ui.Activate(m)
                   Ui.WhenShown(Of frmPass)(Sub(f) f.Close())
                   m.MenuItem11.PerformClick()
                   Ui.Activate(m)
                   Ui.WhenShown(Of frmFile)(Sub(f)
                                                f.ListBox1.SelectedIndex = 0
                                                f.Button1.PerformClick()
                                            End Sub)
                   m.mnuFileOpen.PerformClick()
                   Ui.Pump()
                   mi = CType(m.ActiveMdiChild, frmMitsumori)
                   Assert.Equal(dno, mi.lblDNo.Text)
                   Assert.Equal("山田太郎", mi.lblKName.Text)
                   ' 16,500 rather than 21,500 shows that the saved file was opened, not the
                   ' working file with the extra row.
                   Assert.Equal("16,500", mi.lblGSum.Text)
                   Assert.Equal("下記の通り御見積申し上げます。", g_Denpyo.HDaiBun)
                   m.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub ScheduleTabListsTheEstimateInItsMonth()
        Save(NewEstimate())
        Ui.Run(Sub()
                   Dim f As New frmFile
                   f.Show()
                   f.TB1.SelectedIndex = 1
                   Ui.Pump()
                   Assert.Equal("山田太郎", f.dgv1.Item(0, 1).Value)
                   f.dgv1.CurrentCell = f.dgv1.Item(0, 1)
                   ' Setting CurrentCell does not raise CellClick, so the click is raised through
                   ' reflection to fill the total label.
                   GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.dgv1, {New DataGridViewCellEventArgs(0, 1)})
                   Assert.Equal("16,500円", f.lblFileGoukei.Text)
                   f.Close()
                   m.Dispose()
               End Sub)
    End Sub

    <Fact>
    Public Sub FileCleanupDeletesTheFileAndItsRow()
        Save(NewEstimate())
        Dim saved As String = Path.Combine(m_dir, "MitsumoriDN", "山田太郎_" & g_Denpyo.DNo & ".mdb")
        Ui.Run(Sub()
                   Ui.WhenShown(Of frmFileDel)(Sub(f)
                                                   f.lstFileName.SelectedIndex = 0
                                                   f.Button1.PerformClick()
                                                   ' Deleting the only saved estimate empties the list,
                                                   ' and the file and its row in FileName.mdb are gone
                                                   ' afterwards.
                                                   Assert.Equal(0, f.lstFileName.Items.Count)
                                                   f.Close()
                                               End Sub)
                   m.mnuFileDel.PerformClick()
                   m.Dispose()
               End Sub)
        Assert.False(File.Exists(saved))
        Assert.Equal("", Files())
    End Sub

End Class
