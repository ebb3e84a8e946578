''' <summary>
''' A dialog for the extra surcharge items on a paint estimate: two-tone, door sash, body stripe,
''' body sealing, rust-proof wax and booth. On load it fills seven lookup datasets through the main
''' form's data adapters and restores earlier choices from g_PaintKs. Each input drives a chain of
''' handlers: the index label is set, the label's TextChanged turns it into an amount with
''' calkKoutin, the pair goes into one arSyoukei slot, and SyoukeiKeisan redraws the subtotals. The
''' OK button copies the inputs back into g_PaintKs and passes the totals to the paint form.
''' </summary>
Public Class dlgFukasisu
    ''' <summary>
    ''' The form that is active when this dialog is built is taken as the main form. Load uses its
    ''' adapters, so the dialog has to be created while frmMain is the active form.
    ''' </summary>
    Private frmM As frmMain = ActiveForm

    ''' <summary>
    ''' One item's index and amount. The arSyoukei slots are fixed: 0 two-tone, 1 door sash, 2 body
    ''' stripe, 3 sealing, 4 wax, 5 booth.
    ''' </summary>
    Private Structure pSyoukei
        Dim SyoukeiSisu As Double
        Dim SyoukeiKingaku As Long
    End Structure

    Private PaintRate As Integer = g_Denpyo.PRate
    ''' <summary>
    ''' With the parameterless constructor this stays a fresh, unshown paint form. OK then writes
    ''' its totals into that form and not into the caller's.
    ''' </summary>
    Private frmPM As New frmPaintMain
    Private arSyoukei(5) As pSyoukei

    Public Sub New()
        MyBase.New()

        'Windows Form デザイナのサポートに必要です。
        Call InitializeComponent()
    End Sub

    ''' <summary>
    ''' The paint form passed in here is the one that receives the subtotal and two-tone index when
    ''' OK is pressed.
    ''' </summary>
    Public Sub New(ByVal fPM As frmPaintMain)
        'Windows Form デザイナのサポートに必要です。
        Call InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        frmPM = fPM
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Every dataset is cleared before it is filled, so reopening never doubles the rows. The fills
    ''' have to finish before any selection is set, because the change handlers look rows up in
    ''' these tables.
    ''' </summary>
    Private Sub dlgFukasisu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Me.Ds2Tone1.Clear()
        Call Me.frmM.oleDa2Tone.Fill(Me.Ds2Tone1)

        Call Me.DsDst2Tone1.Clear()
        Call Me.frmM.oleDaDst2Tone.Fill(Me.DsDst2Tone1)

        Call Me.DsDoorSassyu1.Clear()
        Call Me.frmM.oleDaDorSassyu.Fill(Me.DsDoorSassyu1)

        Call Me.DsBodyStripe1.Clear()
        Call Me.frmM.oleDaBodyStripe.Fill(Me.DsBodyStripe1)

        Call Me.DsSheeling1.Clear()
        Call Me.frmM.oleDaSheeling.Fill(Me.DsSheeling1)

        Call Me.DsWax1.Clear()
        Call Me.frmM.oleDaWax.Fill(Me.DsWax1)

        Call Me.DsBooth1.Clear()
        Call Me.frmM.oleDaBooth.Fill(Me.DsBooth1)

        ' The tone index is set to 1 and then to 0 so that index 0 counts as a change and its
        ' handler runs. The count is set first, so that the handler already has a count to use.
        ' This needs at least two tones in the list.
        Me.cbo2tone.SelectedIndex = 1
        Me.cbo2TMaisu.SelectedIndex = 0
        Me.cbo2tone.SelectedIndex = 0

        Call Me.FukasisuDataRead()

    End Sub

    ''' <summary>
    ''' Restores the saved inputs. Each selection or text it sets fires that item's change handler,
    ''' which recomputes the labels and the arSyoukei slot. A stored zero leaves the control as Load
    ''' set it.
    ''' </summary>
    Private Sub FukasisuDataRead()
        Dim FukaR As Integer, FueruR As Integer, PutaR As Integer
        Dim SheelingR As Integer, WaxR As Integer, bolBooth As Boolean
        Dim f2Tone As String = Nothing
        Dim idx As Integer, Idx2 As Integer, Idx3 As Integer, Idx4 As Integer
        Dim idx5 As Integer, idx6 As Integer, idx8 As Integer
        Dim idx9 As Integer

        If g_PaintKs.Syurui_2T <> Nothing Then
            f2Tone = g_PaintKs.Syurui_2T
            Idx2 = Me.DsDst2Tone1.M_2Tone.Count
            ' Combo index idx is matched to row idx of the tone table, which assumes the combo
            ' lists the rows in table order.
            For idx = 0 To Idx2 - 1
                If f2Tone = CStr(Me.DsDst2Tone1.M_2Tone.Item(idx).Item("Tone")) Then
                    Me.cbo2tone.SelectedIndex = idx
                    Exit For
                End If
            Next
        End If

        FukaR = 0
        If g_PaintKs.Mai_2T <> 0 Then
            FukaR = g_PaintKs.Mai_2T
            Idx3 = Me.cbo2TMaisu.Items.Count
            For idx5 = 0 To Idx3 - 1
                If FukaR = CInt(cbo2TMaisu.Items.Item(idx5)) Then
                    Me.cbo2TMaisu.SelectedIndex = idx5
                    Exit For
                End If
            Next
        End If

        FueruR = 0
        If g_PaintKs.DSS_Maisu <> 0 Then
            FueruR = g_PaintKs.DSS_Maisu
            Idx4 = Me.cboDoorSMaisu.Items.Count
            For idx6 = 0 To Idx4 - 1
                If FueruR = CInt(Me.cboDoorSMaisu.Items.Item(idx6)) Then
                    Me.cboDoorSMaisu.SelectedIndex = idx6
                    Exit For
                End If
            Next
        End If

        PutaR = 0
        If g_PaintKs.BStrp_Maisu <> 0 Then
            PutaR = g_PaintKs.BStrp_Maisu
            idx9 = Me.cboBStripeMaisu.Items.Count
            For idx8 = 0 To idx9 - 1
                If PutaR = CInt(Me.cboBStripeMaisu.Items.Item(idx8)) Then
                    Me.cboBStripeMaisu.SelectedIndex = idx8
                    Exit For
                End If
            Next
        End If

        SheelingR = 0
        If g_PaintKs.Bsring_Mai <> 0 Then
            SheelingR = g_PaintKs.Bsring_Mai
            Me.txtBSheelmaisu.Text = SheelingR.ToString()
        Else
            Me.txtBSheelmaisu.Text = Nothing
        End If

        WaxR = 0
        If g_PaintKs.Bwax_Maisu <> 0 Then
            WaxR = g_PaintKs.Bwax_Maisu
            Me.txtWaxMaisu.Text = WaxR.ToString()
        Else
            Me.txtWaxMaisu.Text = Nothing
        End If

        ' A Boolean Nothing is False, so Case Nothing catches False. If the box is already
        ' unchecked, no CheckedChanged fires and slot 5 keeps its default of zero.
        bolBooth = g_PaintKs.Both_Bln
        Select Case bolBooth
            Case Nothing
                Me.chkBooth.Checked = False
            Case True
                Me.chkBooth.Checked = True
        End Select

        Call Me.SyoukeiKeisan()
    End Sub

    '入力データ格納
    Private Sub SetFukaData()
        Dim bBooth As Boolean

        g_PaintKs.Syurui_2T = Nothing
        Try
            g_PaintKs.Syurui_2T = Me.cbo2tone.SelectedValue
        Catch ex As Exception
            g_PaintKs.Syurui_2T = Nothing
        End Try

        g_PaintKs.Mai_2T = 0
        ' Comparing a String to Nothing in VB treats an empty string as equal, so this branch runs
        ' only for non-empty text. The same holds for every Text <> Nothing test in this class.
        If Me.cbo2TMaisu.Text <> Nothing Then
            g_PaintKs.Mai_2T = Me.cbo2TMaisu.Text
        Else
            g_PaintKs.Mai_2T = 0
        End If

        Try
            ' The label text is converted implicitly. If it is empty or cannot be parsed, the
            ' catch stores 0.0.
            g_PaintKs.FS_2T = Me.lbl2TSisu.Text
        Catch ex As Exception
            g_PaintKs.FS_2T = 0.0R
        End Try

        g_PaintKs.DSS_Maisu = 0
        If Me.cboDoorSMaisu.Text <> Nothing Then
            g_PaintKs.DSS_Maisu = Me.cboDoorSMaisu.Text
        Else
            g_PaintKs.DSS_Maisu = 0
        End If

        g_PaintKs.BStrp_Maisu = 0
        If Me.cboBStripeMaisu.Text <> Nothing Then
            g_PaintKs.BStrp_Maisu = Me.cboBStripeMaisu.Text
        Else
            g_PaintKs.BStrp_Maisu = 0
        End If

        If Me.txtBSheelmaisu.Text <> Nothing Then
            g_PaintKs.Bsring_Mai = Me.txtBSheelmaisu.Text
        Else
            g_PaintKs.Bsring_Mai = 0
        End If

        If Me.txtWaxMaisu.Text <> Nothing Then
            g_PaintKs.Bwax_Maisu = Me.txtWaxMaisu.Text
        Else
            g_PaintKs.Bwax_Maisu = 0
        End If

        bBooth = Me.chkBooth.Checked
        Select Case bBooth
            Case Nothing
                g_PaintKs.Both_Bln = False
            Case True
                g_PaintKs.Both_Bln = True
        End Select

    End Sub

    ''' <summary>
    ''' This handler and the count handler below do the same work, so changing either combo
    ''' recomputes the two-tone index.
    ''' </summary>
    Private Sub cbo2tone_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo2tone.SelectedIndexChanged
        Me.lbl2TSisu.Text = Nothing

        Dim myTone As String = Me.cbo2tone.SelectedValue
        Dim myMai As Integer = 0
        If Me.cbo2TMaisu.Text <> Nothing Then
            myMai = Me.cbo2TMaisu.Text
        End If

        Me.lbl2TSisu.Text = f2Tdat(myTone, myMai).ToString("F")
    End Sub

    Private Sub cbo2TMaisu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo2TMaisu.SelectedIndexChanged
        Me.lbl2TSisu.Text = Nothing

        Dim myTone As String = Me.cbo2tone.SelectedValue
        Dim myMai As Integer = 0
        If Me.cbo2TMaisu.Text <> Nothing Then
            myMai = Me.cbo2TMaisu.Text
        End If

        Me.lbl2TSisu.Text = f2Tdat(myTone, myMai).ToString("F")
    End Sub
    '２トーン指数
    Private Sub lbl2TSisu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl2TSisu.TextChanged
        Dim mySisu As Double = Nothing
        If Me.lbl2TSisu.Text <> Nothing Then
            mySisu = Me.lbl2TSisu.Text
        End If

        Me.lbl2TKingaku.Text = calkKoutin(mySisu)

        Dim myKingaku As Long
        If Me.lbl2TKingaku.Text <> Nothing Then
            myKingaku = Me.lbl2TKingaku.Text
        End If

        g_PaintKs.FS_2T = mySisu

        ' Slot 0 holds two-tone. The subtotal is recomputed straight away.
        arSyoukei(0).SyoukeiSisu = mySisu
        arSyoukei(0).SyoukeiKingaku = myKingaku

        Call Me.SyoukeiKeisan()

    End Sub

    '２トーン
    Private Function f2Tdat(ByVal Syu As String, ByVal Mai As Integer) As Double
        If Syu = Nothing Then Exit Function
        If Mai = 0 Then Exit Function

        ' Single quotes are doubled so that a tone name cannot break the filter. For example, tone
        ' A'B with count 2 gives Tone='A''B' AND Maisu=2. Only the first matching row is used.
        Dim dstRow() As DataRow = Me.Ds2Tone1.M_2Tone.Select("Tone='" & Replace(Syu, "'", "''") & "' AND Maisu=" & Mai)

        If dstRow.Length <> 0 Then
            Return CType(dstRow(0).Item("sisu"), Double)
        End If
    End Function

    Private Sub cboDoorSMaisu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDoorSMaisu.SelectedIndexChanged
        Me.lblDSsisu.Text = Nothing

        ' The combo text is converted to Integer implicitly, so the list entries must be numeric.
        Dim myMai As Integer = Me.cboDoorSMaisu.Text

        Me.lblDSsisu.Text = fDoorSassyu(myMai).ToString("F")
    End Sub

    Private Sub lblDSsisu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDSsisu.TextChanged
        Dim mySisu As Double = Nothing
        Dim myKingaku As Long = Nothing
        If Me.lblDSsisu.Text <> Nothing Then
            mySisu = Me.lblDSsisu.Text
        End If

        Me.lblDSkingaku.Text = calkKoutin(mySisu)
        If Me.lblDSkingaku.Text <> Nothing Then
            myKingaku = Me.lblDSkingaku.Text
        End If

        g_PaintKs.DSS_FS = mySisu

        arSyoukei(1).SyoukeiSisu = mySisu
        arSyoukei(1).SyoukeiKingaku = myKingaku

        Call Me.SyoukeiKeisan()
    End Sub

    'ドアサッシュ
    Private Function fDoorSassyu(ByVal mai As Integer) As Double
        If mai = 0 Then Exit Function

        Dim dstRow() As DataRow = Me.DsDoorSassyu1.SasyuDB.Select("Mai=" & mai)
        If dstRow.Length <> 0 Then
            Return CType(dstRow(0).Item("Sisu"), Double)
        End If

    End Function

    Private Sub cboBStripeMaisu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBStripeMaisu.SelectedIndexChanged
        Me.lblBStripeSisu.Text = Nothing

        Dim myMai As Integer = Me.cboBStripeMaisu.Text

        Me.lblBStripeSisu.Text = fBodyStripe(myMai).ToString("F")
    End Sub

    'ボディーストライプ
    Private Function fBodyStripe(ByVal mai As Integer) As Double
        If mai = 0 Then Exit Function

        Dim dstRow() As DataRow = Me.DsBodyStripe1.Sutoraip.Select("Mai=" & mai)
        If dstRow.Length <> 0 Then
            Return CType(dstRow(0).Item("Sisu"), Double)
        End If
    End Function

    Private Sub lblBStripeSisu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBStripeSisu.TextChanged
        Dim mySisu As Double = Nothing
        Dim myKingaku As Long = Nothing
        If Me.lblBStripeSisu.Text <> Nothing Then
            mySisu = Me.lblBStripeSisu.Text
        End If

        Me.lblBStrypeKingaku.Text = calkKoutin(mySisu)

        If Me.lblBStrypeKingaku.Text <> Nothing Then
            myKingaku = Me.lblBStrypeKingaku.Text
        End If

        g_PaintKs.BStrp_FS = mySisu

        arSyoukei(2).SyoukeiSisu = mySisu
        arSyoukei(2).SyoukeiKingaku = myKingaku

        Call Me.SyoukeiKeisan()

    End Sub

    ''' <summary>
    ''' The sealing index grows in a straight line: count times the Sisu of the first sealing row.
    ''' For example, 3 × 1.5 shows 4.50. Empty text leaves the label cleared, and the label handler
    ''' then zeros slot 3.
    ''' </summary>
    Private Sub txtBSheelmaisu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBSheelmaisu.TextChanged
        Me.lblBSeelSisu.Text = Nothing
        Dim myMai As Integer
        Dim mySisu As Double = 0.0R
        myMai = 0
        Dim myMaeS As Double = 0.0R
        If Me.txtBSheelmaisu.Text <> Nothing Then
            myMai = Me.txtBSheelmaisu.Text
            ' Only row 0 of the sealing table is read, so the table needs at least one row.
            mySisu = Me.DsSheeling1.SeelingDB.Item(0).Item("Sisu")
            myMaeS = myMai * mySisu
            Me.lblBSeelSisu.Text = myMaeS.ToString("F")
        End If
    End Sub

    'ボディーシーリング
    Private Sub lblBSeelSisu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblBSeelSisu.TextChanged
        Dim mySisu As Double = Nothing
        Dim myKingaku As Long = Nothing
        If Me.lblBSeelSisu.Text <> Nothing Then
            mySisu = Me.lblBSeelSisu.Text
        End If

        Me.lblBSeelKingaku.Text = calkKoutin(mySisu)

        If Me.lblBSeelKingaku.Text <> Nothing Then
            myKingaku = Me.lblBSeelKingaku.Text
        End If

        g_PaintKs.Bsring_FS = mySisu

        arSyoukei(3).SyoukeiSisu = mySisu
        arSyoukei(3).SyoukeiKingaku = myKingaku

        Call Me.SyoukeiKeisan()
    End Sub

    ''' <summary>
    ''' Uses the same count-times-first-row rule as sealing, applied to the wax table.
    ''' </summary>
    Private Sub txtWaxMaisu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWaxMaisu.TextChanged
        Me.lblWaxSisu.Text = Nothing
        Dim myMai As Integer
        Dim mySisu As Double = 0.0R
        myMai = 0
        Dim myMaeS As Double = 0.0R
        If Me.txtWaxMaisu.Text <> Nothing Then
            myMai = Me.txtWaxMaisu.Text
            mySisu = Me.DsWax1.WaxDB.Item(0).Item("Sisu")
            myMaeS = myMai * mySisu
            Me.lblWaxSisu.Text = myMaeS.ToString("F")
        End If

    End Sub
    '防錆ワックス
    Private Sub lblWaxSisu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWaxSisu.TextChanged
        Dim mySisu As Double = Nothing
        Dim myKingaku As Long = Nothing
        If Me.lblWaxSisu.Text <> Nothing Then
            mySisu = Me.lblWaxSisu.Text
        End If

        Me.lblWaxKingaku.Text = calkKoutin(mySisu)

        If Me.lblWaxKingaku.Text <> Nothing Then
            myKingaku = Me.lblWaxKingaku.Text
        End If

        g_PaintKs.Bwax_FS = mySisu

        arSyoukei(4).SyoukeiSisu = mySisu
        arSyoukei(4).SyoukeiKingaku = myKingaku

        Call Me.SyoukeiKeisan()

    End Sub

    ''' <summary>
    ''' When unchecked, mySisu stays 0, so slot 5 and Both_FS are zeroed. When checked, the first
    ''' booth row's Sisu is used as a flat index and does not depend on any count.
    ''' </summary>
    Private Sub chkBooth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBooth.CheckedChanged
        Dim mySisu As Double = Nothing
        Dim myKingaku As Long = Nothing

        Dim BooS As Double
        Select Case Me.chkBooth.Checked
            Case Nothing
                Me.lblBoothSisu.Text = Nothing
                Me.lblBoothKingaku.Text = Nothing
            Case True
                BooS = 0.0R
                mySisu = Me.DsBooth1.BoothDB.Item(0).Item("Sisu")
                Me.lblBoothSisu.Text = mySisu.ToString("F")
                Me.lblBoothKingaku.Text = Nothing
                If Me.lblBoothSisu.Text <> Nothing Then
                    ' The amount is computed from the formatted label text, to match the other
                    ' items.
                    BooS = Me.lblBoothSisu.Text
                End If
                Me.lblBoothKingaku.Text = calkKoutin(BooS)
        End Select

        If Me.lblBoothKingaku.Text <> Nothing Then
            myKingaku = Me.lblBoothKingaku.Text
        End If

        g_PaintKs.Both_FS = mySisu

        arSyoukei(5).SyoukeiSisu = mySisu
        arSyoukei(5).SyoukeiKingaku = myKingaku

        Call Me.SyoukeiKeisan()

    End Sub

    '指数から金額計算
    Private Function calkKoutin(ByVal sisu As Double) As String
        If IsNumeric(sisu) = False Then Exit Function

        Dim clsCalk As New classCalculation.GoukeiKeisan()

        Dim iRate As Integer = g_Denpyo.PRate
        Dim sRoundT As Short = g_Denpyo.fRound
        Dim lngGaku As Long = 0
        lngGaku = clsCalk.koutin(sisu, iRate, g_Denpyo.fKeta, sRoundT)
        clsCalk = Nothing

        ' With this pattern a zero amount formats as an empty string. Callers then read it back as
        ' 0 through their Text <> Nothing checks.
        Return lngGaku.ToString("#,###;-#,###")

    End Function

    ''' <summary>
    ''' Adds up all six slots. Slots that have not been set yet keep the structure defaults of zero.
    ''' The total index is saved in FS_Ssum for the OK button to pass on.
    ''' </summary>
    Private Sub SyoukeiKeisan()
        Dim Sisu As Double = 0.0R
        Dim Kingaku As Long = 0
        Me.lblSisuSyoukei.Text = Nothing
        Me.lblSyoukeiKingaku.Text = Nothing

        Dim idx As Integer
        For idx = 0 To 5
            Sisu = Sisu + arSyoukei(idx).SyoukeiSisu
            Kingaku = Kingaku + arSyoukei(idx).SyoukeiKingaku
        Next

        Me.lblSisuSyoukei.Text = Sisu.ToString("F")
        ' A total amount of zero shows as a blank label because of the # pattern.
        Me.lblSyoukeiKingaku.Text = Kingaku.ToString("#,###")

        g_PaintKs.FS_Ssum = Sisu
    End Sub

    ''' <summary>
    ''' SetFukaData has to run first so that FS_2T holds the stored two-tone index before the labels
    ''' of the paint form are set.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call SetFukaData()

        frmPM.MylblFukasisuSum = g_PaintKs.FS_Ssum.ToString("F")
        frmPM.Mylbl2T = g_PaintKs.FS_2T.ToString("F")

        Me.Close()
    End Sub


    ''' <summary>
    ''' Clears and disposes all seven datasets, then disposes the dialog itself.
    ''' </summary>
    Private Sub dlgFukasisu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Me.Ds2Tone1.Clear()
        Me.DsDst2Tone1.Clear()
        Me.DsDoorSassyu1.Clear()
        Me.DsBodyStripe1.Clear()
        Me.DsSheeling1.Clear()
        Me.DsWax1.Clear()
        Me.DsBooth1.Clear()

        Me.Ds2Tone1.Dispose()
        Me.DsDst2Tone1.Dispose()
        Me.DsDoorSassyu1.Dispose()
        Me.DsBodyStripe1.Dispose()
        Me.DsSheeling1.Dispose()
        Me.DsWax1.Dispose()
        Me.DsBooth1.Dispose()
        Call Me.Dispose()
    End Sub

    ''' <summary>
    ''' Only the digits 0–9 and Backspace are accepted. Enter is allowed and also sends a Tab, which
    ''' moves the focus on.
    ''' </summary>
    Private Sub txtBSheelmaisu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBSheelmaisu.KeyPress
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
        If e.KeyChar = vbBack Then
            e.Handled = False
        End If

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = False
            SendKeys.Send(vbTab)
        End If
    End Sub

    ''' <summary>
    ''' The wax count box uses the same key filter.
    ''' </summary>
    Private Sub txtWaxMaisu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtWaxMaisu.KeyPress
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If

        If e.KeyChar = vbBack Then
            e.Handled = False
        End If

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = False
            SendKeys.Send(vbTab)
        End If
    End Sub

End Class
