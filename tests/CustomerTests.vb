Imports System.IO
Imports System.Reflection
Imports DranoRix
Imports Xunit

' 002 の顧客: 顧客情報 (frmKokyaku)、郵便番号検索 (frmZip)、選択ダイアログ、顧客データ変換 (dlgKDInp)
Public Class CustomerTests
    Implements IDisposable

    ''' <summary>
    ''' Set only by Open or by the import test; Dispose uses this to decide whether there is a main
    ''' form to close.
    ''' </summary>
    Private m As frmMain
    ''' <summary>
    ''' Taken from the MDI children right after the menu click, so any other open child would break
    ''' the cast.
    ''' </summary>
    Private k As frmKokyaku
    ''' <summary>
    ''' Texts of answered message boxes in the order they appeared; tests compare the whole list
    ''' after Ui.Run returns.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)

    ''' <summary>
    ''' The two customers seeded here fix the numbers the tests expect: customer 1 is a person
    ''' (KKubun 0) with vehicles 1 and 2, and customer 2 is a company (KKubun -1) with vehicle 3. A
    ''' new customer therefore gets KNo 3 and a new vehicle SNo 4.
    ''' </summary>
    Public Sub New()
        TestData.Folder002()
        g_Kokyaku = Nothing
        ' Vehicle 2 carries dat_Syasyu M_TT and vehicle 3 carries M_TK; the first test expects the
        ' form to show them as トラック・バン and 軽自動車.
        Db("INSERT INTO Kokyaku_Jyouhou (KNo, Namae, Post, TEL, KKubun) VALUES (1, '山田太郎', '102-0072', '03-1111-2222', 0);" &
           "INSERT INTO Kokyaku_Jyouhou (KNo, KaisyaN, KaisyaFAX, KaisyaCell, KKubun) VALUES (2, '鈴木商事', '03-3333-4444', '090-5555-6666', -1);" &
           "INSERT INTO Kokyaku_Syaryou (SNo, KNo, Touroku, Syamei, Meka, IroSyurui, dat_Maka, dat_Syasyu, Syonendo) VALUES " &
           "(1, 1, '品川300あ1234', 'ノート', '日産', 'ソリッド', 'Nissan', 'M_TS', NULL), (2, 1, '練馬500い5678', 'デミオ', 'マツダ', 'メタリック', 'Toyota', 'M_TT', '平成20年04月'), (3, 2, '足立400う1', 'ハイエース', 'トヨタ', 'ソリッド', 'Toyota', 'M_TK', NULL);")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forms live on the UI thread, so disposing must also run through Ui.Run.
        If m IsNot Nothing Then Ui.Run(Sub() m.Dispose())
    End Sub

    Private Function Db(ByVal sql As String) As String
        ' The result joins columns with "|" and rows with a line feed, as the asserts with
        ' Replace(vbLf, "|") rely on.
        Return TestData.Sqlite("DataDN/KokyakuDB.mdb", sql)
    End Function

    ' 設定 → 顧客情報 → 表示 (UI スレッドから呼ぶ)
    Private Sub Open()
        m = New frmMain
        m.Show()
        Ui.Activate(m)
        m.mnuKokyakuDat.PerformClick()
        k = CType(m.MdiChildren(0), frmKokyaku)
    End Sub

    ' 利用者の操作で起きるイベント (DoubleClick, GotFocus, Validated) を起こす
    Private Sub Raise(ByVal c As Control, ByVal name As String)
        ' Calls the protected Control.On<name> method so that the form's own handlers run as for a
        ' user action; name must match an On-method that takes EventArgs, e.g. "DoubleClick" runs
        ' OnDoubleClick.
        GetType(Control).GetMethod("On" & name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' OK を押して、確認に「はい」と答える (answerNext のときは続くメッセージにも答える)
    Private Sub Save(Optional ByVal answerNext As Boolean = False)
        ' With answerNext, the first message box is recorded and answered Yes, and its handler
        ' then arms the next answer, so an error after the confirmation is recorded too.
        If answerNext Then
            Ui.WhenShown(Function(f) f.GetType().Name = "MessageBoxForm",
                         Sub(f)
                             messages.Add(Ui.MessageText(f))
                             f.DialogResult = DialogResult.Yes
                             Ui.AnswerMessage(messages)
                         End Sub)
        Else
            Ui.AnswerMessage(messages, DialogResult.Yes)
        End If
        ' The answer must be armed before this click, because the confirmation box blocks until it
        ' is closed.
        k.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub ListsPersonsOrCompaniesAndShowsTheChosenVehicle()
        ' 同名のお客様 (登録番号のない車両が先)
        Db("INSERT INTO Kokyaku_Jyouhou (KNo, Namae, KKubun) VALUES (3, '山田太郎', 0);" &
           "INSERT INTO Kokyaku_Syaryou (SNo, KNo, Touroku, Syamei) VALUES (4, 3, NULL, 'フィット'), (5, 3, '所沢300え9', 'ヴィッツ');")
        ' The second 山田太郎 (KNo 3) is listed after KNo 1, and only the first customer's
        ' registration numbers show at first.
        Ui.Run(Sub()
                   Open()
                   Assert.Equal({"山田太郎", "山田太郎"}, k.lstKokyakuN.Items.Cast(Of String)())
                   Assert.Equal({"品川300あ1234", "練馬500い5678"}, k.lstSaryoNo.Items.Cast(Of String)())
                   ' Index 1 is SNo 2, whose M_TT shows as トラック・バン.
                   k.lstSaryoNo.SelectedIndex = 1
                   Assert.Equal({"デミオ", "2", "トラック・バン"}, {k.Label93.Text, k.lblSNo.Text, k.lblDatSyasyu.Text})
                   ' Selecting customer 3 reloads the vehicles; the one with NULL Touroku is
                   ' listed as 記入なし, ahead of the numbered one.
                   k.lstKokyakuN.SelectedIndex = 1
                   Assert.Equal("3", k.lblKNo.Text)
                   Assert.Equal({"記入なし", "所沢300え9"}, k.lstSaryoNo.Items.Cast(Of String)())
                   ' Switching to company names lists only customer 2 and shows its vehicle 3,
                   ' with KKubun -1 shown as 会社 and M_TK as 軽自動車.
                   k.rdoKaisyaN.Checked = True
                   Assert.Equal({"鈴木商事"}, k.lstKokyakuN.Items.Cast(Of String)())
                   Assert.Equal({"2", "会社", "ハイエース", "軽自動車", "090-5555-6666"}, {k.lblKNo.Text, k.lblKubun.Text, k.Label93.Text, k.lblDatSyasyu.Text, k.lblKCell.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub NewCustomerWithAVehicleTakesPlaceMakerAndExpiryFromThePickDialogs()
        Ui.Run(Sub()
                   Open()
                   ' MenuItem3 starts a new, empty customer; the same click begins the other "new
                   ' customer" tests below.
                   k.MenuItem3.PerformClick()
                   k.txtName.Text = "佐藤花子"
                   ' Each handler is registered before the DoubleClick that opens its dialog; the
                   ' place and the three fields make the stored 横浜300さ12.
                   Ui.WhenShown(Of dlgTouroku)(Sub(d)
                                                   d.lstTouroku.SelectedItem = "横浜"
                                                   d.txt1.Text = "300" : d.txt2.Text = "さ" : d.txt3.Text = "12"
                                                   d.Button1.PerformClick()
                                               End Sub)
                   Raise(k.txtTouroku, "DoubleClick") : Raise(k.txtTouroku, "GotFocus")
                   Ui.WhenShown(Of dlgMaker)(Sub(d)
                                                 d.lstMaker.SelectedItem = "ホンダ"
                                                 d.btnOK.PerformClick()
                                             End Sub)
                   Raise(k.txtMakar, "DoubleClick") : Raise(k.txtMakar, "GotFocus")
                   Ui.WhenShown(Of dlgDate)(Sub(d)
                                                d.MonthCalendar1.SetDate(#3/15/2027#)
                                                d.Button2.PerformClick()
                                            End Sub)
                   Raise(k.txtYuko, "DoubleClick") : Raise(k.txtYuko, "GotFocus")
                   Ui.AnswerMessage(messages)
                   k.txtSyonen.Text = "ab" : Raise(k.txtSyonen, "Leave")
                   ' Year 20 and month 04 end up stored as 平成20年04月.
                   k.txtSyonen.Text = "20" : k.TextBox1.Text = "04" : Raise(k.txtSyonen, "Validated")
                   k.cboKokino.SelectedIndex = 2 : k.cboKokino.SelectionLength = 0 ' 選んだ後、欄の文字は選択されていない
                   Save()
                   Assert.Equal("佐藤花子", k.lstKokyakuN.SelectedItem)
               End Sub)
        Assert.Equal({"入力値が違います。", "顧客データを追加しますか？"}, messages)
        ' KNo 3 and SNo 4 are one past the seeded highest numbers; the maker ホンダ is stored as
        ' Honda, and the expiry date is stored as text with a midnight time.
        Assert.Equal("3|佐藤花子|0", Db("SELECT CAST(KNo AS INT), Namae, KKubun FROM Kokyaku_Jyouhou WHERE KNo = 3;"))
        Assert.Equal("4|3|横浜300さ12|ホンダ|Honda|M_TS|S01|平成20年04月|2027-03-15 00:00:00|撥水クリア",
                     Db("SELECT CAST(SNo AS INT), CAST(KNo AS INT), Touroku, Meka, dat_Maka, dat_Syasyu, sD_SyaryouID, Syonendo, Yuko, Koukinou FROM Kokyaku_Syaryou WHERE SNo = 4;"))
    End Sub

    <Fact>
    Public Sub CustomerAndVehicleJustAddedAreEditedAndShown()
        Ui.Run(Sub()
                   Open()
                   k.MenuItem3.PerformClick()
                   k.txtName.Text = "佐藤花子"
                   k.txtTouroku.Text = "品川1"
                   ' The first save adds customer 3 together with its vehicle; MenuItem4 then
                   ' reopens that customer for editing.
                   Save()
                   k.MenuItem4.PerformClick()
                   Assert.Equal("佐藤花子", k.txtName.Text)
                   k.txtTEL.Text = "045-000-1111"
                   Save()
                   ' 保存に失敗したら知らせる
                   k.MenuItem4.PerformClick()
                   ' Renaming the table makes the next save fail, so Save(answerNext:=True)
                   ' records the confirmation and the failure message; with the two earlier
                   ' confirmations that makes 4.
                   Db("ALTER TABLE Kokyaku_Jyouhou RENAME TO kj;")
                   Save(answerNext:=True)
                   ' Renamed back at once, so the vehicle save below finds the table again.
                   Db("ALTER TABLE kj RENAME TO Kokyaku_Jyouhou;")
                   Assert.Equal(4, messages.Count)
                   ' MenuItem8 edits the vehicle; the vehicle added with the customer must still
                   ' be the one shown.
                   k.MenuItem8.PerformClick()
                   Assert.Equal("品川1", k.txtTouroku.Text)
                   k.txtKataSitei.Text = "12345"
                   Save()
                   Assert.Equal({"佐藤花子", "045-000-1111", "品川1", "12345"}, {k.lblKName.Text, k.Label44.Text, k.Label78.Text, k.Label86.Text})
               End Sub)
        ' Saving the vehicle also updates the chosen customer held in g_Kokyaku.
        Assert.Equal("12345", g_Kokyaku.KataSitei)
        ' The subquery puts the vehicle's SNo and KataSitei on the same row as the customer's TEL,
        ' so one string checks both tables.
        Assert.Equal("3|045-000-1111|4|12345", Db("SELECT CAST(KNo AS INT), TEL, (SELECT CAST(SNo AS INT) || '|' || KataSitei FROM Kokyaku_Syaryou WHERE KNo = 3) FROM Kokyaku_Jyouhou WHERE KNo = 3;"))
    End Sub

    <Fact>
    Public Sub DeletedCustomerTakesItsVehiclesAlong()
        Ui.Run(Sub()
                   Open()
                   Ui.AnswerMessage(messages, DialogResult.Yes)
                   ' Deletes the shown customer 1; the person list becomes empty because customer
                   ' 2 is a company.
                   k.MenuItem9.PerformClick()
                   Assert.Empty(k.lstKokyakuN.Items)
               End Sub)
        Assert.Equal({"顧客データを削除しますか？"}, messages)
        ' Vehicles 1 and 2 go with customer 1, and only vehicle 3 of customer 2 remains.
        Assert.Equal("2|3", Db("SELECT CAST(KNo AS INT) FROM Kokyaku_Jyouhou; SELECT group_concat(CAST(SNo AS INT)) FROM Kokyaku_Syaryou;").Replace(vbLf, "|"))
    End Sub

    <Fact>
    Public Sub VehicleEditShowsTheStoredShapeAndAnAddedVehicleTakesTheNextNumber()
        TestData.Sqlite("DataDN/PartDB.mdb", "DELETE FROM M_Syasyu WHERE SNo = 3;")
        Ui.Run(Sub()
                   Open()
                   k.lstSaryoNo.SelectedIndex = 1
                   k.MenuItem8.PerformClick()
                   ' The stored 平成20年04月 is split back into era, year and month for editing.
                   Assert.Equal({"平成", "20", "04", "トラック・バン"}, {k.lstNengo.Text, k.txtSyonen.Text, k.TextBox1.Text, k.cboDatSyasyu.Text})
                   k.Button2.PerformClick()
                   ' MenuItem7 adds a vehicle to the shown customer 1, so it becomes that
                   ' customer's third entry.
                   k.MenuItem7.PerformClick()
                   k.txtTouroku.Text = "多摩100え7"
                   Save()
                   Assert.Equal("多摩100え7", k.lstSaryoNo.Items(2))
               End Sub)
        ' The new vehicle, with no first-registration year entered, gets an empty Syonendo
        ' together with Toyota, M_TS and S01.
        Assert.Equal("4|1||Toyota|M_TS|S01", Db("SELECT CAST(SNo AS INT), CAST(KNo AS INT), Syonendo, dat_Maka, dat_Syasyu, sD_SyaryouID FROM Kokyaku_Syaryou WHERE SNo = 4;"))
    End Sub

    <Fact>
    Public Sub VehicleIsDeletedByTheButtonOrTheMenu()
        Ui.Run(Sub()
                   Open()
                   Ui.AnswerMessage(messages, DialogResult.Yes)
                   ' The button deletes the selected first vehicle (SNo 1), and MenuItem11 then
                   ' deletes the one left (SNo 2); vehicle 3 of customer 2 is untouched.
                   k.btnCarDel.PerformClick()
                   Assert.Equal({"練馬500い5678"}, k.lstSaryoNo.Items.Cast(Of String)())
                   Ui.AnswerMessage(messages, DialogResult.Yes)
                   k.MenuItem11.PerformClick()
                   Assert.Empty(k.lstSaryoNo.Items)
               End Sub)
        Assert.Equal("3", Db("SELECT group_concat(CAST(SNo AS INT)) FROM Kokyaku_Syaryou;"))
    End Sub

    <Fact>
    Public Sub PostcodeSearchAndAddressBrowseWriteTheAddressBack()
        Ui.Run(Sub()
                   Open()
                   k.MenuItem3.PerformClick()
                   ' Searching 102-0072 and choosing the first hit writes the postcode and 千代田区飯田橋
                   ' back to the home address fields.
                   Ui.WhenShown(Of frmZip)(Sub(z)
                                               z.txtP1.Text = "102" : z.txtP2.Text = "0072"
                                               z.btnKensaku1.PerformClick()
                                               z.lstKekka1.SelectedIndex = 0
                                               z.Button1.PerformClick()
                                           End Sub)
                   k.Button3.PerformClick()
                   Assert.Equal({"102-0072", "千代田区飯田橋"}, {k.txtPost.Text, k.txtJyusyo1.Text})
                   ' The main form is activated again before the second dialog, which Button4
                   ' opens for the company address fields.
                   Ui.Activate(m)
                   Ui.WhenShown(Of frmZip)(Sub(z)
                                               z.chkTDFKen.Checked = True
                                               ' 住所→郵便番号 はプログラムのフォルダーの FilDN\zipsrch.mdb を読む
                                               GetType(frmZip).GetField("cnString", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(z, "Data Source=" & Path.GetFullPath("FilDN/zipsrch.mdb"))
                                               z.TabControl1.SelectedIndex = 1
                                               z.lstKenmei.SelectedItem = "神奈川県"
                                               z.lstChoson.SelectedItem = "横浜市西区"
                                               z.lstIkimei.SelectedItem = "北幸"
                                               z.Button1.PerformClick()
                                           End Sub)
                   k.Button4.PerformClick()
                   ' Browsing by prefecture, city and area writes 220-0004 and the full address
                   ' into the company fields.
                   Assert.Equal({"220-0004", "神奈川県横浜市西区北幸"}, {k.txtKPost.Text, k.txtKJyusyo1.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingWithTheShownCustomerMakesItTheEstimatesCustomer()
        Ui.Run(Sub()
                   Open()
                   k.lstSaryoNo.SelectedIndex = 1
                   Ui.AnswerMessage(messages, DialogResult.Yes)
                   ' Answering Yes when closing copies the shown customer and the selected vehicle
                   ' SNo 2 into g_Kokyaku; メタリック comes back with IroID P02.
                   k.mnuKokyakuExit.PerformClick()
                   Assert.True(k.IsDisposed)
               End Sub)
        Assert.Equal({"現在表示している顧客データを選択しますか？"}, messages)
        With g_Kokyaku
            Assert.Equal({"1", "山田太郎", "102-0072", "2", "練馬500い5678", "デミオ", "メタリック", "P02", "Toyota", "M_TT"},
                         {CStr(.KNo), .Name, .Post, CStr(.SNo), .Touroku, .Syamei, .IroSyurui, .IroID, .dat_Maka, .dat_Syasyu})
        End With
    End Sub

    <Fact>
    Public Sub OlderCustomerFileIsImported()
        ' Both tables are emptied so that only the imported rows remain.
        Db("DELETE FROM Kokyaku_Syaryou; DELETE FROM Kokyaku_Jyouhou;")
        ' The older file is built from the program's own schema script, with rows in older shapes:
        ' a full date in Syonendo, a Japanese maker name and short KataSitei and Ruibetu values.
        Dim old As String = Path.Combine(Directory.GetCurrentDirectory(), "V1", "KokyakuDB.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(old))
        TestData.Sqlite(old, File.ReadAllText(Path.Combine(TestData.Root, "002_DranoRix/src/DataDN/KokyakuDB.sql")) &
            "INSERT INTO Kokyaku_Jyouhou (KNo, Namae, KKubun) VALUES (7, '佐藤一郎', 0);" &
            "INSERT INTO Kokyaku_Syaryou (SNo, KNo, Syonendo, Meka, Touroku, KataSitei, Ruibetu, Yuko) VALUES " &
            "(5, 7, '2003/04/15 0:00:00', '日産', '横浜500あ1', '123', '45', '2027-05-01 00:00:00'), (6, 7, '2010/07/01', 'マツダ', NULL, NULL, NULL, NULL);")
        ' 車両の表がないファイル: 取り込めたお客様は残し、失敗を知らせて閉じる
        Dim noCars As String = Path.Combine(Directory.GetCurrentDirectory(), "Pro", "KokyakuDB.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(noCars))
        TestData.Sqlite(noCars, File.ReadAllText(Path.Combine(TestData.Root, "002_DranoRix/src/DataDN/KokyakuDB.sql")) &
            "DROP TABLE Kokyaku_Syaryou; INSERT INTO Kokyaku_Jyouhou (KNo, Namae, KKubun) VALUES (8, '高橋次郎', 0);")
        Ui.Run(Sub()
                   m = New frmMain
                   m.Show()
                   Ui.Activate(m)
                   Assert.True(m.mnuKDInp.Enabled)
                   ' Armed only once, and Assert.Single shows that only one message appears over
                   ' both imports.
                   Ui.AnswerMessage(messages)
                   For Each f As String In {old, noCars}
                       Ui.WhenShown(Of dlgKDInp)(Sub(d)
                                                     d.txt1.Text = f
                                                     d.btnExc.PerformClick()
                                                 End Sub)
                       Ui.Activate(m)
                       ' Each pass arms the dialog handler before clicking the menu, because the
                       ' dialog blocks until Exec is pressed.
                       m.mnuKDInp.PerformClick()
                   Next
               End Sub)
        Assert.Single(messages)
        ' Customer numbers are kept from the files, and customer 8 is imported even though its
        ' file has no vehicle table.
        Assert.Equal("7|佐藤一郎" & vbLf & "8|高橋次郎", Db("SELECT CAST(KNo AS INT), Namae FROM Kokyaku_Jyouhou ORDER BY KNo;"))
        ' '2003/04/15 0:00:00' becomes 2003/04, '123' becomes 00123, '45' becomes 0045 and 日産
        ' becomes Nissan; the NULL registration of vehicle 6 comes out as its own number, 6.
        Assert.Equal("5|7|2003/04|横浜500あ1|00123|0045|Nissan|M_TS|2027-05-01 00:00:00" & vbLf & "6|7|2010/07|6|||Toyota|M_TS|",
                     Db("SELECT CAST(SNo AS INT), CAST(KNo AS INT), Syonendo, Touroku, KataSitei, Ruibetu, dat_Maka, dat_Syasyu, CASE WHEN SNo = 5 THEN Yuko END FROM Kokyaku_Syaryou ORDER BY SNo;"))
        ' The import must leave nothing behind in the Tmp folder.
        Assert.Empty(Directory.GetFiles("Tmp"))
    End Sub

    <Fact>
    Public Sub CustomerWithNoNameIsRefusedAndItsVehicleNotSaved()
        Ui.Run(Sub()
                   Open()
                   k.MenuItem3.PerformClick()
                   k.txtTouroku.Text = "品川1"
                   Save(answerNext:=True)
               End Sub)
        ' The confirmation comes first and the refusal after it, and both counts stay at the
        ' seeded 2 and 3.
        Assert.Equal({"顧客データを追加しますか？", "個人名と会社名が入力されておりません。"}, messages)
        Assert.Equal("2|3", Db("SELECT count(*) FROM Kokyaku_Jyouhou; SELECT count(*) FROM Kokyaku_Syaryou;").Replace(vbLf, "|"))
    End Sub

    <Fact>
    Public Sub IncompletePostcodeIsNotSearched()
        Dim searched As String = Nothing
        Ui.Run(Sub()
                   Open()
                   k.MenuItem3.PerformClick()
                   Ui.WhenShown(Of frmZip)(Sub(z)
                                               z.txtP1.Text = "102"
                                               z.btnKensaku1.PerformClick()
                                               ' With only the first three digits entered, no
                                               ' search runs and the result label stays empty;
                                               ' Button2 closes the dialog without writing back.
                                               searched = z.lblP.Text
                                               z.Button2.PerformClick()
                                           End Sub)
                   k.Button3.PerformClick()
               End Sub)
        Assert.Equal("", searched)
    End Sub

End Class
