Imports System.IO
Imports System.Windows.Forms
Imports DranoRix
Imports Xunit

' 002 の作業作成 (frmSakusei): 部品・工賃の行、板金指数 (dlgBankin)、工賃レート (dlgRate)、CSV 取込
Public Class SakuseiTests
    Implements IDisposable

    Private ReadOnly m_dir As String
    Private m As frmMain
    Private f As frmSakusei

    ' 新規見積を作り、顧客の車両 (トヨタ・乗用車) を選んだところで、メニューから作業作成を開く
    Public Sub New()
        m_dir = TestData.Folder002()
        Ui.Run(Sub()
                   m = New frmMain
                   m.Show() : Ui.Activate(m)
                   m.mnuNew.PerformClick()
                   ' RRate 8,000 is the labour rate behind the figures below, e.g. 1.5 × 8,000 =
                   ' 12,000.
                   g_Denpyo.DNo = "2601151030"
                   g_Denpyo.RRate = 8000 : g_Denpyo.PRate = 7000
                   g_Denpyo.fKeta = 0 : g_Denpyo.fRound = 0
                   g_Kokyaku.dat_Maka = "Toyota" : g_Kokyaku.dat_Syasyu = "M_TS"
                   m.mnuSagyo.PerformClick()
                   ' Single throws unless exactly one work form is open.
                   f = m.MdiChildren.OfType(Of frmSakusei)().Single()
                   Ui.Pump()
               End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub() m.Dispose())
    End Sub

    Private Function Saved() As String
        Return TestData.Sqlite(Path.Combine(m_dir, "FilDN", "CP_NewFile.mdb"),
                               "SELECT BBNo, BBNo_A, BBNo_B, Bbui, BSBui, BSG, BuhinBG, Btnka, Bkosu, Buhin, BSisu, Bktin FROM Tbl_BKN_SS;")
    End Function

    <Fact>
    Public Sub PartPickedByCategoryAndKindIsAddedWithItsLabourAndSaved()
        Dim messages As New List(Of String)
        Ui.Run(Sub()
                   f.lstBunrui.SelectedIndex = 0      ' フロント
                   f.lstKubn.SelectedIndex = 0        ' フロントバンパー
                   f.lstBuhin.SelectedIndex = 0       ' フロントバンパーカバー
                   f.ListBox1.SelectedIndex = 0       ' 右
                   f.ListBox2.SelectedIndex = 0       ' 取替
                   ' Unit price 15,000 × 2 = 30,000. Focusing TextBox5 and then TextBox6 turns the
                   ' index 1.5 into labour 12,000.
                   f.TextBox3.Text = "15000" : f.TextBox4.Text = "2"
                   f.TextBox5.Focus() : f.TextBox5.Text = "1.5"
                   f.TextBox6.Focus()
                   f.btnAdd.PerformClick()
                   ' Label15 is parts 30,000, Label17 is labour 12,000, and Label19 is their sum,
                   ' 42,000.
                   Assert.Equal({"30,000", "12,000", "42,000"}, {f.Label15.Text, f.Label17.Text, f.Label19.Text})
                   Assert.Equal(1, f.DG2.VisibleRowCount)
                   Ui.AnswerMessage(messages, DialogResult.Yes)
                   f.mnuS_Exit.PerformClick()
               End Sub)
        Assert.Equal({"データが変更されております。保存しますか？"}, messages)
        ' The saved row holds the chosen side and work kind, price 15,000, quantity 2, parts
        ' 30,000, index 1.5 and labour 12,000.
        Assert.Equal("101001|1010|1|右|フロントバンパーカバー|取替||15000|2|30000|1.5|12000", Saved())
    End Sub

    <Fact>
    Public Sub SheetMetalIndexFromDlgBankinGivesItsLabourAtTheLabourRate()
        Ui.Run(Sub()
                   ' Index 3 picks sheet-metal work before the index dialog is opened.
                   f.ListBox2.SelectedIndex = 3       ' 板金
                   Ui.WhenShown(Of dlgBankin)(Sub(d)
                                                  d.txtTate.Text = "25" : d.txtYoko.Text = "30"
                                                  ' The dialog multiplies 25 by 30 and Button2 returns
                                                  ' the result. The form then shows the area text,
                                                  ' index 1.69 and labour 1.69 × 8,000 = 13,520.
                                                  d.btnKakezan.PerformClick()
                                                  d.Button2.PerformClick()
                                              End Sub)
                   f.mnuBankinsisu.PerformClick()
                   Assert.Equal({"8 d㎡　( B )", "1.69", "13,520"}, {f.TextBox2.Text, f.TextBox5.Text, f.TextBox6.Text})
                   ' 手で打った工賃は残り、指数が消える
                   f.TextBox6.Focus() : f.TextBox6.Text = "9000"
                   f.TextBox3.Focus()
                   Assert.Equal({"", "9,000"}, {f.TextBox5.Text, f.TextBox6.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub RateIsAskedWhenZeroStartingFromTheMasterRate()
        Dim shown As String = Nothing
        Ui.Run(Sub()
                   ' With the rate at 0, typing an index opens dlgRate, which starts from the
                   ' master rate 8000. The entered 7500 becomes RRate, and the index box is
                   ' cleared.
                   g_Denpyo.RRate = 0
                   Ui.WhenShown(Of dlgRate)(Sub(d)
                                                shown = d.txtRate.Text
                                                d.txtRate.Text = "7500"
                                                d.btnOK.PerformClick()
                                            End Sub)
                   f.TextBox5.Text = "1"
               End Sub)
        Assert.Equal("8000", shown)
        Assert.Equal(7500, g_Denpyo.RRate)
        Assert.Equal("", Ui.Get(Function() f.TextBox5.Text))
    End Sub

    <Fact>
    Public Sub CsvLineIsImportedAsAWorkLine()
        Dim csv As String = Path.Combine(m_dir, "Tmp", "import.csv")
        ' The index 1.2 on this line becomes labour 1.2 × 8,000 = 9,600 once it is imported.
        File.WriteAllText(csv, "1,,,,,,,,,,作業,,フロントバンパー脱着,1.2,,")
        Ui.Run(Sub()
                   ' The open-file dialog is recognised by its title. The first control whose
                   ' exact type is ComboBox and whose style is DropDown gets the CSV path, and the
                   ' accept button confirms it.
                   Ui.WhenShown(Function(d) d.Text = "開くファイルを選択してください",
                                Sub(d)
                                    AllControls(d).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = csv
                                    CType(d.AcceptButton, Button).PerformClick()
                                End Sub)
                   f.MenuItem1.PerformClick()
                   Assert.Equal("9,600", f.Label17.Text)
                   Ui.AnswerMessage(New List(Of String), DialogResult.Yes)
                   f.mnuS_Exit.PerformClick()
               End Sub)
        ' BBNo is the current year followed by 01, and BBNo_A holds the year, so the expected row
        ' is built from Today.
        Assert.Equal(Today.Year & "01|" & Today.Year & "|1||フロントバンパー脱着|作業||||0|1.2|9600", Saved())
    End Sub

    <Fact>
    Public Sub NonNumericQuantityIsWipedAndNoPartCostIsComputed()
        Ui.Run(Sub()
                   f.TextBox3.Text = "1000"
                   f.TextBox4.Text = "2"
                   Assert.Equal("2,000", f.Label14.Text)
                   ' A non-numeric quantity is cleared, together with the parts amount in Label14.
                   f.TextBox4.Text = "2個"
                   Assert.Equal({"", ""}, {f.TextBox4.Text, f.Label14.Text})
                   f.mnuS_Exit.PerformClick()     ' 分類を選ばずに閉じる
                   ' No save question is answered here, and the form is still disposed.
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    ''' <summary>
    ''' Flattens the control tree depth-first, each parent before its children, so controls nested
    ''' inside panels can be searched.
    ''' </summary>
    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

End Class
