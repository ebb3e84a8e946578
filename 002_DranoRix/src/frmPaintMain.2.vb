' Runs the paint estimate window. On load it fills its datasets through the adapters held by frmM,
' works out the material coefficient and the base index, and restores any saved paint, bumper and
' basic-addition data. Picking a work category fills the part list, and picking a part loads its
' code. An entered index becomes labor through KoutinKeisan, and text-change handlers then turn
' that labor into material cost. The low-hiding and two-coat solid options add extra lines with
' their own sub-codes. A named mutex, taken in Load and released in Closed, stops a second copy
' from opening, and the exit menu offers to save before the datasets are written back.
Option Strict On
Option Explicit On

Imports System.Data.OleDb
Imports classCalculation

Partial Public Class frmPaintMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the mutex only after WaitOne succeeds in Load, so Closed can tell whether there is
    ''' anything to release.
    ''' </summary>
    Private mtxPaintMain As System.Threading.Mutex

    ''' <summary>
    ''' These properties let other code read and write the text of this form's controls without
    ''' reaching the controls directly.
    ''' </summary>
    Public Property MylblFukasisuSum() As String
        Set(ByVal Value As String)
            Me.lblFukasisuSum.Text = Value
        End Set
        Get
            Return Me.lblFukasisuSum.Text
        End Get
    End Property
    Public Property Mylbl2T() As String
        Set(ByVal Value As String)
            Me.lbl2T_.Text = Value
        End Set
        Get
            Return Me.lbl2T_.Text
        End Get
    End Property
    Public Property MytxtBuhinName() As String
        Set(ByVal Value As String)
            Me.txtBuhinName.Text = Value
        End Set
        Get
            Return Me.txtBuhinName.Text
        End Get
    End Property
    Public Property MytxtPSisu() As String
        Set(ByVal Value As String)
            Me.txtPSisu.Text = Value
        End Set
        Get
            Return Me.txtPSisu.Text
        End Get
    End Property
    Public Property MylblPBNo() As String
        Set(ByVal Value As String)
            Me.lblPBNo.Text = Value
        End Set
        Get
            Return Me.lblPBNo.Text
        End Get
    End Property
    Public Property MytxtPKotin() As String
        Set(ByVal Value As String)
            Me.txtPKotin.Text = Value
        End Set
        Get
            Return Me.txtPKotin.Text
        End Get
    End Property
    ''' <summary>
    ''' This property reads and writes Label29, not a text box.
    ''' </summary>
    Public Property MytxtBampaKotin() As String
        Set(ByVal Value As String)
            Me.Label29.Text = Value
        End Set
        Get
            Return Me.Label29.Text
        End Get
    End Property
#Region " Windows フォーム デザイナで生成されたコード "
    Private Sub frmPaintMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '二重起動チェック
        Dim mt As New System.Threading.Mutex(False, "frmMitsumori")
        If mt.WaitOne(0, False) = False Then
            mt.Close()
            Me.Close()
            Exit Sub
        End If
        ' The field is assigned only here, after the lock is acquired, so the early-exit path
        ' leaves it Nothing and Closed skips ReleaseMutex.
        mtxPaintMain = mt

        Me.Cursor = Cursors.WaitCursor
        'DataSet1 を以降の処理の為、クリアーする
        With frmM
            ' Every dataset is cleared and then refilled before any lookup runs, because
            ' srcPZairyo, srchKihonsisu and the combo bindings below select rows from these
            ' tables. Clearing first keeps rows from an earlier open from being appended twice.
            Me.DsPPanelKubun1.Clear()
            .oleDaPaintPanel.Fill(Me.DsPPanelKubun1, "PPKubun")
            Me.DsPPanelHani1.Clear()
            .oleDaPaintHani.Fill(Me.DsPPanelHani1, "PPSiz")
            Me.DsBI1.Clear()
            .oleDaBI.Fill(Me.DsBI1)
            Me.DsPParts1.Clear()
            .oleDaPaintParts.Fill(Me.DsPParts1)
            Me.DsPKubun1.Clear()
            .oleDaPaintKubun.Fill(Me.DsPKubun1)
            Me.DsSyasyu1.Clear()
            .oleDaSyasyu.Fill(Me.DsSyasyu1)
            Me.DsToryo1.Clear()
            .oleDaToryo.Fill(Me.DsToryo1)
            Me.DsPaint1.Clear()
            .oleDaPaint.Fill(Me.DsPaint1)
            Me.DsP_PaintKihonSisu1.Clear()
            .oleDaP_PKihonsisu.Fill(Me.DsP_PaintKihonSisu1)
            Me.DsPZairyo1.Clear()
            .oleDaPZairyo.Fill(Me.DsPZairyo1)
            Me.DsTeiInpei1.Clear()
            .oleDaTeiInpei.Fill(Me.DsTeiInpei1)
            Me.Da2Sorid1.Clear()
            .oleDa2Sorid.Fill(Me.Da2Sorid1)
            Me.DsBampaFile1.Clear()
            .oleDaBampaFile.Fill(Me.DsBampaFile1)
            Me.DsPaintKisoFile1.Clear()
            frmM.oleDaPaintKisoFile.Fill(Me.DsPaintKisoFile1)
            Me.DsZairyoWarimasi1.Clear()
            .oleDaZairyoWarimasi.Fill(Me.DsZairyoWarimasi1)
        End With
        '材料費係数を先に求め、基礎加算金額の材料費に使う
        Call srcPZairyo(g_Kokyaku.IroSyurui)
        ' Set Kubun
        cboToryo.SelectedIndex = 0
        ' Setting these indexes raises SelectedIndexChanged, so srchKihonsisu already runs here,
        ' while the vehicle combo is still on its default.
        cboBI.SelectedIndex = 0
        cboKubun.SelectedIndex = 0
        cboHani.SelectedIndex = 0
        Dim Syasyu As String
        With g_Kokyaku
            ' A missing customer vehicle falls back to the first item in the list.
            If .sD_Syasyu = Nothing Then
                Me.cboSyasyu.SelectedIndex = 0
                Syasyu = Me.cboSyasyu.Text
            Else
                Syasyu = .sD_Syasyu
            End If
        End With

        Dim iCnt As Integer
        Dim i As Integer
        Dim sIro As String
        iCnt = Me.cboSyasyu.Items.Count
        sIro = Nothing
        ' Each vehicle item is selected in turn until its text matches, and every selection fires
        ' srchKihonsisu again. If nothing matches, the loop ends with the last item selected.
        For i = 0 To iCnt - 1
            Me.cboSyasyu.SelectedIndex = i
            sIro = Me.cboSyasyu.Text
            If sIro = Syasyu Then
                Exit For
            End If
        Next

        Me.cboMaisu.SelectedIndex = 0

        Call CtlTeiinpei(2, False)
        Call Ctl2S(2, False)

        ' The paint table is refilled and sorted by PID before it is bound to DG2, so the grid
        ' shows rows in ID order. clk runs only when there are rows.
        Me.DsPaint1.Clear()
        frmM.oleDaPaint.Fill(Me.DsPaint1)
        Me.DsPaint1.tbl_PaintSS.DefaultView.Sort = "PID ASC"
        Me.DG2.SetDataBinding(Me.DsPaint1.tbl_PaintSS.DefaultView, "")
        If Me.DsPaint1.tbl_PaintSS.Count > 0 Then
            clk(False)
        End If

        ' Saved bumper data and basic-addition data are loaded back only when those tables hold
        ' rows.
        If Me.DsBampaFile1.tbl_Bampa.Rows.Count > 0 Then
            GetBampaFileDat()
        End If
        If Me.DsPaintKisoFile1.tbl_PaintKK.Rows.Count > 0 Then
            GetPaintKisoDat()
            GetPaintKiso()
        End If
        Me.lblIroNo.Text = g_Kokyaku.IroNo
        Me.lblIroSyurui.Text = g_Kokyaku.IroSyurui
        Me.lblKoukinou.Text = g_Kokyaku.Koukinou
        Me.lblPRate.Text = g_Denpyo.PRate.ToString("#,###")

        ' m_pKei keeps the starting total from Label28 so the exit menu can detect a changed
        ' total. If parsing fails, the earlier value stays.
        Try
            m_pKei = CLng(Me.Label28.Text)
        Catch ex As Exception
        End Try
        '閉じるを不活性に
        Me.ControlBox = (Not Me.ControlBox)
        Me.Cursor = Cursors.Default
    End Sub
#End Region

    Private Sub frmPaintMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This runs on every activation, so the window is maximized again each time it regains
        ' focus.
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' The material coefficient is the base Keisu for the paint type plus the surcharge Keisu for
    ''' the same type. For example, 1.20 plus 0.10 gives 1.30 in Label15, which
    ''' txtPKotin_TextChanged later reads. The function returns False, leaving Label15 as it was,
    ''' when the base table has no row for the type.
    ''' </summary>
    Private Function srcPZairyo(ByVal sIro As String) As Boolean
        Dim iCnt As Integer = 0
        Dim dblKeisu As Double = 0
        Dim dRow() As DataRow
        Dim dRow1() As DataRow

        dRow = DsPZairyo1.PZairyohi.[Select]("PSyurui='" & sIro & "'")
        dRow1 = DsZairyoWarimasi1.Zairyo_warimasi.[Select]("PSyurui='" & sIro & "'")
        iCnt = dRow.Length
        If Not iCnt = 0 Then
            dblKeisu = CDbl(dRow(0).Item("Keisu")) + CDbl(dRow1(0).Item("Keisu"))
            Me.Label15.Text = dblKeisu.ToString("F")
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' The current colour, paint, function and vehicle are copied into module fields, and the base
    ''' index is looked up by vehicle, colour, paint and panel count. Writing TextBox2 makes
    ''' TextBox2_TextChanged compute the matching labor in TextBox3.
    ''' </summary>
    Private Sub srchKihonsisu()
        Dim iCnt As Integer = 0
        Dim dblKihonSisu As Double = 0
        Dim dRow() As DataRow

        mIroID = g_Kokyaku.IroID
        mIroSyurui = CStr(Me.cboToryo.SelectedValue)
        mKokino = g_Kokyaku.Koukinou
        mSyasyuID = CStr(Me.cboSyasyu.SelectedValue)
        mPanelMaisu = CInt(Me.cboMaisu.SelectedItem)
        dRow = DsP_PaintKihonSisu1.M_KihonSisu.[Select]("Syaryo='" & mSyasyuID & "' AND Iro='" & mIroID & "' AND Toryo='" & mIroSyurui & "' AND maisu='" & CStr(mPanelMaisu) & "'")
        iCnt = dRow.Length
        ' With no matching row, both the index and its labor are blanked. Clearing TextBox2 also
        ' fires its handler, but IsNumeric fails, so TextBox3 is left blank.
        If iCnt = 0 Then
            Me.TextBox2.Text = Nothing
            Me.TextBox3.Text = Nothing
        Else
            dblKihonSisu = CDbl(dRow(0).Item("sisu"))
            Me.TextBox2.Text = dblKihonSisu.ToString("F")
        End If
    End Sub

    '部品モジュール
    Private Sub srch_Parts(ByVal pid As Integer)
        ' Against an Integer, Nothing means 0, so a category value of 0 leaves the part list
        ' untouched.
        If pid <> Nothing Then
            Dim rCnt As Integer = 0
            Dim cCnt As Integer
            Dim i As Integer
            Dim k As Integer = 0
            Dim dRow() As DataRow

            cCnt = Me.DsPParts1.PaintDB.Columns.Count
            dRow = Me.DsPParts1.PaintDB.[Select]("Kcode=" & CStr(pid))
            rCnt = dRow.Length
            Me.lstSB.Items.Clear()
            ' aParts is rebuilt to match lstSB one for one: item i of the list has part code
            ' aParts(i). No matching rows gives an empty list and an empty array.
            Array.Clear(aParts, 0, aParts.Length)
            ReDim aParts(rCnt - 1)
            For i = 0 To rCnt - 1
                Me.lstSB.Items.Add(dRow(i).Item("SagyouNaiyou"))
                ' Part codes are PNo times 100, which leaves room for additions. PNo 12 becomes
                ' 1200, and additions built on it take 1201 and up.
                k = CInt(dRow(i).Item("PNo")) * 100
                aParts(i) = k
            Next
            dRow = Nothing
        End If

    End Sub
    Private Sub lstSK_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSK.SelectedIndexChanged
        Dim k As Integer
        k = CInt(Me.lstSK.SelectedValue)
        Call srch_Parts(k)
    End Sub
    ''' <summary>
    ''' The form counts as changed if either saved table has changes or the Label28 total differs
    ''' from the value taken at load.
    ''' </summary>
    Private Sub mnuPExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPExit.Click
        Dim m_Kei As Long = 0
        Try
            m_Kei = CLng(Me.Label28.Text)
        Catch ex As Exception
            m_Kei = 0
        End Try
        If Me.DsPaint1.HasChanges Or Me.DsPaintKisoFile1.HasChanges Or Not m_pKei = m_Kei Then
            Dim iMsg As Integer
            iMsg = MessageBox.Show("データが変更されております。保存しますか？", "保存", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Select Case iMsg
                Case DialogResult.Cancel, DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore
                    Exit Sub
                ' The Set routines copy the form state into the datasets first, and only then do
                ' the adapters write the datasets to the database. If anything fails, the message
                ' is shown and the form stays open.
                Case DialogResult.Yes
                    Try
                        Call SetPaintKiso()
                        Call SetPaintKisoDat()
                        Call SetBampaFileDat()
                        With frmM
                            .oleDaPaint.Update(Me.DsPaint1)
                            .oleDaPaintKisoFile.Update(Me.DsPaintKisoFile1)
                            .oleDaBampaFile.Update(Me.DsBampaFile1)
                        End With
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try
                ' Choosing No rolls back only the paint table's changes before closing. Cancel
                ' keeps the form open.
                Case DialogResult.No
                    Me.DsPaint1.tbl_PaintSS.RejectChanges()
                Case Else
                    Exit Sub
            End Select
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' This resets every g_PaintKs field to zero or Nothing.
    ''' </summary>
    Private Sub PKS_Clr()
        g_PaintKs.PKNo = Nothing
        g_PaintKs.Kiso_KS = 0
        g_PaintKs.Kiso_Maisu = 0
        g_PaintKs.Teiinpei_KS = 0
        g_PaintKs.KS_2S = 0
        g_PaintKs.FS_2T = 0
        g_PaintKs.Syurui_2T = Nothing
        g_PaintKs.Mai_2T = 0
        g_PaintKs.DSS_FS = 0
        g_PaintKs.DSS_Maisu = 0
        g_PaintKs.BStrp_FS = 0
        g_PaintKs.BStrp_Maisu = 0
        g_PaintKs.Bsring_FS = 0
        g_PaintKs.Bsring_Mai = 0
        g_PaintKs.Bwax_FS = 0
        g_PaintKs.Bwax_Maisu = 0
        g_PaintKs.Both_FS = 0
        g_PaintKs.Both_Bln = Nothing
        g_PaintKs.Pint_Kotin_Ssum = 0
        g_PaintKs.KK_Ssum = 0
        g_PaintKs.FS_Ssum = 0
        g_PaintKs.Pint_Kotin_Sum = 0
        g_PaintKs.Pint_Zairyo_Sum = 0
        g_PaintKs.Paint_Sum = 0
        g_PaintKs.Toryou = Nothing
        g_PaintKs.SyasyuID = Nothing
        g_PaintKs.Syasyu = 0
    End Sub
    ''' <summary>
    ''' A negative index means nothing is selected and is ignored. Otherwise the part name and code
    ''' are loaded and the index, labor and material boxes are cleared for new input.
    ''' </summary>
    Private Sub lstSB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSB.SelectedIndexChanged
        Dim i As Integer
        Dim str As String
        Dim k As Integer

        str = CStr(Me.lstSB.SelectedItem)
        i = Me.lstSB.SelectedIndex
        If i < 0 Then
            Exit Sub
        End If
        k = aParts(i)
        With txtBuhinName
            .Text = Nothing
            .Text = str
        End With
        Me.lblPBNo.Text = k.ToString
        Me.txtPSisu.Text = Nothing
        Me.txtPKotin.Text = Nothing
        Me.txtPZairyo.Text = Nothing
    End Sub
    Private Sub txtPSisu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPSisu.KeyPress
        ' Only digits, minus, backspace and period are kept. Enter is let through and sends Tab,
        ' which moves focus on and so triggers Leave.
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
        If e.KeyChar = "-"c Or e.KeyChar = vbBack Or e.KeyChar = "."c Then
            e.Handled = False
        End If
        If e.KeyChar = vbCr Then
            e.Handled = False
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If
    End Sub
    Private Sub txtPSisu_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPSisu.Leave
        Dim dblSisu As Double
        If Me.txtPSisu.Text = Nothing Then
            Exit Sub
        Else
            If IsNumeric(Me.txtPSisu.Text) Then
                dblSisu = CDbl(Me.txtPSisu.Text)
                ' Labor is formatted with "#,###;-#,###", so a negative value shows a leading
                ' minus and a zero value gives an empty string. Setting txtPKotin also
                ' recalculates material through its TextChanged handler.
                Me.txtPKotin.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")
                Me.txtPSisu.Text = dblSisu.ToString("F")
                If dblSisu < 0 Then
                    Me.txtPSisu.ForeColor = Color.Red
                Else
                    Me.txtPSisu.ForeColor = Color.Black
                End If
            End If
        End If
    End Sub

    Private Sub cboToryo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboToryo.SelectedIndexChanged
        Call srchKihonsisu()
    End Sub

    Private Sub cboMaisu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMaisu.SelectedIndexChanged
        Call srchKihonsisu()
    End Sub
    Private Sub chkTeiinpei_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTeiinpei.CheckedChanged
        ' Unchecking disables the low-hiding panel and clears its boxes. Checking loads the
        ' general addition index and works out its labor in TextBox5.
        If Me.chkTeiinpei.Checked = False Then
            Call CtlTeiinpei(2, False)
            Me.TextBox4.Text = Nothing
            Me.TextBox5.Text = Nothing
        Else
            Call CtlTeiinpei(2, True)
            Me.TextBox4.Text = (stTeiInpei("加算指数", "加算指数")).ToString("F")
            Dim dblSisu As Double
            If IsNumeric(Me.TextBox4.Text) Then
                dblSisu = CDbl(Me.TextBox4.Text)
                Me.TextBox5.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")
                Me.TextBox4.Text = dblSisu.ToString("F")
            End If
        End If
    End Sub
    '低隠蔽塗料加算
    Private Function stTeiInpei(ByVal syu As String, ByVal bui As String) As Double
        Dim iCnt As Integer = 0
        Dim dbl As Double
        Dim dRow() As DataRow

        dRow = DsTeiInpei1.TeiInpeiDB.Select("Syu='" & syu & "' AND Bui='" & bui & "'")
        iCnt = dRow.Length
        If iCnt = 0 Then
            Return dbl
        Else
            Return CDbl(dRow(0).Item("Sisu"))
        End If
    End Function
    'Stringから指定の部品名抽出
    Private Sub selStr()
        ' Everything from the first "<" to the end is removed and the rest trimmed. "Door <<
        ' 低隠蔽塗料加算（ﾙｰﾌ) >>" becomes "Door", so a new addition label replaces the old one instead of
        ' stacking on it.
        If Me.txtBuhinName.Text = Nothing Then
            Exit Sub
        End If
        Dim iFstr As Integer = Me.txtBuhinName.Text.IndexOf("<")
        If iFstr < 0 Then
            Exit Sub
        End If
        Dim iLenstr As Integer = Me.txtBuhinName.Text.Length()
        Dim iLastr As Integer = iLenstr - iFstr
        Dim buf As String = Nothing
        buf = Me.txtBuhinName.Text.Remove(iFstr, iLastr)
        Me.txtBuhinName.Text = Nothing
        Me.txtBuhinName.Text = buf.Trim
    End Sub
    ''' <summary>
    ''' When bln is False the panel is disabled and cleared. When bln is True the panel is enabled.
    ''' The roof buttons follow bln only when flg is 2.
    ''' </summary>
    Private Sub CtlTeiinpei(ByVal flg As Short, ByVal bln As Boolean)
        Dim ign As Boolean = True
        If bln = False Then
            Me.pnlTeiinpei.Enabled = False
            Me.TextBox4.Text = Nothing
            Me.TextBox5.Text = Nothing
            If flg = 2 Then
                Me.btnTRoof.Enabled = bln
                Me.btnUnTRoof.Enabled = bln
            End If
        ElseIf bln = ign Then
            Me.pnlTeiinpei.Enabled = True
            If flg = 2 Then
                Me.btnTRoof.Enabled = bln
                Me.btnUnTRoof.Enabled = bln
            End If
        End If
    End Sub
    Private Sub btnTRoof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTRoof.Click
        If Me.lblPBNo.Text = Nothing Then
            MsgBox("作業パネルが未選択です。")
            Exit Sub
        End If

        '部品名抽出
        Call selStr()
        ' For roof low-hiding additions, the category value and this location select the index
        ' from the low-hiding table.
        Dim iBuiy As String = "ﾙｰﾌ"
        Dim bi As String
        Dim bno As Integer
        Dim dblSisu As Double
        bi = CStr(Me.cboKubun.SelectedValue)
        ' The code is rounded down to its part base. For example, 1203 becomes 1200.
        bno = (CInt(Me.lblPBNo.Text) \ 100) * 100
        Me.txtBuhinName.Text += " << 低隠蔽塗料加算（" & iBuiy & ") >>"
        Me.txtPSisu.Text = (stTeiInpei(bi, iBuiy)).ToString("F")
        ' The shared counter runs from 1 to 49, going back to 1 after 49. Low-hiding additions
        ' therefore take sub-codes 01 to 49 of the part's block of 100, such as 1200 plus 5 giving
        ' 1205.
        If g_TeiinpeiIdx > 48 Then
            g_TeiinpeiIdx = 0
        End If
        g_TeiinpeiIdx += 1
        Me.lblPBNo.Text = (bno + g_TeiinpeiIdx).ToString

        If IsNumeric(Me.txtPSisu.Text) Then
            dblSisu = CDbl(Me.txtPSisu.Text)
            Me.txtPKotin.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")
            Me.txtPSisu.Text = dblSisu.ToString("F")
        End If
        ' Focus moves to btnAdd so the prepared line can be added straight away.
        Me.btnAdd.Select()
    End Sub
    Private Sub btnUnTRoof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnTRoof.Click
        If Me.lblPBNo.Text = Nothing Then
            MsgBox("作業パネルが未選択です。")
            Exit Sub
        End If

        Call selStr()
        ' This matches the roof handler but uses the non-roof location key, and it shares the same
        ' 1 to 49 counter.
        Dim iBuiy As String = "ﾙｰﾌ以外"
        Dim bi As String
        Dim bno As Integer
        Dim dblSisu As Double
        bi = CStr(Me.cboKubun.SelectedValue)
        bno = (CInt(Me.lblPBNo.Text) \ 100) * 100
        Me.txtBuhinName.Text += " << 低隠蔽塗料加算（" & iBuiy & ") >>"
        Me.txtPSisu.Text = (stTeiInpei(bi, iBuiy)).ToString("F")
        If g_TeiinpeiIdx > 48 Then
            g_TeiinpeiIdx = 0
        End If
        g_TeiinpeiIdx += 1
        Me.lblPBNo.Text = (bno + g_TeiinpeiIdx).ToString

        If IsNumeric(Me.txtPSisu.Text) Then
            dblSisu = CDbl(Me.txtPSisu.Text)
            Me.txtPKotin.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")
            Me.txtPSisu.Text = dblSisu.ToString("F")
        End If
        Me.btnAdd.Select()
    End Sub
    Private Sub chk2S_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk2S.CheckedChanged
        If Me.chk2S.Checked = False Then
            Call Ctl2S(2, False)
            Me.TextBox7.Text = Nothing
            Me.TextBox6.Text = Nothing
        Else
            ' Checking enables the two-coat solid panel and loads its general addition index, and
            ' its labor goes into TextBox7. Unchecking clears both boxes.
            Call Ctl2S(2, True)
            Me.TextBox6.Text = (st2Sorid("加算指数")).ToString("F")
            Dim dblSisu As Double
            If IsNumeric(Me.TextBox6.Text) Then
                dblSisu = CDbl(Me.TextBox6.Text)
                Me.TextBox7.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")
                Me.TextBox6.Text = dblSisu.ToString("F")
            End If
        End If
    End Sub
    ''' <summary>
    ''' This follows the same pattern as CtlTeiinpei, for the two-coat solid panel and its roof
    ''' buttons.
    ''' </summary>
    Private Sub Ctl2S(ByVal flg As Short, ByVal bln As Boolean)
        Dim ign As Boolean = True
        If bln = False Then
            Me.pnl2S.Enabled = False
            Me.TextBox6.Text = Nothing
            Me.TextBox7.Text = Nothing
            If flg = 2 Then
                Me.btn2SRoof.Enabled = bln
                Me.btnUn2SRoof.Enabled = bln
            End If
        ElseIf bln = ign Then
            Me.pnl2S.Enabled = ign
            If flg = 2 Then
                Me.btn2SRoof.Enabled = bln
                Me.btnUn2SRoof.Enabled = bln
            End If
        End If
    End Sub
    '2Sorid
    Private Function st2Sorid(ByVal bui As String) As Double
        Dim iCnt As Integer = 0
        Dim dRow() As DataRow
        Dim dblSisu As Double

        dRow = Da2Sorid1.SoridTone.[Select]("Bui='" & bui & "'")
        iCnt = dRow.Length
        If Not iCnt = 0 Then
            Return CDbl(dRow(0).Item("Sisu"))
        End If
        Return dblSisu
    End Function
    Private Sub btn2SRoof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2SRoof.Click
        If Me.lblPBNo.Text = Nothing Then
            MsgBox("作業パネルが未選択です。")
            Exit Sub
        End If

        Call selStr()
        Dim iBuiy As String = "ﾙｰﾌ"
        Dim bno As Integer
        Dim dblSisu As Double
        bno = (CInt(Me.lblPBNo.Text) \ 100) * 100
        Me.txtBuhinName.Text += " << 2ｺｰﾄｿﾘｯﾄﾞ加算（" & iBuiy & ") >>"
        Me.txtPSisu.Text = (st2Sorid(iBuiy)).ToString("F")
        ' The two-coat counter runs from 51 to 99, going back to 51 after 99. Its sub-codes
        ' therefore never collide with the low-hiding range 01 to 49 in the same part block. For
        ' example, 1200 plus 51 gives 1251.
        If g_2SoridIdx > 98 Then
            g_2SoridIdx = 50
        End If
        g_2SoridIdx += 1
        Me.lblPBNo.Text = (bno + g_2SoridIdx).ToString

        If IsNumeric(Me.txtPSisu.Text) Then
            dblSisu = CDbl(Me.txtPSisu.Text)
            Me.txtPKotin.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")
            Me.txtPSisu.Text = dblSisu.ToString("F")
        End If
        Me.btnAdd.Select()
    End Sub
    Private Sub btnUn2SRoof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUn2SRoof.Click
        If Me.lblPBNo.Text = Nothing Then
            MsgBox("作業パネルが未選択です。")
            Exit Sub
        End If

        Call selStr()
        ' This matches btn2SRoof_Click but for the non-roof location, and it shares the 51 to 99
        ' counter.
        Dim iBuiy As String = "ﾙｰﾌ以外"
        Dim bno As Integer
        Dim dblSisu As Double
        bno = (CInt(Me.lblPBNo.Text) \ 100) * 100
        Me.txtBuhinName.Text += " << 2ｺｰﾄｿﾘｯﾄﾞ加算（" & iBuiy & ") >>"
        Me.txtPSisu.Text = (st2Sorid(iBuiy)).ToString("F")
        If g_2SoridIdx > 98 Then
            g_2SoridIdx = 50
        End If
        g_2SoridIdx += 1
        Me.lblPBNo.Text = (bno + g_2SoridIdx).ToString

        If IsNumeric(Me.txtPSisu.Text) Then
            dblSisu = CDbl(Me.txtPSisu.Text)
            Me.txtPKotin.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")
            Me.txtPSisu.Text = dblSisu.ToString("F")
        End If
        Me.btnAdd.Select()
    End Sub
    ''' <summary>
    ''' This recomputes the base labor whenever the base index text changes, whether srchKihonsisu
    ''' or the user changed it.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Dim dblSisu As Double
        If IsNumeric(Me.TextBox2.Text) Then
            dblSisu = CDbl(Me.TextBox2.Text)
            Me.TextBox3.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")

        End If

    End Sub
    ''' <summary>
    ''' This recomputes the low-hiding labor after the user edits its index, and reformats the index
    ''' with the "F" format.
    ''' </summary>
    Private Sub TextBox4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.Validated
        Dim dblSisu As Double
        If IsNumeric(Me.TextBox4.Text) Then
            dblSisu = CDbl(Me.TextBox4.Text)
            Me.TextBox5.Text = (KoutinKeisan(dblSisu)).ToString("#,###;-#,###")
            Me.TextBox4.Text = dblSisu.ToString("F")
        End If
    End Sub
    ''' <summary>
    ''' Material cost comes from GoukeiKeisan.koutin, using the coefficient, the labor and the digit
    ''' and rounding settings in g_Denpyo.
    ''' </summary>
    Private Function stZairyouKeisan(ByVal koutin As Long, ByVal keisu As Double) As Long
        If IsNumeric(koutin) Then
            Dim cls As GoukeiKeisan = New GoukeiKeisan
            Dim iRound As Short = g_Denpyo.fRound
            Dim iKeta As Short = g_Denpyo.fKeta
            Dim genka As Long = 0
            genka = cls.koutin(keisu, koutin, iKeta, iRound)
            cls = Nothing
            Return genka
        End If
    End Function
    ''' <summary>
    ''' Material is recalculated from the Label15 coefficient each time the labor text changes.
    ''' Conversion failures are swallowed and leave 0 in place.
    ''' </summary>
    Private Sub txtPKotin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPKotin.TextChanged
        If IsNumeric(Me.txtPKotin.Text) Then
            Dim dblKeisu As Double = 0
            Dim sKotin As Integer = 0
            Try
                dblKeisu = CDbl(Me.Label15.Text)
            Catch ex As Exception
            End Try
            Try
                sKotin = CInt(Me.txtPKotin.Text)
            Catch ex As Exception
            End Try
            Try
                Me.txtPZairyo.Text = (stZairyouKeisan(sKotin, dblKeisu)).ToString("#,###;-#,###")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub txtPKotin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPKotin.KeyPress
        ' The rules are the same as for the index box, except that a period is rejected, because
        ' labor is whole money.
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
        If e.KeyChar = "-"c Or e.KeyChar = vbBack Then
            e.Handled = False
        End If
        If e.KeyChar = vbCr Then
            e.Handled = False
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If
    End Sub
    Private Sub txtPKotin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPKotin.Leave
        If Me.txtPKotin.Text = Nothing Then
            Exit Sub
        Else
            If IsNumeric(Me.txtPKotin.Text) Then
                Dim lKotin As Long
                lKotin = CLng(Me.txtPKotin.Text)
                ' Negative labor is shown in red.
                If lKotin < 0 Then
                    Me.txtPKotin.ForeColor = Color.Red
                Else
                    Me.txtPKotin.ForeColor = Color.Black
                End If
            End If
        End If
    End Sub
    Private Sub frmPaintMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' The mutex is released only if this instance acquired it in Load.
        If Not mtxPaintMain Is Nothing Then
            mtxPaintMain.ReleaseMutex()
            mtxPaintMain.Close()
            mtxPaintMain = Nothing
        End If
        Me.DsPPanelKubun1 = Nothing
        Me.DsPPanelHani1 = Nothing
        Me.DsBI1.Clear()
        Me.DsPParts1 = Nothing
        Me.DsPKubun1 = Nothing
        Me.DsSyasyu1 = Nothing
        Me.DsToryo1 = Nothing
        Me.DsPaint1 = Nothing
        Me.DsP_PaintKihonSisu1 = Nothing
        Me.DsPZairyo1 = Nothing
        Me.DsTeiInpei1 = Nothing
        Me.Da2Sorid1 = Nothing
        Me.Text = Nothing
        ' The main form's title is reset after this window closes.
        frmM.Text = Nothing
        frmM.Text = "自動車修理見積書V2－見積書"
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Changing the vehicle, including each step of the matching loop in Load, runs the base index
    ''' lookup again.
    ''' </summary>
    Private Sub cboSyasyu_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSyasyu.SelectedIndexChanged
        Call srchKihonsisu()
    End Sub
End Class
