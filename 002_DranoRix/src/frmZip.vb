' Looks up Japanese postal codes in two directions and hands the chosen address and code back to a
' frmKokyaku instance. On the first tab, a 3-digit and a 4-digit part are joined and queried
' through adapters borrowed from the active frmMain, filling two parallel lists with kanji and
' kana addresses. On the second tab, prefecture, city and town lists are filled one after another
' from a local Jet database, each selection narrowing the next query in stJyusyo1 until one code
' is shown. m_tbIndex records which tab is active so Button1 knows which controls hold the result.
' A named mutex taken in Load and released in Closed lets only one holder keep the dialog open.
Imports System.Data.OleDb

Public Class frmZip

   Public Sub New()
      MyBase.New()

      'この呼び出しは、Windows フォーム デザイナで必要です。
      InitializeComponent()

      'InitializeComponent() 呼び出しの後で初期化を追加します。

   End Sub
   ''' <summary>
   ''' Keeps the caller's frmKokyaku so Button1_Click writes the result into that form instead of
   ''' the new instance created by the field initializer.
   ''' </summary>
   Public Sub New(ByVal fK As frmKokyaku)
      MyBase.New()

      'この呼び出しは、Windows フォーム デザイナで必要です。
      InitializeComponent()
      'InitializeComponent() 呼び出しの後で初期化を追加します。
      frmK = fK
   End Sub

   ''' <summary>
   ''' The lookup database is expected at FilDN\zipsrch.mdb under the application's startup folder
   ''' and is opened through the Jet OLE DB provider; only the second tab's queries use this
   ''' connection string.
   ''' </summary>
   Private dr As String = System.Windows.Forms.Application.StartupPath
   Private fl As String = dr & "\FilDN\zipsrch.mdb"
   Private cnString As String = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & fl
   Private cn As New OleDbConnection()
   Private DaZip As OleDbDataAdapter
   Private DsZip As New DataSet("ZIPDATA")
   Private DtZip As DataTable
   Private m_Kenmei As String = g_SetKenmei
   ''' <summary>
   ''' Evaluated during construction, so it holds whichever form is active at that moment; the
   ''' zip-code search and the Load step both depend on its adapters.
   ''' </summary>
   Private frmM As frmMain = CType(ActiveForm, frmMain)
   Private frmK As New frmKokyaku
   ''' <summary>
   ''' 0 while the zip-code tab is active and 1 on the prefecture browsing tab; set in
   ''' TabControl1_SelectedIndexChanged and read by Button1_Click.
   ''' </summary>
   Private m_tbIndex As Short = 0
   Private mutex As System.Threading.Mutex

   Private Sub frmZip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      ' WaitOne(0) does not block. If another holder owns the named mutex, the form closes.
      mutex = New System.Threading.Mutex(False, "frmMitsumori")
      If Not mutex.WaitOne(0, False) Then
         mutex = Nothing
         Me.Close()
         Exit Sub
      End If


      Cursor = Cursors.WaitCursor
      ' The checkbox starts from the global setting and decides whether the prefecture name is
      ' prepended to every address built on either tab.
      chkTDFKen.Checked = g_flgTDFKen

      ' Clearing first keeps rows from piling up, because Fill appends to the data set.
      DsZipKen1.Clear()
      frmM.oleDaZipKen.Fill(DsZipKen1)
      Cursor = Cursors.Default
   End Sub
   Private Sub btnKensaku1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKensaku1.Click
      Dim Zip1 As String = Nothing
      Dim Adrs1 As String = Nothing
      Dim Adrs2 As String = Nothing
      Dim Adrs3 As String = Nothing
      Dim Adrs4 As String = Nothing
      Dim kenmei1 As String = Nothing
      Dim KenmeiK1 As String = Nothing
      Dim Choson1 As String = Nothing
      Dim CHosonK1 As String = Nothing
      Dim Ikimei1 As String = Nothing
      Dim IkimeiK1 As String = Nothing
      Dim KaKomentoKana As String = Nothing
      Dim KaKomento As String = Nothing
      Dim chkKana As Boolean = False
      Dim cnt As Integer = 0
      Cursor = Cursors.WaitCursor
      clr()
      ' Comparing a string with Nothing in VB treats Nothing as an empty string, so both parts
      ' must be non-empty before a search runs; e.g. "100" and "0001" give "1000001".
      If txtP1.Text <> Nothing Then
         Zip1 = txtP1.Text.Trim
         If txtP2.Text <> Nothing Then
            Zip1 = Zip1 & txtP2.Text.Trim
            lblP.Text = Zip1
         Else
            chkKana = True
         End If
      Else
         chkKana = True
      End If
      ' An incomplete code only beeps; clr() has already emptied the result lists.
      If chkKana = True Then
         Beep()
         Cursor = Cursors.Default
         Exit Sub
      End If
      DsZipMain1.Clear()
      frmM.oleDaZipMain.SelectCommand.CommandText = "SELECT ID, コメントカナ, コメント漢字, [地方自治体コード], " & _
         "市区町村名カタカナ, 市区町村名漢字, 新郵便番号, 町域名カタカナ, 町域名漢字, 都道府県名カタカナ, 都道府県名漢字 " & _
         "FROM ZIPDATA WHERE 新郵便番号 = ?"
      ' The adapter belongs to frmMain and is reused, so old parameters are removed before the
      ' single positional ? parameter is added.
      frmM.oleDaZipMain.SelectCommand.Parameters.Clear()
      frmM.oleDaZipMain.SelectCommand.Parameters.AddWithValue("新郵便番号", lblP.Text.Trim)

      frmM.oleDaZipMain.Fill(DsZipMain1)
      cnt = DsZipMain1.ZIPDATA.Count
      Dim x As Integer
      For x = 0 To cnt - 1
         Adrs1 = Nothing
         Adrs2 = Nothing
         ' Each column is read in its own Try because CStr on a DBNull value throws; a null column
         ' is simply skipped and the rest of the address is still built.
         If chkTDFKen.Checked = True Then
            Try
               kenmei1 = CStr(DsZipMain1.ZIPDATA.Rows(x).Item("都道府県名カタカナ"))
               Adrs1 = kenmei1
            Catch ex As Exception

            End Try
         Else
            kenmei1 = Nothing
         End If
         Try
            Choson1 = CStr(DsZipMain1.ZIPDATA.Rows(x).Item("市区町村名カタカナ"))
            Adrs1 = Adrs1 & Choson1
         Catch ex As Exception

         End Try
         Try
            Ikimei1 = CStr(DsZipMain1.ZIPDATA.Rows(x).Item("町域名カタカナ"))
            Adrs1 = Adrs1 & Ikimei1
         Catch ex As Exception

         End Try
         ' The "  …  " separator is appended only when the kana comment is not null, since the
         ' cast fails before the concatenation runs.
         Try
            KaKomentoKana = CStr(DsZipMain1.ZIPDATA.Rows(x).Item("コメントカナ"))
            Adrs1 = Adrs1 & "  …  " & KaKomentoKana
         Catch ex As Exception

         End Try
         If chkTDFKen.Checked = True Then
            Try
               KenmeiK1 = CStr(DsZipMain1.ZIPDATA.Rows(x).Item("都道府県名漢字"))
               Adrs2 = KenmeiK1
            Catch ex As Exception
            End Try
         Else
            KenmeiK1 = Nothing
         End If
         Try
            CHosonK1 = CStr(DsZipMain1.ZIPDATA.Rows(x).Item("市区町村名漢字"))
            Adrs2 = Adrs2 & CHosonK1
         Catch ex As Exception

         End Try
         Try
            IkimeiK1 = CStr(DsZipMain1.ZIPDATA.Rows(x).Item("町域名漢字"))
            Adrs2 = Adrs2 & IkimeiK1
         Catch ex As Exception

         End Try
         Try
            KaKomento = CStr(DsZipMain1.ZIPDATA.Rows(x).Item("コメント漢字"))
            Adrs2 = Adrs2 & "  …  " & KaKomento
         Catch ex As Exception

         End Try

         ' Kanji and kana strings are added at the same index in the two lists, which lets
         ' lstKekka1_SelectedIndexChanged select the matching kana line by index.
         lstKekka1.Items.Add(Adrs2)
         lstKekka2.Items.Add(Adrs1)
      Next
      Cursor = Cursors.Default
   End Sub
   ''' <summary>
   ''' Passing True also empties the zip-code inputs and lblP; a new search calls it without the
   ''' flag so the typed code is kept.
   ''' </summary>
   Private Sub clr(Optional ByVal flg As Boolean = False)
      If flg = True Then
         txtP1.Text = Nothing
         txtP2.Text = Nothing
         lblP.Text = Nothing
      End If

      lstKekka1.Items.Clear()
      lstKekka2.Items.Clear()

      txtJyusyo.Text = Nothing
      lblKana.Text = Nothing
      txtKana.Text = Nothing
   End Sub

   Private Sub lstKekka1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstKekka1.SelectedIndexChanged
      ' Clearing the list raises this event with no items, so the guard stops the lookup of a
      ' missing selection.
      If lstKekka1.Items.Count = 0 Then Exit Sub
      txtJyusyo.Text = CType(lstKekka1.SelectedItem, String)
      lstKekka2.SelectedIndex = lstKekka1.SelectedIndex
      lblKana.Text = CType(lstKekka2.SelectedItem, String)
   End Sub

   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
      ' 1 selects the frmKJyusyo/frmKPost pair and 2 the frmKKJyusyo/frmKKPost pair; any other
      ' value writes nothing and the form just closes.
      Select Case g_flgZipText
         Case 1 : If m_tbIndex = 0 Then
               frmK.frmKJyusyo = txtJyusyo.Text.Trim
               ' The typed parts are joined with a hyphen, e.g. "100" and "0001" become
               ' "100-0001"; on the browsing tab txtZipNo is already formatted this way.
               frmK.frmKPost = txtP1.Text.Trim & "-" & txtP2.Text.Trim
            ElseIf m_tbIndex = 1 Then
               frmK.frmKJyusyo = lblAdrs.Text.Trim
               frmK.frmKPost = txtZipNo.Text.Trim
            End If
         Case 2 : If m_tbIndex = 0 Then
               frmK.frmKKJyusyo = txtJyusyo.Text.Trim
               frmK.frmKKPost = txtP1.Text.Trim & "-" & txtP2.Text.Trim
            ElseIf m_tbIndex = 1 Then
               frmK.frmKKJyusyo = lblAdrs.Text.Trim
               frmK.frmKKPost = txtZipNo.Text.Trim
            End If
      End Select
      Me.Close()
   End Sub

   Private Sub frmZip_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
      ' The mutex is Nothing when Load failed to acquire it, so release happens only for the
      ' holder; it is released before being closed.
      If mutex IsNot Nothing Then
         mutex.ReleaseMutex()
         mutex.Close()
      End If
      cn.Dispose()
      Me.Dispose()
   End Sub

   Private Sub txtJyusyo_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJyusyo.DoubleClick
      If txtJyusyo.Text.Length > 0 Then
         txtJyusyo.SelectAll()
         txtJyusyo.Copy()
      End If
   End Sub

   Private Sub lblKana_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKana.DoubleClick
      If lblKana.Text.Length > 0 Then
         txtKana.Text = lblKana.Text
         txtKana.SelectAll()
         txtKana.Copy()
      End If

   End Sub

   Private Sub TrB_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrB.Scroll
      ' The trackbar value is treated as a percentage, e.g. 80 gives an opacity of 0.8, while the
      ' label shows the raw 80.
      Dim Value1 As Double = TrB.Value / 100
      Label3.Text = TrB.Value.ToString

      Opacity = Value1
   End Sub

   Private Sub txtP1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP1.TextChanged

   End Sub

   Private Sub txtP1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP1.KeyPress
      ' Only Enter is intercepted among non-digit keys: it beeps, is suppressed, and a Tab is sent
      ' to move focus to the next control; other keys pass through unchanged.
      If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And (e.KeyChar <> vbBack) Then
         If e.KeyChar = ControlChars.Cr Then
            Beep()
            e.Handled = True
            If e.KeyChar = ControlChars.Cr Then
               e.Handled = True
               SendKeys.Send(vbTab)
            End If
            Exit Sub
         End If
      End If
   End Sub

   Private Sub txtP1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP1.Leave
      Dim Num As Short = 0
      ' Shorter input is padded to three digits, e.g. "1" becomes "001"; empty or non-numeric text
      ' fails the conversion and is left as typed.
      If txtP1.Text.Length < 3 Then
         Try
            Num = CType(txtP1.Text, Short)
            txtP1.Text = Num.ToString("00#")
         Catch ex As Exception

         End Try
      Else
         Exit Sub
      End If

   End Sub

   Private Sub txtP2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtP2.KeyPress
      If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And (e.KeyChar <> vbBack) Then
         If e.KeyChar = ControlChars.Cr Then
            Beep()
            e.Handled = True
            If e.KeyChar = ControlChars.Cr Then
               e.Handled = True
               SendKeys.Send(vbTab)
            End If
            Exit Sub
         End If
      End If
   End Sub

   Private Sub txtP2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP2.Leave
      Dim Num As Short = 0
      ' Same padding for the four-digit part, e.g. "12" becomes "0012".
      If txtP2.Text.Length < 4 Then
         Try
            Num = CType(txtP2.Text, Short)
            txtP2.Text = Num.ToString("000#")
         Catch ex As Exception

         End Try
      Else
         Exit Sub
      End If

   End Sub

   Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
      Cursor = Cursors.WaitCursor
      Select Case TabControl1.SelectedIndex
         Case 0 : m_tbIndex = 0
            ' Returning to the zip-code tab resets inputs and results.
            clr(True)
         Case 1
            ' The prefecture list is reloaded from 県TBL every time the browsing tab is selected;
            ' Fill opens and closes this local connection itself.
            Dim cn As New OleDbConnection()
            Dim DaKen As OleDbDataAdapter
            Dim DsKen As New DataSet("県TBL")
            Dim DtKen As DataTable
            Dim cnt As Integer
            m_tbIndex = 1
            cn.ConnectionString = cnString
            DaKen = New OleDbDataAdapter("SELECT 県CD,県名 FROM 県TBL ", cn)
            DaKen.Fill(DsKen, "県TBL")
            DtKen = DsKen.Tables("県TBL")
            cnt = DsKen.Tables(0).Rows.Count
            lstKenmei.Items.Clear()
            Dim x As Integer
            For x = 0 To cnt - 1
               lstKenmei.Items.Add(DsKen.Tables(0).Rows(x)("県名").ToString)
            Next
      End Select
      Cursor = Cursors.Default
   End Sub

   ''' <summary>
   ''' flg picks the step: 1 loads the distinct cities of prefecture ken, 2 loads the town areas of
   ''' ken and choson, and 3 finds the code for ken, choson and iki. Each step clears the results of
   ''' the steps below it, so a change at a higher level never leaves a stale city, town or code on
   ''' screen.
   ''' </summary>
   Private Sub stJyusyo1(ByVal ken As String, ByVal choson As String, ByVal iki As String, ByVal flg As Integer)
      Dim cn As New OleDbConnection()
      Dim cnt As Integer = 0
      Dim rd As OleDbDataReader
      Dim ds As DataSet
      Dim da As OleDbDataAdapter
      Dim strSQL As String = Nothing

      Cursor = Cursors.WaitCursor
      ' Disabling the form during the query keeps further list selections from starting another
      ' query before this one finishes.
      Enabled = False
      Try
         cn.ConnectionString = cnString
         cn.Open()
         Select Case flg
            Case 1 'ken変更
               lstChoson.Items.Clear()  'リストボックスを初期化
               lstIkimei.Items.Clear()
               txtZipNo.Text = Nothing
               lblAdrs.Text = Nothing
               strSQL = "SELECT DISTINCT 市区町村名漢字 FROM ZIPDATA WHERE 都道府県名漢字=?"
               Dim com1 As New OleDbCommand(strSQL, cn)
               ' OLE DB binds ? placeholders by position, so parameters must be added in the order
               ' the placeholders appear; the names given here are not used for matching.
               com1.Parameters.AddWithValue("都道府県名漢字", ken)
               rd = com1.ExecuteReader()
               While rd.Read()
                  lstChoson.Items.Add(rd.GetString(0))
               End While
            Case 2
               lstIkimei.Items.Clear()
               cnt = 0
               strSQL = "SELECT 町域名漢字,コメント漢字 FROM ZIPDATA WHERE 都道府県名漢字=?"
               strSQL = strSQL & " AND 市区町村名漢字=?"
               da = New OleDbDataAdapter(strSQL, cn)
               da.SelectCommand.Parameters.AddWithValue("都道府県名漢字", ken)
               da.SelectCommand.Parameters.AddWithValue("市区町村名漢字", choson)
               ds = New DataSet("TBL_Iki")
               da.Fill(ds, "TBL_Iki")
               cnt = ds.Tables(0).Rows.Count
               Dim k As Integer
               For k = 0 To cnt - 1
                  Try
                     ' When the town name is DBNull the cast throws and the kanji comment is
                     ' listed instead; step 3 therefore matches iki against either column.
                     lstIkimei.Items.Add(CType(ds.Tables("TBL_Iki").Rows(k).Item("町域名漢字"), String))
                  Catch ex As Exception
                     lstIkimei.Items.Add(CType(ds.Tables("TBL_Iki").Rows(k).Item("コメント漢字"), String))
                  End Try
               Next

            Case 3
               '郵便番号のみを検索する
               txtZipNo.Text = Nothing
               lblAdrs.Text = Nothing
               strSQL = "SELECT 新郵便番号 FROM ZIPDATA WHERE 都道府県名漢字=?"
               strSQL = strSQL & " AND 市区町村名漢字=?"
               strSQL = strSQL & " AND (町域名漢字=?"
               strSQL = strSQL & " OR コメント漢字=?"
               strSQL = strSQL & ")"
               da = New OleDbDataAdapter(strSQL, cn)
               da.SelectCommand.Parameters.AddWithValue("都道府県名漢字", ken)
               da.SelectCommand.Parameters.AddWithValue("市区町村名漢字", choson)
               da.SelectCommand.Parameters.AddWithValue("町域名漢字", iki)
               da.SelectCommand.Parameters.AddWithValue("コメント漢字", iki)
               ds = New DataSet("TBL_Com")
               da.Fill(ds, "TBL_Com")

               Try
                  ' Only the first matching row is used; the stored code is converted to a number
                  ' and reformatted, e.g. "0600000" becomes 600000 and then "060-0000". With no
                  ' match Rows(0) throws, the error is swallowed and both fields stay empty.
                  txtZipNo.Text = CType(ds.Tables("TBL_Com").Rows(0).Item("新郵便番号"), Integer).ToString("000-0000")

                  Select Case chkTDFKen.Checked
                     Case False
                        lblAdrs.Text = choson & iki
                     Case True
                        lblAdrs.Text = ken & choson & iki
                  End Select

               Catch ex As Exception

               End Try
         End Select

      Catch ex As Exception
         ' Connection or query errors from any step are shown to the user, and the Finally block
         ' still closes the connection.
         MsgBox(ex.Message.ToString)
      Finally
         If cn.State = ConnectionState.Open Then
            cn.Close()
         End If
         Select Case flg
            Case 1
               rd = Nothing
            Case Else
               ds = Nothing
               da = Nothing
         End Select

      End Try
      ' Re-enabled after Finally so the form is usable again even after an error.
      Enabled = True
      Cursor = Cursors.Default
   End Sub

   Private Sub lstKenmei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstKenmei.SelectedIndexChanged
      Dim ken As String = Nothing
      Dim choson As String = ""
      Dim iki As String = ""
      Dim flg As Integer = -1
      Cursor = Cursors.WaitCursor
      If lstKenmei.SelectedIndex <> -1 Then
         ken = CStr(lstKenmei.SelectedItem)
         ' Only the prefecture is needed at this step; the empty city and town values are ignored
         ' by step 1.
         stJyusyo1(ken, choson, iki, 1)
      End If
      Cursor = Cursors.Default
   End Sub


   Private Sub lstChoson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstChoson.SelectedIndexChanged
      Dim ken As String = Nothing
      Dim choson As String = Nothing
      If lstChoson.SelectedItem IsNot Nothing AndAlso lstKenmei.SelectedItem IsNot Nothing Then
         ken = CStr(lstKenmei.SelectedItem)
         choson = CStr(lstChoson.SelectedItem)
         ' Values are trimmed because the queries compare the columns for exact equality.
         stJyusyo1(ken.Trim(), choson.Trim(), "", 2)
      End If
   End Sub

   Private Sub lstIkimei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstIkimei.SelectedIndexChanged
      Dim ken As String = Nothing
      Dim choson As String = Nothing
      Dim iki As String = Nothing

      If lstChoson.SelectedItem IsNot Nothing AndAlso lstIkimei.SelectedItem IsNot Nothing Then
         ken = CStr(lstKenmei.SelectedItem)
         choson = CStr(lstChoson.SelectedItem)
         iki = CStr(lstIkimei.SelectedItem)
         ' Passes all three trimmed selections so step 3 can find the single code for the chosen
         ' town.
         stJyusyo1(ken.Trim(), choson.Trim(), iki.Trim(), 3)
      End If
   End Sub

   Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
      ' Closes without writing anything back to frmK.
      Me.Close()
   End Sub
End Class
