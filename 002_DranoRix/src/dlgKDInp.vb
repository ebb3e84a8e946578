' Imports customer and vehicle records from an external Access customer file (KokyakuDB.mdb) into
' this application's data sets. The user picks the source either from one of two radio-button
' default folders or through a file dialog. On execute, the file is copied to a temporary path,
' and opnDB reads the copy's address table and then its vehicle table over one Jet OLE DB
' connection. It turns each source row into a new row of DsKokyaku1 or DsSyaryou1 and saves them
' through the main form's data adapters. Maker names are mapped through the M_TCarSec table that
' Load fills, and closing the dialog deletes the temporary copy.
Option Strict Off
Option Explicit On 

Imports System.Data.OleDb
Imports System.IO
Imports DranoRix.Module1

Public Class dlgKDInp
    ''' <summary>
    ''' Default source folders for the two radio options; each CheckedChanged handler appends
    ''' \KokyakuDB.mdb to one of them to build the path shown in txt1.
    ''' </summary>
    Private m_fNamV1 As String = "C:\Program Files\自動車修理見積書V1\Temp" 'V1用.mdbファイル
    Private m_fNamPro As String = "C:\Program Files\自動車修理見積書Pro\Temp"
    ''' <summary>
    ''' Folder of the last selected radio option; only the two CheckedChanged handlers set it.
    ''' </summary>
    Private m_Fname As String = Nothing
    ''' <summary>
    ''' Working copy of the chosen file, under the Tmp folder of the application path. The import
    ''' reads this copy rather than the source file, and both btnExc and Closed delete it.
    ''' </summary>
    Private m_sTmp As String = m_strAppPath & "\Tmp\KokyakuDB_C.mdb"

    ''' <summary>
    ''' Captured once, when the dialog is constructed, from whatever form is active at that moment.
    ''' Every fill and update goes through its adapters, so the dialog must be created while the
    ''' main form is active.
    ''' </summary>
    Private frmM As frmMain = ActiveForm

    ''' <summary>
    ''' Checking RadioButton1 raises its CheckedChanged handler, which prefills txt1 with the first
    ''' default path.
    ''' </summary>
    Private Sub dlgKDInp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ラジオボタンの選択（自動車修理見積書V１を選択状態にする）
        RadioButton1.Checked = True

        '車両登録No用　データセット
        Try
            ' Fills the maker lookup table that opnDB searches. Any failure is swallowed and
            ' leaves the table empty, and then every imported maker gets the fixed default name.
            Call DsCarTyp1.Clear()
            Call frmM.oleDaCarTyp.Fill(DsCarTyp1, "M_TCarSec")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Imports in two stages on one connection: addresses first, then vehicles. Each stage fills
    ''' its target data set with the current contents, appends one new row per source row and saves
    ''' them with a single Update, so only the appended rows are inserted. A row that throws is
    ''' reported and skipped, and the loop goes on to the next row.
    ''' </summary>
    Private Sub opnDB(ByVal fn As String)

        Dim c As OleDbConnection = New OleDbConnection
        Dim aDSet As DataSet = New DataSet("KokyakuJ")
        Dim eDSet As DataSet = New DataSet("KokyakuS")
        Dim aDpt As OleDbDataAdapter
        Dim eDpt As OleDbDataAdapter
        Dim adr As DataRow  '住所
        Dim eqR As DataRow  '車両
        Dim strNyuDeta As String

        Dim kk As Integer = 0
        Dim cKaisyaC As Integer = 0
        Dim cKojinC As Integer = 0
        Dim [cAll] As Integer = 0
        Dim strS As String() = New String(16) {}
        Dim MekaName As String = Nothing
        Dim cG_DsCount As Integer
        Dim l_Now As Date

        ' Row count of the maker table, read once before the loops; it bounds the maker search for
        ' every vehicle row.
        cG_DsCount = DsCarTyp1.M_TCarSec.Count '--- 先にCount値を決める

        ' fn is the temporary copy passed in by btnExc.
        c.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & fn
        c.Open()    'アクセスファイルを開く
        Try

        '**住所**
        aDpt = New OleDbDataAdapter("SELECT * FROM Kokyaku_Jyouhou ORDER BY KNo", c)
        aDpt.Fill(aDSet, "Kokyaku_Jyouhou")
        [cAll] = aDSet.Tables(0).Rows.Count

        ' The bar moves one step for each row actually added; rows that fail do not move it.
        Me.pb1.Maximum = [cAll] + 1

        'データ取得
        frmM.oleDaKokyaku.Fill(DsKokyaku1)
        For i As Integer = 0 To [cAll] - 1
            ' The row takes the target table's schema and is added only after every column is set.
            ' If any column throws, Add is never reached and the row is dropped.
            adr = DsKokyaku1.Kokyaku_Jyouhou.NewRow
            Try
                ' KNo is copied only when present; a null leaves the new row's default value.
                If aDSet.Tables(0).Rows(i)("KNo") IsNot System.DBNull.Value Then
                    adr("KNo") = aDSet.Tables(0).Rows(i)("KNo")
                End If
                ' Text columns map DBNull to Nothing and otherwise copy the value converted to
                ' String; the same pattern repeats for the columns below.
                If aDSet.Tables(0).Rows(i)("KaisyaN") Is System.DBNull.Value Then
                    adr("KaisyaN") = Nothing
                Else
                    adr("KaisyaN") = CStr(aDSet.Tables(0).Rows(i)("KaisyaN"))
                End If
                If aDSet.Tables(0).Rows(i)("KaisyaPost") Is System.DBNull.Value Then
                    adr("KaisyaPost") = Nothing
                Else
                    adr("KaisyaPost") = CStr(aDSet.Tables(0).Rows(i)("KaisyaPost"))
                End If
                If aDSet.Tables(0).Rows(i)("KaisyaJ1") Is System.DBNull.Value Then
                    adr("KaisyaJ1") = Nothing
                Else
                    adr("KaisyaJ1") = CStr(aDSet.Tables(0).Rows(i)("KaisyaJ1"))
                End If
                If aDSet.Tables(0).Rows(i)("KaisyaJ2") Is System.DBNull.Value Then
                    adr("KaisyaJ2") = Nothing
                Else
                    adr("KaisyaJ2") = CStr(aDSet.Tables(0).Rows(i)("KaisyaJ2"))
                End If
                If aDSet.Tables(0).Rows(i)("KaisyaTEL") Is System.DBNull.Value Then
                    adr("KaisyaTEL") = Nothing
                Else
                    adr("KaisyaTEL") = CStr(aDSet.Tables(0).Rows(i)("KaisyaTEL"))
                End If
                If aDSet.Tables(0).Rows(i)("KaisyaFAX") Is System.DBNull.Value Then
                    adr("KaisyaFAX") = Nothing
                Else
                    adr("KaisyaFAX") = CStr(aDSet.Tables(0).Rows(i)("KaisyaFAX"))
                End If
                If aDSet.Tables(0).Rows(i)("KaisyaCell") Is System.DBNull.Value Then
                    adr("KaisyaCell") = Nothing
                Else
                    adr("KaisyaCell") = CStr(aDSet.Tables(0).Rows(i)("KaisyaCell"))
                End If
                If aDSet.Tables(0).Rows(i)("Namae") Is System.DBNull.Value Then
                    adr("Namae") = Nothing
                Else
                    adr("Namae") = CStr(aDSet.Tables(0).Rows(i)("Namae"))
                End If
                If aDSet.Tables(0).Rows(i)("Post") Is System.DBNull.Value Then
                    adr("Post") = Nothing
                Else
                    adr("Post") = CStr(aDSet.Tables(0).Rows(i)("Post"))
                End If
                If aDSet.Tables(0).Rows(i)("Jyusyo1") Is System.DBNull.Value Then
                    adr("Jyusyo1") = Nothing
                Else
                    adr("Jyusyo1") = CStr(aDSet.Tables(0).Rows(i)("Jyusyo1"))
                End If
                If aDSet.Tables(0).Rows(i)("Jyusyo2") Is System.DBNull.Value Then
                    adr("Jyusyo2") = Nothing
                Else
                    adr("Jyusyo2") = CStr(aDSet.Tables(0).Rows(i)("Jyusyo2"))
                End If
                If aDSet.Tables(0).Rows(i)("TEL") Is System.DBNull.Value Then
                    adr("TEL") = Nothing
                Else
                    adr("TEL") = CStr(aDSet.Tables(0).Rows(i)("TEL"))
                End If
                If aDSet.Tables(0).Rows(i)("FAX") Is System.DBNull.Value Then
                    adr("FAX") = Nothing
                Else
                    adr("FAX") = CStr(aDSet.Tables(0).Rows(i)("FAX"))
                End If
                If aDSet.Tables(0).Rows(i)("Cell") Is System.DBNull.Value Then
                    adr("Cell") = Nothing
                Else
                    adr("Cell") = CStr(aDSet.Tables(0).Rows(i)("Cell"))
                End If
                ' KKubun is used directly as a condition. A DBNull there cannot convert to
                ' Boolean, so that row goes to the catch and is skipped.
                If aDSet.Tables(0).Rows(i)("KKubun") Then
                    adr("KKubun") = True
                Else
                    adr("KKubun") = False
                End If
                If aDSet.Tables(0).Rows(i)("Memo") Is System.DBNull.Value Then
                    adr("Memo") = Nothing
                Else
                    adr("Memo") = CStr(aDSet.Tables(0).Rows(i)("Memo"))
                End If
                DsKokyaku1.Kokyaku_Jyouhou.Rows.Add(adr)
                ' kk counts only the rows that were added, and it drives the progress bar.
                kk += 1
                Me.pb1.Value = kk

            Catch ex As Exception
                MsgBox("住所：" & ex.Message)
            End Try
            adr = Nothing
        Next

        ' All customer rows are written in one Update. A failure here is shown and ends the import
        ' before the vehicle stage.
        frmM.oleDaKokyaku.Update(DsKokyaku1)
        ' Releases the address data before the vehicle stage creates its own adapter on the same
        ' open connection.
        aDSet.Clear()
        aDpt = Nothing
        aDSet = Nothing

        '**車両**
        [cAll] = 0
        ' Counter and bar restart for the vehicle stage.
        kk = 0
        eDpt = New OleDbDataAdapter("SELECT * FROM Kokyaku_Syaryou ORDER BY SNo", c)
        eDpt.Fill(eDSet, "Kokyaku_Syaryou")
        [cAll] = eDSet.Tables(0).Rows.Count

        Me.pb2.Maximum = [cAll] + 1

        'データ取得
        frmM.oleDaSyaryou.Fill(DsSyaryou1)

        For i As Integer = 0 To [cAll] - 1
            ' Reset for each row so a value from the previous row never carries over.
            strNyuDeta = Nothing
            MekaName = Nothing
            eqR = DsSyaryou1.Kokyaku_Syaryou.NewRow

            Try
                If eDSet.Tables(0).Rows(i)("SNo") IsNot System.DBNull.Value Then
                    eqR("SNo") = eDSet.Tables(0).Rows(i)("SNo")
                End If


                If eDSet.Tables(0).Rows(i)("KNo") IsNot System.DBNull.Value Then
                    eqR("KNo") = eDSet.Tables(0).Rows(i)("KNo")
                End If

                If eDSet.Tables(0).Rows(i)("Syonendo") Is System.DBNull.Value Then
                    eqR("Syonendo") = Nothing
                Else
                    ' Values whose first two characters are digits are normalised by length
                    ' through g_DFormat; any other value is copied as text. A value shorter than
                    ' two characters makes Substring throw, and the row is skipped.
                    strNyuDeta = eDSet.Tables(0).Rows(i)("Syonendo")
                    If IsNumeric(strNyuDeta.Substring(0, 2)) Then

                        Dim len As Integer
                        Dim Sy As String
                        Dim d2 As Date

                        len = strNyuDeta.Length
                        ' Examples: a 6-character "2001/4" takes the Is < 8 branch and becomes
                        ' "2001/4/01". A 9-character "2001/4/15" falls to Case Else, where
                        ' InStrRev gives 7, the 1-based position of the last slash. Substring(0,
                        ' 7) keeps "2001/4/", and appending "01" gives "2001/4/01".
                        Select Case len
                            Case 10     'YYYY/MM/DD
                                Sy = g_DFormat(strNyuDeta)
                            Case 8  'YY/MM/DD
                                ' Assigning the text to a Date forces a conversion, so an
                                ' 8-character value that is not a valid date throws here and the
                                ' row is skipped.
                                d2 = strNyuDeta
                                Sy = g_DFormat(strNyuDeta)
                            Case Is < 8 'MM/DD
                                strNyuDeta = strNyuDeta & "/" & "01"
                                Sy = g_DFormat(strNyuDeta)
                            Case Else
                                Dim intPos As Integer
                                intPos = InStrRev(strNyuDeta, "/")
                                strNyuDeta = strNyuDeta.Substring(0, intPos)
                                strNyuDeta = String.Format("{0}01", strNyuDeta)
                                Sy = g_DFormat(strNyuDeta)
                        End Select
                        ' Drops the last three characters of the formatted text, so text shaped
                        ' YYYY/MM/DD would keep only YYYY/MM.
                        eqR("Syonendo") = Sy.Substring(0, Sy.Length - 3)
                    Else
                        eqR("Syonendo") = CStr(eDSet.Tables(0).Rows(i)("Syonendo"))
                    End If
                End If


                If eDSet.Tables(0).Rows(i)("Katasiki") Is System.DBNull.Value Then
                    eqR("Katasiki") = Nothing
                Else
                    eqR("Katasiki") = CStr(eDSet.Tables(0).Rows(i)("Katasiki"))
                End If

                If eDSet.Tables(0).Rows(i)("SyataiNo") Is System.DBNull.Value Then
                    eqR("SyataiNo") = Nothing
                Else
                    eqR("SyataiNo") = CStr(eDSet.Tables(0).Rows(i)("SyataiNo"))
                End If

                If eDSet.Tables(0).Rows(i)("Meka") Is System.DBNull.Value Then
                    eqR("Meka") = Nothing
                Else
                    Dim blnTmp As Boolean = False
                    Dim intK As Integer = -1
                    Dim cName As String

                    MekaName = eDSet.Tables(0).Rows(i)("Meka")
                    eqR("Meka") = MekaName

                    ' Linear search of the maker table by Name, bounded by the count read at the
                    ' start; the first match wins.
                    For intYY As Integer = 0 To cG_DsCount - 1
                        cName = DsCarTyp1.M_TCarSec.Rows(intYY)("Name")
                        If cName = MekaName Then
                            intK = intYY
                            blnTmp = True
                            Exit For
                        End If
                    Next

                    ' On a match, the table's DBName for that maker is stored; otherwise a fixed
                    ' default maker name is used.
                    If blnTmp Then
                        eqR("dat_MAka") = CStr(DsCarTyp1.M_TCarSec.Rows(intK)("DBName"))
                    Else
                        eqR("dat_MAka") = "Toyota"
                    End If
                End If

                ' Every imported vehicle gets the same fixed dat_Syasyu value.
                eqR("dat_Syasyu") = "M_TS"
                If eDSet.Tables(0).Rows(i)("Syamei") Is System.DBNull.Value Then
                    eqR("Syamei") = Nothing
                Else
                    eqR("Syamei") = CStr(eDSet.Tables(0).Rows(i)("Syamei"))
                End If

                If eDSet.Tables(0).Rows(i)("Touroku") Is System.DBNull.Value Then
                    ' A missing registration falls back to the row's SNo value.
                    eqR("Touroku") = eDSet.Tables(0).Rows(i)("SNo")
                Else
                    eqR("Touroku") = CStr(eDSet.Tables(0).Rows(i)("Touroku"))
                End If

                If eDSet.Tables(0).Rows(i)("Eg") Is System.DBNull.Value Then
                    eqR("Eg") = Nothing
                Else
                    eqR("Eg") = CStr(eDSet.Tables(0).Rows(i)("Eg"))
                End If

                If eDSet.Tables(0).Rows(i)("Syajyu") Is System.DBNull.Value Then
                    ' Syajyu and, below, Soukou become 0 when missing and otherwise take the
                    ' source value as text.
                    eqR("Syajyu") = 0
                Else
                    eqR("Syajyu") = CStr(eDSet.Tables(0).Rows(i)("Syajyu"))
                End If

                If eDSet.Tables(0).Rows(i)("KataSitei") Is System.DBNull.Value Then
                    eqR("KataSitei") = Nothing
                Else
                    ' KataSitei is converted to Integer and zero-padded to five digits, so 123
                    ' becomes "00123". Ruibetu below is padded to four digits, so 45 becomes
                    ' "0045". A value that is not numeric throws and skips the row.
                    Dim intTmp As Integer = eDSet.Tables(0).Rows(i)("KataSitei")
                    eqR("KataSitei") = intTmp.ToString("00000")
                End If

                If eDSet.Tables(0).Rows(i)("Ruibetu") Is System.DBNull.Value Then
                    eqR("Ruibetu") = Nothing
                Else
                    Dim intTmp As Integer = eDSet.Tables(0).Rows(i)("Ruibetu")
                    eqR("Ruibetu") = intTmp.ToString("0000")
                End If


                If eDSet.Tables(0).Rows(i)("Yuko") Is System.DBNull.Value Then
                    ' A missing Yuko becomes the current time. Otherwise the value passes through
                    ' the shared g_Kokyaku.YukoDay, which is left holding the last imported date,
                    ' before g_DFormat formats it.
                    eqR("Yuko") = Now
                Else
                    g_Kokyaku.YukoDay = eDSet.Tables(0).Rows(i)("Yuko")
                    eqR("Yuko") = g_DFormat(g_Kokyaku.YukoDay.ToString)
                End If

                If eDSet.Tables(0).Rows(i)("IroNo") Is System.DBNull.Value Then
                    eqR("IroNo") = Nothing
                Else
                    eqR("IroNo") = CStr(eDSet.Tables(0).Rows(i)("IroNo"))
                End If

                If eDSet.Tables(0).Rows(i)("Bikou") Is System.DBNull.Value Then
                    eqR("Bikou") = Nothing
                Else
                    eqR("Bikou") = CStr(eDSet.Tables(0).Rows(i)("Bikou"))
                End If

                If eDSet.Tables(0).Rows(i)("Soukou") Is System.DBNull.Value Then
                    eqR("Soukou") = 0
                Else
                    eqR("Soukou") = CStr(eDSet.Tables(0).Rows(i)("Soukou"))
                End If

                If eDSet.Tables(0).Rows(i)("IroSyurui") Is System.DBNull.Value Then
                    eqR("IroSyurui") = Nothing
                Else
                    eqR("IroSyurui") = CStr(eDSet.Tables(0).Rows(i)("IroSyurui"))
                End If

                If eDSet.Tables(0).Rows(i)("Koukinou") Is System.DBNull.Value Then
                    eqR("Koukinou") = Nothing
                Else
                    eqR("Koukinou") = CStr(eDSet.Tables(0).Rows(i)("Koukinou"))
                End If

                If eDSet.Tables(0).Rows(i)("NyuDay") Is System.DBNull.Value Then
                    ' A missing NyuDay also becomes the current time.
                    eqR("NyuDay") = Now
                Else
                    eqR("NyuDay") = CDate(eDSet.Tables(0).Rows(i)("NyuDay"))
                End If

                DsSyaryou1.Kokyaku_Syaryou.Rows.Add(eqR)
                kk += 1
                Me.pb2.Value = kk

            Catch ex2 As Exception
                MsgBox("車両：" & ex2.Message)
            End Try
            eqR = Nothing
        Next
        ' Saves every added vehicle row at once; a failure jumps to the outer catch.
        frmM.oleDaSyaryou.Update(DsSyaryou1)

        eDSet.Clear()
        eDpt = Nothing
        eDSet = Nothing
        Catch ex As Exception
            ' Reports a failure from either stage once. Address rows saved by the first Update
            ' stay saved even when the vehicle stage fails.
            MsgBox(ex.Message)
        Finally
        Try
            ' The connection is closed before the dialog closes, also after a failure, so the
            ' temporary copy is no longer locked when Closed deletes it.
            c.Close()
            ' Errors while closing are ignored so the Finally block never throws.
            c = Nothing

        Catch ex As Exception

        End Try
        End Try

    End Sub

    ''' <summary>
    ''' Runs however the dialog closes, after an import or on Cancel. It removes the temporary copy
    ''' and then disposes the form.
    ''' </summary>
    Private Sub dlgKDInp_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If System.IO.File.Exists(m_sTmp) Then
            System.IO.File.Delete(m_sTmp)
        End If
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Selects the first default folder and shows its KokyakuDB.mdb path. Whether the file exists
    ''' is checked only later, in btnExc.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        txt1.Text = Nothing
        m_Fname = m_fNamV1
        txt1.Text = m_Fname & "\KokyakuDB.mdb"
    End Sub

    ''' <summary>
    ''' Same as RadioButton1, but with the second default folder.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        txt1.Text = Nothing
        m_Fname = m_fNamPro
        txt1.Text = m_Fname & "\KokyakuDB.mdb"
    End Sub

    ''' <summary>
    ''' The dialog accepts only existing files named KokyakuDB.mdb. The extension test is an exact,
    ''' case-sensitive comparison, so ".MDB" is refused. Cancelling leaves txt1 unchanged.
    ''' </summary>
    Private Sub btnSan_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSan.Click

        With Me.opnFD
            .CheckFileExists = True
            .RestoreDirectory = True
            .Filter = "顧客データ(KokyakuDB.mdb)|KokyakuDB.mdb"

            If .ShowDialog = DialogResult.OK Then
                If Path.GetExtension(.FileName) = ".mdb" Then
                    txt1.Text = .FileName
                Else
                    MsgBox("ファイル形式が違います。")
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End With

    End Sub

    ''' <summary>
    ''' The path is taken from txt1, so a radio default, a browsed file and typed text are all
    ''' handled the same way.
    ''' </summary>
    Private Sub btnExc_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExc.Click
        Dim fn As String = txt1.Text.Trim

        '--- テンポラリーファイルが存在する場合
        If System.IO.File.Exists(m_sTmp) Then
            ' File.Copy without overwrite throws when the target exists, so any earlier copy is
            ' removed first.
            System.IO.File.Delete(m_sTmp)
        End If

        '--- KokyakuDB.mdbが存在した場合
        If System.IO.File.Exists(fn) Then
            ' The import works on the copy, and the dialog closes once opnDB returns, including
            ' when single rows failed.
            System.IO.File.Copy(fn, m_sTmp)
            opnDB(m_sTmp)
            Me.Close()
        Else
            ' A missing or blank path shows a message and leaves the dialog open.
            MsgBox("指定したファイルが有りません。")
            Exit Sub
        End If
    End Sub

    Private Sub btnCan_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter is swallowed and sent on as Tab, moving focus to the next control; RadioButton2 and
    ''' txt1 handle Enter the same way.
    ''' </summary>
    Private Sub RadioButton1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RadioButton1.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-to-Tab handling as RadioButton1.
    ''' </summary>
    Private Sub RadioButton2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RadioButton2.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-to-Tab handling for the path text box.
    ''' </summary>
    Private Sub txt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt1.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If
    End Sub
End Class
