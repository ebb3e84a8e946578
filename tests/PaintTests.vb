Imports DranoRix.Module1
Imports Xunit

' 002 の塗装作成: frmPaintMain と付加数値・内板塗装・バンパーのダイアログ
Public Class PaintTests
    Implements IDisposable

    ''' <summary>
    ''' Folder from TestData.Folder002; Mitsumori reads the working estimate database under its
    ''' FilDN.
    ''' </summary>
    Private ReadOnly m_dir As String
    Private m As DranoRix.frmMain
    ''' <summary>
    ''' The painting form picked out of the main window's MDI children after the menu click; every
    ''' test drives it directly.
    ''' </summary>
    Private p As DranoRix.frmPaintMain

    ' 新規見積で顧客の車両 (普通乗用車・メタリック) を選んだことにして、作成メニューの塗装作成で開く
    Public Sub New()
        m_dir = TestData.Folder002()
        Ui.Run(Sub()
                   m = New DranoRix.frmMain
                   m.Show()
                   Ui.Activate(m)
                   m.mnuNew.PerformClick()
                   ' DNo becomes PDPNo and PKKNo in the saved rows. PRate 8,000 is the yen per
                   ' index point behind every labour figure below, e.g. 2.5 × 8,000 = 20,000.
                   g_Denpyo.DNo = "2601011200"
                   g_Denpyo.PRate = 8000
                   g_Kokyaku.dat_Maka = "Toyota"
                   g_Kokyaku.sD_Syasyu = "普通乗用車"
                   g_Kokyaku.IroSyurui = "メタリック"
                   g_Kokyaku.IroID = "P02"
                   Ui.Activate(m)
                   m.mnuPaint.PerformClick()
                   Ui.Pump()
                   ' First with a type test finds the paint form whichever child happens to be
                   ' active.
                   p = CType(m.MdiChildren.First(Function(f) TypeOf f Is DranoRix.frmPaintMain), DranoRix.frmPaintMain)
               End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub() m.Dispose())
    End Sub

    ' 作業中の見積ファイルを読む
    Private Function Mitsumori(ByVal sql As String) As String
        ' Rows come back with their columns joined by "|", which is the shape of every expected
        ' string in the asserts.
        Return TestData.Sqlite(IO.Path.Combine(m_dir, "FilDN", "CP_NewFile.mdb"), sql)
    End Function

    ' 部品区分と部品名を選び、指数を入れて次の欄へ移る
    Private Sub Panel(ByVal kubun As Integer, ByVal buhin As Integer, ByVal sisu As String)
        ' After the index is typed, focus moves to txtPKotin, and the line's labour and material
        ' then appear. Ui.Pump lets the queued focus messages run before anything is asserted.
        p.lstSK.SelectedIndex = kubun
        p.lstSB.SelectedIndex = buhin
        p.txtPSisu.Select()
        p.txtPSisu.Text = sisu
        p.txtPKotin.Select()
        Ui.Pump()
    End Sub

    ' 閉じるで「保存しますか？」に はい と答える
    Private Sub CloseAndSave()
        ' Gathers every message box shown while closing. Exactly one save question, answered Yes,
        ' is expected, and the asserts that read the database come after it.
        Dim messages As New List(Of String)
        Ui.Run(Sub()
                   Ui.AnswerMessage(messages, DialogResult.Yes)
                   p.mnuPExit.PerformClick()
               End Sub)
        Assert.Equal({"データが変更されております。保存しますか？"}, messages)
    End Sub

    <Fact>
    Public Sub PanelLinesAreAddedRemovedAndSavedWithTheirTotals()
        Ui.Run(Sub()
                   ' 基礎加算数値 1.20 (普通乗用車・メタリック・0 枚) × 8,000 円、材料費係数 0.30 + 0.05
                   Assert.Equal("9,600", p.TextBox3.Text)
                   Assert.Equal("3,360", p.Label34.Text)
                   ' Category 0, part 1 is the bonnet with PID 200. Labour is 2.5 × 8,000 = 20,000
                   ' and material is 20,000 × 0.35 = 7,000.
                   Panel(0, 1, "2.5")
                   Assert.Equal({"200", "ボンネット", "2.50", "20,000", "7,000"}, {p.lblPBNo.Text, p.txtBuhinName.Text, p.txtPSisu.Text, p.txtPKotin.Text, p.txtPZairyo.Text})
                   p.btnAdd.PerformClick()
                   ' Category 1, part 0 is the right front door. Labour is 1.8 × 8,000 = 14,400
                   ' and material is 5,040.
                   Panel(1, 0, "1.8")
                   p.btnAdd.PerformClick()
                   Assert.Equal(2, p.DG2.BindingContext(p.DG2.DataSource, p.DG2.DataMember).Count)
                   ' Label36 adds line labour: 20,000 + 14,400 = 34,400. Label34 adds material:
                   ' 3,360 + 7,000 + 5,040 = 15,400. Label28 is the grand total: 9,600 + 34,400 +
                   ' 15,400 = 59,400.
                   Assert.Equal({"34,400", "15,400", "59,400"}, {p.Label36.Text, p.Label34.Text, p.Label28.Text})

                   Dim messages As New List(Of String)
                   Ui.AnswerMessage(messages, DialogResult.Yes)
                   ' 行を選ばずに削除しても何も消さない
                   p.btnDel.PerformClick()
                   Assert.Empty(messages)
                   Assert.Equal(2, p.DsPaint1.tbl_PaintSS.Count)
                   ' Selecting row 0, the bonnet, makes delete ask once. After Yes the totals fall
                   ' back to the door alone: 14,400 labour, 3,360 + 5,040 = 8,400 material and
                   ' 9,600 + 14,400 + 8,400 = 32,400 in all.
                   p.DG2.Select(0)
                   p.btnDel.PerformClick()
                   Assert.Single(messages)
                   Assert.Equal({"14,400", "8,400", "32,400"}, {p.Label36.Text, p.Label34.Text, p.Label28.Text})
               End Sub)
        CloseAndSave()

        ' Only the door line is left, keyed by the estimate number, with index 1.8, labour 14,400
        ' and material 5,040.
        Assert.Equal("500|フロントドア|右|鋼板|全面|1.8|14400|5040|2601011200", Mitsumori("SELECT PID, BuiName, Bui, Panel, Hani, PSisu, PKK, Zairyo, PDPNo FROM tbl_PaintSS"))
        ' The header row keeps base index 1.2 and the on-screen totals; its Paint_Sum of 32,400 is
        ' also copied into g_PaintKs.
        Assert.Equal("2601011200|1.2|14400|9600|8400|32400|ウレタン塗料|S01", Mitsumori("SELECT PKKNo, Kiso_KS, Pint_Kotin_Sum, KK_Ssum, Pint_Zairyo_Sum, Paint_Sum, Toryou, SyasyuID FROM tbl_PaintKK"))
        Assert.Equal(32400, g_PaintKs.Paint_Sum)
    End Sub

    <Fact>
    Public Sub ExtraIndexOfTwoToneDoorSashWaxAndBoothGoesIntoTheBaseSum()
        Ui.Run(Sub()
                   ' The handler is set up before mnuFuka is clicked, because the dialog is shown
                   ' from inside that click.
                   Ui.WhenShown(Of DranoRix.dlgFukasisu)(Sub(d)
                                                             d.cbo2TMaisu.SelectedIndex = 2
                                                             d.cboDoorSMaisu.SelectedIndex = 2
                                                             d.txtWaxMaisu.Text = "3"
                                                             d.chkBooth.Checked = True
                                                             ' The extras add up as 1.20 two-tone + 0.60 door
                                                             ' sash + 0.90 wax + 1.00 booth = 3.70, and 3.70 ×
                                                             ' 8,000 = 29,600; the two-tone part alone is 1.20 ×
                                                             ' 8,000 = 9,600.
                                                             Assert.Equal({"1.20", "9,600", "3.70", "29,600"}, {d.lbl2TSisu.Text, d.lbl2TKingaku.Text, d.lblSisuSyoukei.Text, d.lblSyoukeiKingaku.Text})
                                                             d.Button1.PerformClick()
                                                         End Sub)
                   Ui.Activate(m)
                   p.mnuFuka.PerformClick()
                   ' Label35 becomes 9,600 + 29,600 = 39,200, and material follows as 39,200 ×
                   ' 0.35 = 13,720.
                   Assert.Equal({"3.70", "29,600", "39,200", "13,720"}, {p.lblFukasisuSum.Text, p.lblFukaKingakuSum.Text, p.Label35.Text, p.Label34.Text})
               End Sub)
        CloseAndSave()

        ' Each extra keeps its count and index. The booth check box is stored as -1, which is VB's
        ' value for True.
        Assert.Equal("2ﾄｰﾝ|2|1.2|2|0.6|3|0.9|-1|1.0|3.7|39200", Mitsumori("SELECT [2T_Syurui], [2T_Maisu], [2T_FS], DSS_Maisu, DSS_FS, Bwax_Maisu, Bwax_FS, Both_Bln, Both_FS, FS_Ssum, KK_Ssum FROM tbl_PaintKK"))
    End Sub

    <Fact>
    Public Sub InnerPanelButtonFillsTheLineWithItsIndexAndLabour()
        Ui.Run(Sub()
                   Ui.WhenShown(Of DranoRix.dlgNaiban)(Sub(d)
                                                           ' For the front door inner panel the dialog offers
                                                           ' the index 1.5 on btn3.
                                                           Assert.Equal({"フロントドア 内板", "1.5"}, {d.lbl7.Text, d.btn3.Text})
                                                           d.btn3.PerformClick()
                                                       End Sub)
                   Ui.Activate(m)
                   p.mnuNaiban.PerformClick()
                   ' Labour is 1.5 × 8,000 = 12,000 and material is 12,000 × 0.35 = 4,200; PID
                   ' 20000030 comes from the dialog.
                   Assert.Equal({"20000030", "フロントドア 内板", "1.50", "12,000", "4,200"}, {p.lblPBNo.Text, p.txtBuhinName.Text, p.txtPSisu.Text, p.txtPKotin.Text, p.txtPZairyo.Text})
                   p.btnAdd.PerformClick()
                   Assert.Equal(20000030, p.DsPaint1.tbl_PaintSS(0).PID)
                   Assert.Equal("12,000", p.Label36.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BumperWithSeparateToningIsSavedWithItsColour()
        Ui.Run(Sub()
                   Ui.WhenShown(Of DranoRix.dlgBampa)(Sub(d)
                                                          ' 打ち始めの符号や文字は 0 として扱う
                                                          d.txtFrSisu.Text = "-" : d.txtRrKoutin.Text = "-" : d.txtBSisu.Text = "a"
                                                          ' 新品・普通・メタリック・一色 3.20 + 標準 0.50 + 絞 0.30
                                                          d.lstFrBampa.SelectedIndex = 1
                                                          d.rdoFrHyoujyun.Checked = True
                                                          d.rdoFr1P.Checked = True
                                                          d.rdoFrSiboAri.Checked = True
                                                          d.CheckBox1.Checked = True
                                                          d.ListBox3.SelectedIndex = 1
                                                          ' Front bumper: 3.20 + 0.50 + 0.30 = 4.00, and 4.00
                                                          ' × 8,000 = 32,000. Separate toning: 0.50 × 8,000 =
                                                          ' 4,000. Totals: 4.50 and 36,000.
                                                          Assert.Equal({"4.00", "32,000", "4,000", "4.50", "36,000"}, {d.txtFrSisu.Text, d.txtFrKoutin.Text, d.txtBKoutin.Text, d.Label16.Text, d.Label14.Text})
                                                          d.btnOK.PerformClick()
                                                      End Sub)
                   Ui.Activate(m)
                   p.mnuBampa.PerformClick()
                   Assert.Equal("36,000", p.Label29.Text)
               End Sub)
        CloseAndSave()

        ' Choices are stored as indices, and the separate-toning check as -1. The toning colour is
        ' kept both as text and as list index 1.
        Assert.Equal("2601011200|新品|2|1|1|4.0|32000|-1|メタリック|1|0.5|4000|4.5|36000", Mitsumori("SELECT PampaNo, FrBampaSyuri, FrBampaKeijyou, FrBampaColor, FrBampaSibori, FrBampaSisu, FrBampaKoutin, BampaBetuChyousyoku, BetuChosyoku_Color, BetuChosyoku_ColorIdx, BetuChyousyoku_Sisu, BetuChyousyoku_Koutin, BampaSisu_Sum, BampaKoutin_Sum FROM tbl_Bampa"))
        Assert.Equal("メタリック", g_BampaPaint.BetuChosyoku_Color)
    End Sub

    <Fact>
    Public Sub NonNumericIndexGivesNoLabourAndNoLine()
        Ui.Run(Sub()
                   ' An index that does not parse leaves labour blank. Add then creates no row,
                   ' and the labour total stays empty.
                   Panel(0, 1, "abc")
                   Assert.Equal("", p.txtPKotin.Text)
                   p.btnAdd.PerformClick()
                   Assert.Equal(0, p.DsPaint1.tbl_PaintSS.Count)
                   Assert.Equal("", p.Label36.Text)
               End Sub)
    End Sub

End Class
