' Shows customer records as a list of personal or company names, with the selected customer's
' details and vehicles, and supports entering a vehicle and saving a new customer. Load fills the
' datasets through frmM's adapters, and stKlst builds the name list. Selecting a name runs
' surcKNam to find its row, moves the binding there and lists the customer's vehicles through
' srcCarNam. Selecting a vehicle runs srcCar, which positions the vehicle binding and translates
' codes into labels. The m_ fields carry the selection and mode, and a named mutex held from Load
' to Closed allows only one holder at a time.
Imports System.Threading

Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Interaction

Partial Public Class frmKokyaku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These four properties pass straight through to the personal and company postal-code and
    ''' first address-line boxes, so other forms can read or prefill them; values are neither
    ''' trimmed nor checked.
    ''' </summary>
    Public Property frmKPost() As String
        Get
            Return txtPost.Text
        End Get
        Set(ByVal Value As String)
            txtPost.Text = Value
        End Set
    End Property

    Public Property frmKJyusyo() As String
        Get
            Return txtJyusyo1.Text
        End Get
        Set(ByVal Value As String)
            txtJyusyo1.Text = Value
        End Set
    End Property

    Public Property frmKKPost() As String
        Get
            Return txtKPost.Text
        End Get
        Set(ByVal Value As String)
            txtKPost.Text = Value
        End Set
    End Property

    Public Property frmKKJyusyo() As String
        Get
            Return txtKJyusyo1.Text
        End Get
        Set(ByVal Value As String)
            txtKJyusyo1.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Held from load until close; it is Nothing when this form did not get ownership, which tells
    ''' frmKokyaku_Closed not to release it.
    ''' </summary>
    Private MMs As Mutex

#Region "フォームロード"
    Private Sub frmKokyaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim blnFlg As Boolean = True
        ' A named mutex is shared across processes, so only one holder of the name "frmMitsumori"
        ' can keep this form open; the wait below uses timeout 0 and never blocks.
        MMs = New Mutex(False, "frmMitsumori")
        Dim blnOwned As Boolean
        blnOwned = MMs.WaitOne(0, False)
        If blnOwned = False Then
            ' Cleared before Close so that frmKokyaku_Closed, which this Close raises, does not
            ' release a mutex this form never owned.
            MMs = Nothing
            Me.Close()
            Exit Sub
        End If

        Dim Ers As Exception
        Cursor = Cursors.WaitCursor

        ' All seven datasets are refilled from frmM's adapters; a failure in any Fill skips the
        ' remaining fills and only shows the message, so the form continues with partly filled
        ' data.
        With frmM
            Try
                DsKokyaku1.Clear()
                DsSyaryou1.Clear()
                DsTouroku1.Clear()
                DsMaker1.Clear()
                DsCarTyp1.Clear()
                DsCarSyurui1.Clear()
                DsSyasyu1.Clear()

                .oleDaKokyaku.Fill(DsKokyaku1)
                .oleDaSyaryou.Fill(DsSyaryou1)
                .oleDaTouroku.Fill(DsTouroku1)
                .oleDaMaker.Fill(DsMaker1)
                .oleDaCarTyp.Fill(DsCarTyp1)
                .oleDaCarSyurui.Fill(DsCarSyurui1)
                .oleDaSyasyu.Fill(DsSyasyu1)

            Catch Ers
                MsgBox(Ers.Message)
            End Try
        End With


        ' Checking this button raises its CheckedChanged when it was unchecked, which rebuilds the
        ' list; stKlst(1) below rebuilds it again so the list is in personal-name mode either way.
        rdoKokyakuN.Checked = True
        Call vis_Kokyaku(1)
        Call vis_Syaryou(1)
        Panel3.Enabled = False
        Call stKlst(1)

        If lstKokyakuN.Items.Count > 0 Then
            ' With a customer and a vehicle both remembered in g_Kokyaku, the list mode follows
            ' its Kubun and the remembered name is reselected; otherwise the first name is
            ' selected, which loads that customer through lstKokyakuN_SelectedIndexChanged.
            If (g_Kokyaku.KNo <> 0) And (g_Kokyaku.SNo <> 0) Then
                Select Case g_Kokyaku.Kubun
                    Case False
                        rdoKokyakuN.Checked = True
                        Call srcKDat(g_Kokyaku.Name, g_Kokyaku.Touroku)
                    Case blnFlg
                        ' Switching to company mode raises rdoKaisyaN_CheckedChanged, which
                        ' rebuilds the list from company names before srcKDat searches it.
                        rdoKaisyaN.Checked = True
                        Call srcKDat(g_Kokyaku.KName, g_Kokyaku.Touroku)
                End Select
            Else
                lstKokyakuN.SelectedIndex = 0
            End If
        End If

        frmM.mnuSakusei.Visible = False
        Me.Text = "顧客情報"
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ControlBox = False
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Keeps the form maximized: a minimize or restore is turned straight back into Maximized,
    ''' which raises this event once more with no further change.
    ''' </summary>
    Private Sub frmKokyaku_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Select Case Me.WindowState
            Case FormWindowState.Minimized
                Me.WindowState = FormWindowState.Maximized
            Case FormWindowState.Normal
                Me.WindowState = FormWindowState.Maximized
        End Select
    End Sub
#End Region

#Region "過去伝票一覧表示"

    ''' <summary>
    ''' Selects the first list entry whose text equals KNam exactly; with no match the current
    ''' selection stays as it is. Selecting raises lstKokyakuN_SelectedIndexChanged, which loads
    ''' that customer.
    ''' </summary>
    Private Sub srcKDat(ByVal KNam As String, ByVal TNo As String)

        Dim i As Integer
        Dim j As Integer
        Dim knmStr As String
        Dim lCnt As Integer
        lCnt = lstKokyakuN.Items.Count - 1

        j = lstSaryoNo.Items.Count
        For i = 0 To lCnt
            knmStr = CStr(lstKokyakuN.Items.Item(i))
            If knmStr = KNam Then
                lstKokyakuN.SelectedIndex = i
                Exit For
            End If
        Next

    End Sub
#End Region

#Region "画面整備"
    ''' <summary>
    ''' flg 1 shows the read-only display groups and the memo label, flg 2 shows the edit groups,
    ''' the kind choice and the memo box; any other value changes nothing.
    ''' </summary>
    Private Sub vis_Kokyaku(ByVal flg As Short)
        Select Case flg
            Case 1
                grp1.Visible = False
                grp11.Visible = True

                grp2.Visible = False
                grp22.Visible = True

                txtKMemo.Visible = False
                lblMemo.Visible = True

                grpKubun.Hide()
                lblMemo.Show()
                txtKMemo.Hide()

            Case 2
                grp1.Visible = True
                grp11.Visible = False

                grp2.Visible = True
                grp22.Visible = False

                txtKMemo.Visible = True
                lblMemo.Visible = False

                grpKubun.Show()
                lblMemo.Hide()
                txtKMemo.Show()

        End Select
    End Sub

    ''' <summary>
    ''' flg 1 is browse mode, with the vehicle list and delete button usable; flg 2 is entry mode,
    ''' where they are disabled so the selection cannot change while a vehicle is being entered.
    ''' </summary>
    Private Sub vis_Syaryou(ByVal flg As Short)
        Select Case flg
            Case 1
                grpCar1.Visible = False
                grpCar2.Visible = True

                gb3.Enabled = True
                lstSaryoNo.Enabled = True
                btnCarDel.Enabled = True

            Case 2
                grpCar1.Visible = True
                grpCar2.Visible = False

                gb3.Enabled = False
                lstSaryoNo.Enabled = False
                btnCarDel.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Rebuilds the customer name list from Kokyaku_Jyouhou in row order, with flg 1 taking column
    ''' 14 and flg 2 column 8. Rows whose name is blank or unreadable as a string are left out, and
    ''' surcKNam relies on this exact skipping to map a list index back to a row.
    ''' </summary>
    Private Sub stKlst(ByVal flg As Short)


        Dim i As Integer
        Dim j As String

        Dim lstItem As Integer
        lstItem = DsKokyaku1.Kokyaku_Jyouhou.Count - 1
        With lstKokyakuN
            .Items.Clear()
            ' With no customers at all, the detail labels are blanked and the list stays empty.
            If lstItem < 0 Then
                lblNyuDay.Text = Nothing

                Label59.Text = Nothing
                Label79.Text = Nothing
                Label80.Text = Nothing
                Label81.Text = Nothing
                Label82.Text = Nothing
                Label83.Text = Nothing
                Label84.Text = Nothing
                Label85.Text = Nothing
                Label86.Text = Nothing
                Label87.Text = Nothing
                Label88.Text = Nothing
                Label89.Text = Nothing
                Label90.Text = Nothing
                Label91.Text = Nothing
                Label92.Text = Nothing
                Label93.Text = Nothing
                Exit Sub
            End If

            For i = 0 To lstItem
                Try
                    If flg = 1 Then
                        ' CStr of a DBNull throws, so null names fall into the empty Catch and are
                        ' skipped just like empty strings.
                        If CStr(DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item(14)) = Nothing Then
                        Else
                            j = DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item(14)
                            .Items.Add(j)
                        End If
                    ElseIf flg = 2 Then
                        If CStr(DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item(8)) = Nothing Then
                        Else
                            j = DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item(8)
                            .Items.Add(j)
                        End If
                    End If
                Catch Ers As Exception
                End Try
            Next

        End With
    End Sub
    ''' <summary>
    ''' Releases the mutex only when Load acquired it, then clears and drops every dataset so the
    ''' next open starts from fresh fills.
    ''' </summary>
    Private Sub frmKokyaku_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        If Not MMs Is Nothing Then
            MMs.ReleaseMutex()
            MMs.Close()
        End If
        DsKokyaku1.Clear()
        DsSyaryou1.Clear()
        DsTouroku1.Clear()
        DsMaker1.Clear()
        DsCarTyp1.Clear()
        DsCarSyurui1.Clear()
        DsSyasyu1.Clear()
        DsNengo1.Clear()
        DsKokino1.Clear()
        DsPSyurui1.Clear()
        DsCarTyp1.Clear()

        DsKokyaku1 = Nothing
        DsSyaryou1 = Nothing
        DsTouroku1 = Nothing
        DsMaker1 = Nothing
        DsCarTyp1 = Nothing
        DsCarSyurui1 = Nothing
        DsSyasyu1 = Nothing
        DsNengo1 = Nothing
        DsKokino1 = Nothing
        DsPSyurui1 = Nothing
        DsCarTyp1 = Nothing

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' When g_flgSet is False and a customer number is shown, the user may choose this customer,
    ''' which calls gtDat; when it is True, frmM's menus are shown again and the flag is reset.
    ''' </summary>
    Private Sub mnuKokyakuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKokyakuExit.Click
        Dim blnTrue As Boolean = True
        Dim f As New frmMitsumori

        Select Case g_flgSet

            Case False
                If lblKNo.Text <> Nothing Then
                    frmM.mnuSakusei.Visible = True
                    Select Case MessageBox.Show("現在表示している顧客データを選択しますか？", "顧客データの選択", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                        Case DialogResult.Yes
                            gtDat()
                        Case DialogResult.No
                    End Select
                End If

            Case blnTrue
                frmM.mnuF.Visible = True
                frmM.mnuSet.Visible = True
                frmM.mnuSakusei.Visible = True
                g_flgSet = False

        End Select

        frmM.mnuSakusei.Visible = False
        f.WindowState = FormWindowState.Maximized
        ' Close raises frmKokyaku_Closed, which releases the mutex and disposes the datasets.
        Close()
    End Sub

#End Region

#Region "顧客情報入力"

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so the list is rebuilt from company names
    ''' (column 8) and its first entry is selected, which loads that customer.
    ''' </summary>
    Private Sub rdoKaisyaN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKaisyaN.CheckedChanged
        Dim i As Integer
        Cursor = Cursors.WaitCursor
        Call stKlst(2)
        i = lstKokyakuN.Items.Count()
        If i > 0 Then
            lstKokyakuN.SelectedIndex = 0
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same as the company button but with personal names (column 14); it also fires when this
    ''' button is unchecked.
    ''' </summary>
    Private Sub rdoKokyakuN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKokyakuN.CheckedChanged
        Dim i As Integer
        Cursor = Cursors.WaitCursor
        Call stKlst(1)
        i = lstKokyakuN.Items.Count()
        If i > 0 Then
            lstKokyakuN.SelectedIndex = 0
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns the row index of the selected list entry, whose name in the active list mode equals
    ''' nm. Rows with a blank name are counted out as in stKlst, so duplicate names resolve to their
    ''' own rows. With no match the result is 0, which is the first row.
    ''' </summary>
    Private Function surcKNam(ByVal nm As String) As Integer

        Dim srcmCnt As Integer
        Dim srcKokyaku As String = Nothing

        Dim i As Integer
        ' n counts the listed rows seen so far, so it equals the list index of the current row;
        ' starting at -1 makes the first listed row index 0.
        Dim n As Integer = -1
        Dim Ers As Exception

        srcmCnt = DsKokyaku1.Kokyaku_Jyouhou.Count - 1

        For i = 0 To srcmCnt
            Try
                If rdoKokyakuN.Checked = True Then
                    If CStr(DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item(14)) = Nothing Then
                    Else
                        srcKokyaku = DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item(14)
                        n += 1
                    End If
                ElseIf rdoKaisyaN.Checked = True Then
                    If CStr(DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item(8)) = Nothing Then
                    Else
                        srcKokyaku = DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item(8)
                        n += 1
                    End If
                End If

                ' Matching on both name and index keeps duplicate names apart. Example: names A,
                ' blank, A, B give the list A, A, B; selecting the second A (index 1) matches only
                ' at row 2, where n has reached 1.
                If srcKokyaku = nm And n = lstKokyakuN.SelectedIndex Then
                    surcKNam = i
                    Exit For
                End If
            Catch Ers
            End Try


        Next

    End Function
    ''' <summary>
    ''' Fills the vehicle list with the Touroku of every Kokyaku_Syaryou row whose KNo equals knm,
    ''' in row order. Returns True if at least one such vehicle had no readable Touroku; that
    ''' vehicle is listed as 記入なし.
    ''' </summary>
    Private Function srcCarNam(ByVal knm As Integer) As Boolean

        Dim i As Integer
        Dim cnt As Integer
        Dim knoInt As Integer
        Dim srcCar As String
        Dim srcFlg As Boolean


        cnt = DsSyaryou1.Kokyaku_Syaryou.Count - 1

        lstSaryoNo.Items.Clear()

        If cnt < 0 Then
            Exit Function
        End If


        For i = 0 To cnt
            Try
                ' Nothing as an Integer is 0, so rows with KNo 0 are skipped; a null KNo throws in
                ' CInt and is skipped by the outer Catch.
                If CInt(DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("KNo")) <> Nothing Then
                    knoInt = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("KNo")
                    If knoInt = knm Then
                        Try
                            srcCar = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("Touroku")
                        Catch Ers As Exception
                            srcCar = "記入なし"
                            srcFlg = True
                        End Try
                        lstSaryoNo.Items.Add(srcCar)
                    End If

                End If
            Catch Ers As Exception
            End Try

        Next

        Return srcFlg

    End Function
    ''' <summary>
    ''' Loads the first row anywhere in Kokyaku_Syaryou whose Touroku equals nm, making it the
    ''' current binding position and m_SIdx, and translates its maker, type and model codes through
    ''' the lookup tables. Returns True when such a row was found; 記入なし or no match returns False.
    ''' </summary>
    Private Function srcCar(ByVal nm As String) As Boolean

        Dim cnt As Integer
        Dim i As Integer

        Dim carStr As String = Nothing

        cnt = DsSyaryou1.Kokyaku_Syaryou.Count - 1

        Dim casCnt As Integer
        casCnt = DsCarTyp1.M_TCarSec.Count

        Dim syasyuCnt As Integer
        syasyuCnt = DsSyasyu1.M_Syasyu.Count

        Dim typCnt As Integer
        typCnt = DsCarSyurui1.M_TCarType.Count

        If nm = "記入なし" Then
            Exit Function
        End If

        For i = 0 To cnt
            Try
                If CStr(DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("Touroku")) = Nothing Then
                Else
                    carStr = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("Touroku")
                    If carStr = nm Then
                        Me.BindingContext.Item(DsSyaryou1, "Kokyaku_Syaryou").Position = i

                        Dim casI As Integer

                        Dim casStr As String
                        Dim casNm As String
                        Dim casTyp As String

                        ' Walks M_TCarSec for the row whose DBName equals dat_Maka and shows its
                        ' Name; a null dat_Maka or a null DBName ends the search, and with no
                        ' match lblDatMaka keeps its previous text.
                        For casI = 0 To casCnt - 1

                            If DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("dat_Maka") Is System.DBNull.Value Then
                                Exit For
                            Else
                                casStr = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("dat_Maka")
                                If Not DsCarTyp1.M_TCarSec.Rows(casI).Item("DBName") Is System.DBNull.Value Then
                                    casNm = DsCarTyp1.M_TCarSec.Rows(casI).Item("DBName")
                                Else
                                    Exit For
                                End If


                                If casStr = casNm Then
                                    casTyp = DsCarTyp1.M_TCarSec.Rows(casI).Item("Name")
                                    lblDatMaka.Text = casTyp
                                    Exit For
                                End If
                            End If
                        Next

                        Dim syasyuI As Integer

                        Dim syasyuStr As String
                        Dim syasyuNm As String
                        Dim syasyuTyp As String

                        ' Same lookup for dat_Syasyu against M_TCarType.TName, showing Type; the
                        ' bound typCnt is the row count of M_TCarType.
                        For syasyuI = 0 To typCnt - 1

                            If DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("dat_Syasyu") Is System.DBNull.Value Then
                                Exit For
                            Else
                                syasyuStr = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("dat_Syasyu")
                                If Not DsCarSyurui1.M_TCarType.Rows(syasyuI).Item("TName") Is System.DBNull.Value Then
                                    syasyuNm = DsCarSyurui1.M_TCarType.Rows(syasyuI).Item("TName")
                                Else
                                    Exit For
                                End If
                                If syasyuStr = syasyuNm Then
                                    syasyuTyp = DsCarSyurui1.M_TCarType.Rows(syasyuI).Item("Type")
                                    lblDatSyasyu.Text = syasyuTyp
                                    Exit For
                                End If
                            End If
                        Next

                        Dim sSyasyucnt As Integer

                        ' A null sD_Syasyu shows 要入力 in red, but only when M_Syasyu has rows,
                        ' since this loop is the only place it is set; a match shows the model in
                        ' black and its SID in lblSyasyuID.
                        For sSyasyucnt = 0 To syasyuCnt - 1

                            Dim st As String
                            Dim nst As String

                            If DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("sD_Syasyu") Is System.DBNull.Value Then
                                lblSyasyu.Text = "要入力"
                                lblSyasyu.ForeColor = Color.Red
                                Exit For
                            Else
                                st = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("sD_Syasyu")
                                nst = DsSyasyu1.M_Syasyu.Rows(sSyasyucnt).Item("Syasyu")

                                If st = nst Then
                                    lblSyasyuID.Text = DsSyasyu1.M_Syasyu.Rows(sSyasyucnt).Item("SID")
                                    lblSyasyu.Text = st
                                    lblSyasyu.ForeColor = Color.Black
                                    Exit For
                                End If
                            End If
                        Next

                        m_SIdx = i
                        srcCar = True
                        Exit For
                    End If
                End If
            Catch Ers As Exception
                ' An error on one row is shown, and the search goes on with the next row.
                MsgBox(Ers.Message)
            End Try
        Next

    End Function
    ''' <summary>
    ''' The selected text is mapped to its row by surcKNam and the Kokyaku_Jyouhou binding moves
    ''' there; the customer number is then read back from lblKNo.
    ''' </summary>
    Private Sub lstKokyakuN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstKokyakuN.SelectedIndexChanged

        Dim selStr As String
        Dim idx As Integer
        Dim kNo As Integer
        Dim KFlg As Boolean


        selStr = lstKokyakuN.SelectedItem
        idx = Nothing
        kNo = Nothing
        Cursor = Cursors.WaitCursor

        idx = surcKNam(selStr)
        m_KIdx = idx
        Me.BindingContext.Item(DsKokyaku1, "Kokyaku_Jyouhou").Position = idx
        ' Implicit String-to-Integer conversion; a blank or non-numeric lblKNo throws here.
        kNo = lblKNo.Text
        m_KNo = kNo

        ' KKubun False means individual and True means company; the flag is mirrored in the label,
        ' the edit radio buttons and m_KubunFlg.
        KFlg = DsKokyaku1.Kokyaku_Jyouhou.Rows(idx).Item("KKubun")

        If KFlg = False Then
            lblKubun.Text = "個人"
            rdoKokyaku.Checked = True
            rdoKaisya.Checked = False
            m_KubunFlg = False
        Else
            lblKubun.Text = "会社"
            rdoKokyaku.Checked = False
            rdoKaisya.Checked = True
            m_KubunFlg = True
        End If


        ' The detail panel is hidden when any of this customer's vehicles lacks a registration
        ' number.
        If srcCarNam(kNo) = True Then
            Panel2.Visible = False
        Else
            Panel2.Visible = True
        End If

        ' srcCarNam cleared the list, so selecting index 0 here raises
        ' lstSaryoNo_SelectedIndexChanged, which loads the first vehicle.
        If f_SCount() = True Then
            lstSaryoNo.SelectedIndex = 0
        End If

        Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Selects the first vehicle when the list has any, and reports whether it does.
    ''' </summary>
    Private Function f_SCount() As Boolean
        If lstSaryoNo.Items.Count > 0 Then
            lstSaryoNo.SelectedIndex = 0
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' The panel follows srcCar: it is shown when the vehicle was found and hidden for 記入なし or no
    ''' match. m_SNo is then taken from lblSNo, and any failure there leaves m_SNo unchanged.
    ''' </summary>
    Private Sub lstSaryoNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSaryoNo.SelectedIndexChanged

        Dim selStr As String

        selStr = lstSaryoNo.SelectedItem
        Cursor = Cursors.WaitCursor

        If srcCar(selStr) = False Then
            Panel2.Visible = False
        Else
            Panel2.Visible = True
        End If

        Try
            m_SNo = lblSNo.Text.Trim()
        Catch ers As Exception

        End Try


        Cursor = Cursors.Default

    End Sub

#End Region

#Region "顧客新規登録"
    ''' <summary>
    ''' Enters vehicle-entry mode: m_KFlg 4 marks it, the menus that would leave or change the
    ''' customer are disabled, the lookup lists are reloaded and bound, and the entry date is set to
    ''' now. Button2_Click undoes these steps.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        m_KFlg = 4

        MenuItem1.Enabled = False
        mnuKokyakuExit.Enabled = False


        Panel2.Visible = True

        '画面整備
        Call vis_Syaryou(2)
        Call dbSSet()

        ' Index 1 needs at least two rows in T_Nengo, or this line throws.
        lstNengo.SelectedIndex = 1

        Panel3.Enabled = True
        lblSNo.Visible = False

        lblNyuDay.Text = Now.ToString()

        frmM.Text = "自動車修理見積書V2-" & m_fn & " - 車両追加"

    End Sub

    ''' <summary>
    ''' Refills the lookup datasets and binds them to the era list and paint combos, using the same
    ''' column for text and value. Any failure skips the remaining steps without a message.
    ''' </summary>
    Private Sub dbSSet()
        Dim Ers As Exception

        With frmM
            Try
                DsNengo1.Clear()

                DsKokino1.Clear()
                DsPSyurui1.Clear()
                DsCarTyp1.Clear()
                DsCarSyurui1.Clear()
                DsSyasyu1.Clear()
                .oleDaNengo.Fill(DsNengo1)

                .oleDaKokino.Fill(DsKokino1)
                .oleDaPSyurui.Fill(DsPSyurui1)
                .oleDaCarTyp.Fill(DsCarTyp1)
                .oleDaCarSyurui.Fill(DsCarSyurui1)
                .oleDaSyasyu.Fill(DsSyasyu1)

                lstNengo.DataSource = DsNengo1.Tables("T_Nengo")
                lstNengo.DisplayMember = "Nengo"
                lstNengo.ValueMember = "Nengo"

                cboKokino.DataSource = DsKokino1.Tables("M_TPKoukino")
                cboKokino.DisplayMember = "高機能塗装"
                cboKokino.ValueMember = "高機能塗装"

                cboSyokuyu.DataSource = DsPSyurui1.Tables("M_TPSyurui")
                cboSyokuyu.DisplayMember = "塗装種類"
                cboSyokuyu.ValueMember = "塗装種類"

                ' 読み直した一覧の先頭を選ぶ (Mono の ComboBox は読み直すと未選択のまま)
                cboDatMaka.SelectedIndex = 0
                cboDatSyasyu.SelectedIndex = 0
                cboSyasyu.SelectedIndex = 0
            Catch Ers
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Unbinds the lists that dbSSet bound, so they no longer hold the datasets' tables after an
    ''' entry is cancelled.
    ''' </summary>
    Private Sub dbSNothing()

        lstNengo.DataSource = Nothing
        lstNengo.DisplayMember = Nothing
        cboKokino.DataSource = Nothing
        cboKokino.DisplayMember = Nothing
        cboSyokuyu.DataSource = Nothing
        cboSyokuyu.DisplayMember = Nothing
    End Sub
#Region "キャンセルボタン"
    ''' <summary>
    ''' Restores browse mode for both areas, clears the inputs, restores frmM's title and menus, and
    ''' resets m_KFlg to 0. The vehicle panel is shown only when the vehicle list has entries, and
    ''' f_SCount then reselects the first one.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call vis_Kokyaku(1)
        Call vis_Syaryou(1)
        lblSNo.Visible = True
        Panel3.Enabled = False
        Panel2.Enabled = True
        Call kokyaku_clr()
        Call syaryo_clr()

        frmM.Text = "自動車修理見積書V2-" & m_fn
        MenuItem1.Enabled = True
        mnuKokyakuExit.Enabled = True

        If f_SCount() = True Then
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If
        Call dbSNothing()
        m_KFlg = 0


    End Sub

#End Region

#Region "顧客情報新規登録"

    ''' <summary>
    ''' Assigns the next customer number, saves the row through frmM's adapter and returns True; a
    ''' validation failure or a save error returns False.
    ''' </summary>
    Private Function newKokyakuData() As Boolean

        Dim str As String = Nothing

        Dim kAry() As Integer
        Dim kCnt As Integer
        Dim kNo As Integer
        Dim kNewNo As Integer
        kNewNo = Nothing
        kCnt = DsKokyaku1.Kokyaku_Jyouhou.Count

        ' Comparing with Nothing treats an empty box as blank, but a box holding only spaces
        ' counts as entered.
        If txtName.Text = Nothing And txtKName.Text = Nothing Then
            str = "個人名と会社名が入力されておりません。"
            MsgBox(str, MsgBoxStyle.OkOnly, "入力エラー")
            Exit Function
        End If

        Dim rw As DataRow

        If kCnt = 0 Then
            kNewNo = 1
        Else
            ' ReDim gives kCnt + 1 slots, and the extra one stays 0, so after sorting the largest
            ' KNo sits at index kCnt. Example: KNo 3, 1, 7 give {3,1,7,0}, which sorts to
            ' {0,1,3,7}, so kAry(3) is 7 and the new number is 8. An empty table starts at 1.
            ReDim kAry(kCnt)
            For kNo = 0 To kCnt - 1
                kAry(kNo) = DsKokyaku1.Kokyaku_Jyouhou.Rows(kNo).Item("KNo")
            Next
            Array.Sort(kAry)
            kNewNo = kAry(kCnt)
            kNewNo = kNewNo + 1
            Array.Clear(kAry, 0, kAry.Length)

        End If

        lblKNo.Text = kNewNo.ToString()
        m_KNo = kNewNo

        Dim Ers As Exception

        Try
            rw = DsKokyaku1.Kokyaku_Jyouhou.NewRow

            rw("KNo") = kNewNo
            rw("KaisyaN") = txtKName.Text.Trim()
            rw("KaisyaPost") = txtKPost.Text
            rw("KaisyaJ1") = txtKJyusyo1.Text.Trim
            rw("KaisyaJ2") = txtKJyusyo2.Text.Trim
            rw("KaisyaTEL") = txtKTEL.Text.Trim
            rw("KaisyaFAX") = txtKFAX.Text.Trim
            rw("KaisyaCell") = txtKCell.Text
            rw("Namae") = txtName.Text.Trim
            rw("Post") = txtPost.Text.Trim
            rw("Jyusyo1") = txtJyusyo1.Text.Trim
            rw("Jyusyo2") = txtJyusyo2.Text.Trim
            rw("TEL") = txtTEL.Text
            rw("FAX") = txtFAX.Text.Trim
            rw("Cell") = txtCell.Text

            ' With neither kind button checked, KKubun keeps the new row's default.
            If rdoKokyaku.Checked = True Then
                rw("KKubun") = False
            ElseIf rdoKaisya.Checked = True Then
                rw("KKubun") = True
            End If

            rw("Memo") = txtKMemo.Text.Trim

            ' The row is added to the dataset first, and Update then writes it to the database;
            ' after a successful save the form returns to display mode.
            DsKokyaku1.Kokyaku_Jyouhou.Rows.Add(rw)
            frmM.oleDaKokyaku.Update(DsKokyaku1, "Kokyaku_Jyouhou")
            vis_Kokyaku(1)
            newKokyakuData = True
        Catch Ers
            MsgBox(Ers.Message)
        End Try

    End Function


#End Region

#End Region


End Class
