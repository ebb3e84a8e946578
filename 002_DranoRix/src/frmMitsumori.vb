Imports classCalculation

''' <summary>
''' 見積：開いている見積（作業中のファイル g_cp_FN）の見出し・お客様・値引き・合計を表示する MDI 子画面。
''' ファイル（保存・名前を付けて保存・印刷・閉じる）のメニューを持つ。
''' </summary>
Public Class frmMitsumori

    ''' <summary>
    ''' This is set in Load from MdiParent. stGoukei is public and returns early while this is still
    ''' Nothing.
    ''' </summary>
    Private frmM As frmMain
    ''' <summary>
    ''' This is True while Load and dspDenpyo fill the controls. During that time the change
    ''' handlers neither overwrite g_Denpyo and g_Nebiki nor recalculate.
    ''' </summary>
    Private blnSet As Boolean = False      '画面へ値を設定中（変更イベントを受けない）
    ''' <summary>
    ''' This is read from sZei_round in Load and passed to the tax calculation in stGoukei.
    ''' </summary>
    Private iZeiRound As Short = 0         '消費税の端数処理

    Private Sub frmMitsumori_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim jRw As DataRow

        ' The form must be shown as an MDI child of frmMain, because every later step goes through
        ' frmM.
        frmM = CType(Me.MdiParent, frmMain)
        Me.Cursor = Cursors.WaitCursor
        '見積を開いている間、ファイルと設定のメニューはこの画面のファイル メニューに代わる
        frmM.mnuF.Visible = False
        frmM.mnuSet.Visible = False
        ' This is set before the combo gets its DataSource and the boxes get their texts, since
        ' both raise change events.
        blnSet = True

        '*** 自社情報（レート・端数処理・消費税率）と表題 ***
        frmM.DsJJyohou1.Clear()
        frmM.oleDaMJisya.Fill(frmM.DsJJyohou1)
        frmM.DsTitle1.Clear()
        frmM.olDATitle.Fill(frmM.DsTitle1)
        ' Binding selects a row and raises SelectedIndexChanged. With blnSet True, the handler
        ' leaves the saved 表題 alone unless that row is the saved one.
        cboHDai.DataSource = frmM.DsTitle1.Tables("M_TTitle")
        cboHDai.DisplayMember = "表題"
        cboHDai.ValueMember = "表題"

        ' This needs at least one Jisya_Jyouhou row. Its rounding settings apply to every
        ' estimate, while its rates and tax rate are copied only for a new one.
        jRw = frmM.DsJJyohou1.Jisya_Jyouhou.Rows(0)
        g_Denpyo.fKeta = jRw.Item("math_kurai")
        g_Denpyo.fRound = jRw.Item("math_round")
        iZeiRound = jRw.Item("sZei_round")

        If m_blnNew = True Then
            '新規見積：見積番号（作成日時）と自社のレート・消費税率
            g_Denpyo.DNo = Now.ToString("yyMMddHHmm")
            g_Denpyo.RRate = jRw.Item("MstrRate")
            g_Denpyo.PRate = jRw.Item("PaintRate")
            g_Denpyo.SZei = CInt(jRw.Item("Zeiritu"))
        Else
            '保存された見積：DP・tbl_KJ・Nebiki・tbl_HKZ・tbl_PaintKK から
            gtDenpyo()
            gtKokyaku()
            gtNebiki()
            gtHKZ()
        End If

        ' This runs while blnSet is still True, so the values it puts on screen neither flow back
        ' nor trigger stGoukei.
        dspDenpyo()
        blnSet = False
        ' Totals are not computed in Load. They are computed in this handler, each time this form
        ' becomes the active child.
        AddHandler frmM.MdiChildActivate, AddressOf frmM_MdiChildActivate
        Me.Cursor = Cursors.Default
    End Sub

    '*** 作業画面・顧客データから戻ったときも合計を計算し直す（この画面が前面になったとき） ***
    Private Sub frmM_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs)
        ' frmMain raises this event whenever any child becomes active, so only this form's own
        ' activation goes further.
        If frmM.ActiveMdiChild IsNot Me Then
            Exit Sub
        End If
        '見積を開いている間は作成メニューを出す（顧客データ・作業画面が閉じるときに隠す）
        If frmM.mnuSakusei.Visible = False Then
            frmM.mnuSakusei.Visible = True
            ' Mono はメニューを組み合わせ直さないので、この画面のメニューを付け直す
            Me.Menu = Nothing
            Me.Menu = mnuMitsumori
        End If
        dspKokyaku()
        stGoukei()
    End Sub

#Region "保存された見積の読込み"
    ''' <summary>
    ''' DBNull becomes Nothing, so the assignments below take the target's default (0, Nothing or
    ''' Date.MinValue) instead of failing on a DBNull conversion.
    ''' </summary>
    Private Function Nz(ByVal v As Object) As Object
        If IsDBNull(v) Then
            Return Nothing
        End If
        Return v
    End Function

    Private Sub gtDenpyo()
        ' A DP row is required, and only the first one is read.
        With frmM.DsDP1.DP.Rows(0)
            g_Denpyo.DNo = Nz(.Item("Dno"))
            g_Denpyo.HDai = Nz(.Item("Hdai"))
            g_Denpyo.SDay = Nz(.Item("Sday"))
            g_Denpyo.RRate = Nz(.Item("Rrate"))
            g_Denpyo.PRate = Nz(.Item("PRate"))
            g_Denpyo.SZei = Nz(.Item("Szei"))
            g_Denpyo.Azukari = Nz(.Item("Azukari"))
            g_Denpyo.DMemo = Nz(.Item("DMemo"))
            g_Denpyo.PSort = Nz(.Item("PSort"))
            g_Denpyo.BSort = Nz(.Item("BSort"))
        End With
    End Sub

    Private Sub gtKokyaku()
        ' With no customer row, g_Kokyaku keeps whatever it already held. gtNebiki treats g_Nebiki
        ' the same way.
        If frmM.DsKJ1.tbl_KJ.Rows.Count = 0 Then
            Exit Sub
        End If
        With frmM.DsKJ1.tbl_KJ.Rows(0)
            g_Kokyaku.Keisyo = Nz(.Item("KS"))
            g_Kokyaku.Name = Nz(.Item("Namae"))
            g_Kokyaku.Post = Nz(.Item("Post"))
            g_Kokyaku.Jyusyo1 = Nz(.Item("Jyusyo1"))
            g_Kokyaku.Jyusyo2 = Nz(.Item("Jyusyo2"))
            g_Kokyaku.TEL = Nz(.Item("TEL"))
            g_Kokyaku.FAX = Nz(.Item("FAX"))
            g_Kokyaku.CLL = Nz(.Item("Cell"))
            g_Kokyaku.KName = Nz(.Item("KaisyaN"))
            g_Kokyaku.KJyusyo1 = Nz(.Item("KaisyaJ1"))
            g_Kokyaku.KJyusyo2 = Nz(.Item("KaisyaJ2"))
            g_Kokyaku.KPost = Nz(.Item("KaisyaPost"))
            g_Kokyaku.KTEL = Nz(.Item("KaisyaTEL"))
            g_Kokyaku.KFAX = Nz(.Item("KaisyaFAX"))
            g_Kokyaku.KCELL = Nz(.Item("KaisyaCell"))
            g_Kokyaku.KNo = Nz(.Item("KNo"))
            g_Kokyaku.Kubun = Nz(.Item("KKubun"))
            g_Kokyaku.Memo = Nz(.Item("Memo"))
            g_Kokyaku.SNo = Nz(.Item("SNo"))
            g_Kokyaku.Syonendo = Nz(.Item("Syonendo"))
            g_Kokyaku.Katasiki = Nz(.Item("Katasiki"))
            g_Kokyaku.SyataiNo = Nz(.Item("SyataiNo"))
            g_Kokyaku.Meka = Nz(.Item("Meka"))
            g_Kokyaku.Syamei = Nz(.Item("Syamei"))
            g_Kokyaku.Touroku = Nz(.Item("Touroku"))
            g_Kokyaku.Eg = Nz(.Item("Eg"))
            g_Kokyaku.Kg = Nz(.Item("Syajyu"))
            g_Kokyaku.KataSitei = Nz(.Item("KataSitei"))
            g_Kokyaku.Ruibetu = Nz(.Item("Ruibetu"))
            g_Kokyaku.YukoDay = Nz(.Item("Yuko"))
            g_Kokyaku.IroNo = Nz(.Item("IroNo"))
            g_Kokyaku.IroSyurui = Nz(.Item("IroSyurui"))
            g_Kokyaku.Koukinou = Nz(.Item("Koukinou"))
            g_Kokyaku.NyuDay = Nz(.Item("NyuDay"))
            g_Kokyaku.Km = Nz(.Item("Soukou"))
            g_Kokyaku.Bikou = Nz(.Item("Bikou"))
            g_Kokyaku.dat_Maka = Nz(.Item("dat_Maka"))
            g_Kokyaku.sD_Maka = Nz(.Item("sD_Maka"))
            g_Kokyaku.dat_Syasyu = Nz(.Item("dat_Syasyu"))
            g_Kokyaku.sD_Syasyu = Nz(.Item("sD_Syasyu"))
            g_Kokyaku.sD_Syaryou = Nz(.Item("sD_Syaryou"))
            g_Kokyaku.sD_SyaryouID = Nz(.Item("sD_SyaryouID"))
        End With
    End Sub

    Private Sub gtNebiki()
        If frmM.DsNebiki1.Nebiki.Rows.Count = 0 Then
            Exit Sub
        End If
        With frmM.DsNebiki1.Nebiki.Rows(0)
            g_Nebiki.Kotin_NebikiRitu = Nz(.Item("Kotin_NebikiRitu"))
            g_Nebiki.Kotin_NebikiGaku = Nz(.Item("Kotin_NebikiGaku"))
            g_Nebiki.Buhin_NebikiRitu = Nz(.Item("Buhin_NebikiRitu"))
            g_Nebiki.Buhin_NebikiGaku = Nz(.Item("Buhin_NebikiGaku"))
            g_Nebiki.Paint_NebikiRitu = Nz(.Item("Paint_NebikiRitu"))
            g_Nebiki.Paint_NebikiGaku = Nz(.Item("Paint_NebikiGaku"))
        End With
    End Sub

    Private Sub gtHKZ()
        Dim i As Integer
        ' This makes eight slots, 0 to 7, cleared on each load. HKNo 1 to 8 lands at index HKNo -
        ' 1 (HKNo 3 goes to slot 2), and any other number is dropped.
        ReDim g_Hkazei(7)
        For Each rw As DataRow In frmM.DsHKZ1.tbl_HKZ.Rows
            i = Nz(rw.Item("HKNo")) - 1
            If i >= 0 And i <= 7 Then
                g_Hkazei(i).HZKomoku = Nz(rw.Item("HKZKomoku"))
                g_Hkazei(i).HZKingaku = Nz(rw.Item("Kingaku"))
            End If
        Next
        ' Only the first row's Toryou is taken.
        If frmM.DsPaintKisoFile1.tbl_PaintKK.Rows.Count > 0 Then
            g_PaintKs.Toryou = Nz(frmM.DsPaintKisoFile1.tbl_PaintKK.Rows(0).Item("Toryou"))
        End If
    End Sub
#End Region

#Region "表示"
    Private Sub dspDenpyo()
        lblDNo.Text = g_Denpyo.DNo
        Try
            ' A value outside the picker's range throws and is ignored, so the picker keeps its
            ' value. blnSet keeps g_Denpyo.SDay itself unchanged.
            dtpSDay.Value = g_Denpyo.SDay
        Catch ex As Exception
        End Try
        ' A title that is not in the list, or no title, leaves no selection. The title and its
        ' text are then cleared.
        cboHDai.SelectedValue = If(g_Denpyo.HDai, "")
        If cboHDai.SelectedIndex < 0 Then
            g_Denpyo.HDai = Nothing
            g_Denpyo.HDaiBun = Nothing
        Else
            '選ばれていた表題なら変更イベントが起きないので、表題文もここで読む
            cboHDai_SelectedIndexChanged(cboHDai, EventArgs.Empty)
        End If
        txtDMemo.Text = g_Denpyo.DMemo
        ' These assignments raise TextChanged, which is ignored while blnSet is True.
        txtKotinRitu.Text = g_Nebiki.Kotin_NebikiRitu
        txtKotinGaku.Text = g_Nebiki.Kotin_NebikiGaku
        txtBuhinRitu.Text = g_Nebiki.Buhin_NebikiRitu
        txtBuhinGaku.Text = g_Nebiki.Buhin_NebikiGaku
        txtPaintRitu.Text = g_Nebiki.Paint_NebikiRitu
        txtPaintGaku.Text = g_Nebiki.Paint_NebikiGaku
        txtAzukari.Text = g_Denpyo.Azukari
        Me.Text = "見積 - " & g_Denpyo.DNo
    End Sub

    Private Sub dspKokyaku()
        ' A Kubun of True shows the company name; otherwise the personal name is shown.
        If g_Kokyaku.Kubun = True Then
            lblKName.Text = g_Kokyaku.KName
        Else
            lblKName.Text = g_Kokyaku.Name
        End If
        lblTouroku.Text = g_Kokyaku.Touroku
        lblSyamei.Text = g_Kokyaku.Meka & " " & g_Kokyaku.Syamei
        lblKatasiki.Text = g_Kokyaku.Katasiki
        lblSyonendo.Text = g_Kokyaku.Syonendo
    End Sub

    Private Sub dspGoukei()
        ' These show the totals as left by the last stGoukei.
        lblKSSum.Text = g_Denpyo.KSSum.ToString("#,##0")
        lblBSSum.Text = g_Denpyo.BSSum.ToString("#,##0")
        lblPaintGSum.Text = g_Denpyo.PaintGSum.ToString("#,##0")
        lblHiyouSum.Text = g_HiyouSum.ToString("#,##0")
        lblSSum.Text = g_Denpyo.SSum.ToString("#,##0")
        lblKNebiki.Text = g_Denpyo.KNebiki.ToString("#,##0")
        lblNebikiGSum.Text = g_Denpyo.NebikiGSum.ToString("#,##0")
        lblSZei.Text = g_Denpyo.SZei & "％"
        lblSZeiGaku.Text = g_Denpyo.SZeiGaku.ToString("#,##0")
        lblZKomiSum.Text = g_Denpyo.ZKomiSum.ToString("#,##0")
        lblHZSum.Text = g_Denpyo.HZSum.ToString("#,##0")
        lblAzukari.Text = g_Denpyo.Azukari.ToString("#,##0")
        lblGSum.Text = g_Denpyo.GSum.ToString("#,##0")
    End Sub
#End Region

#Region "合計計算"
    '*** 列の合計（空欄は 0）***
    Private Function Goukei(ByVal tbl As DataTable, ByVal col As String) As Long
        ' Blank cells are skipped. CLng rounds halves to even, so 2.5 adds 2 and 3.5 adds 4.
        Dim lngSum As Long = 0
        For Each rw As DataRow In tbl.Rows
            If Not IsDBNull(rw.Item(col)) Then
                lngSum = lngSum + CLng(rw.Item(col))
            End If
        Next
        Return lngSum
    End Function

    '*** 値引き額：金額の指定があれば金額、なければ率（％）から（円未満切り捨て） ***
    Private Function NebikiKin(ByVal kin As Long, ByVal ritu As Integer, ByVal gaku As Integer) As Long
        ' A non-zero amount wins over the rate. For example, kin 12345 at 10% with gaku 0 gives
        ' Floor(1234.5) = 1234, while gaku 500 gives 500 whatever the rate.
        If gaku <> 0 Then
            Return gaku
        End If
        Return CLng(Math.Floor(kin * ritu / 100))
    End Function

    ''' <summary>
    ''' 作業中のファイルの行（作業・部品、塗装、バンパー、費用）と非課税・値引き・預り金から
    ''' g_Denpyo の合計を求め、表示する。
    ''' </summary>
    Public Sub stGoukei()
        Dim kei As New GoukeiKeisan
        Dim i As Integer

        If frmM Is Nothing Then
            Exit Sub
        End If
        Try
            '作業・部品
            frmM.DsBankin1.Clear()
            frmM.oleDaBankin.Fill(frmM.DsBankin1)
            g_Denpyo.KSSum = Goukei(frmM.DsBankin1.Tbl_BKN_SS, "Bktin")
            g_Denpyo.BSSum = Goukei(frmM.DsBankin1.Tbl_BKN_SS, "Buhin")

            '塗装（工賃・材料）とバンパー
            frmM.DsPaintKisoFile1.Clear()
            frmM.oleDaPaintKisoFile.Fill(frmM.DsPaintKisoFile1)
            g_Denpyo.PaintSum = Goukei(frmM.DsPaintKisoFile1.tbl_PaintKK, "Pint_Kotin_Ssum")
            g_Denpyo.PaintZairyo = Goukei(frmM.DsPaintKisoFile1.tbl_PaintKK, "Pint_Zairyo_Sum")
            frmM.DsBampaFile1.Clear()
            frmM.oleDaBampaFile.Fill(frmM.DsBampaFile1)
            g_Denpyo.PaintBump = Goukei(frmM.DsBampaFile1.tbl_Bampa, "BampaKoutin_Sum")
            g_Denpyo.PaintGSum = g_Denpyo.PaintSum + g_Denpyo.PaintZairyo + g_Denpyo.PaintBump

            '費用
            frmM.DsHiyouDP1.Clear()
            frmM.oleDaHiyouDP.Fill(frmM.DsHiyouDP1)
            g_HiyouSum = Goukei(frmM.DsHiyouDP1.tbl_Hiyou, "HiyoKingaku")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '非課税
        g_Denpyo.HZSum = 0
        ' g_Hkazei must have at least eight slots, as gtHKZ makes them.
        For i = 0 To 7
            g_Denpyo.HZSum = g_Denpyo.HZSum + g_Hkazei(i).HZKingaku
        Next

        ' Fees enter the subtotal, but they get no discount of their own.
        g_Denpyo.SSum = g_Denpyo.KSSum + g_Denpyo.BSSum + g_Denpyo.PaintGSum + g_HiyouSum
        g_Denpyo.KNebiki = NebikiKin(g_Denpyo.KSSum, g_Nebiki.Kotin_NebikiRitu, g_Nebiki.Kotin_NebikiGaku) _
                         + NebikiKin(g_Denpyo.BSSum, g_Nebiki.Buhin_NebikiRitu, g_Nebiki.Buhin_NebikiGaku) _
                         + NebikiKin(g_Denpyo.PaintGSum, g_Nebiki.Paint_NebikiRitu, g_Nebiki.Paint_NebikiGaku)
        If g_Denpyo.SSum <> 0 Then
            ' The rate is a whole percent, truncated: a 1,234 discount on 50,000 gives 123400 \
            ' 50000 = 2.
            g_Denpyo.KNebikiritu = g_Denpyo.KNebiki * 100 \ g_Denpyo.SSum
        Else
            g_Denpyo.KNebikiritu = 0
        End If

        '小計・値引き・消費税率・非課税・預り金の順に設定してから、値引き後・消費税・税込み・総合計の順に読む
        kei.Syoukei = g_Denpyo.SSum
        kei.NebikiGaku = g_Denpyo.KNebiki
        ' The percent becomes a fraction, so 10 becomes 0.1.
        kei.SyouhiZeiritu = g_Denpyo.SZei / 100
        kei.HKZ = g_Denpyo.HZSum
        kei.Azukari = g_Denpyo.Azukari
        g_Denpyo.NebikiGSum = kei.Nebikigo
        g_Denpyo.SZeiGaku = kei.Syouhizei(0, iZeiRound)
        g_Denpyo.ZKomiSum = kei.Zeikomi
        g_Denpyo.Sum = g_Denpyo.ZKomiSum + g_Denpyo.HZSum
        g_Denpyo.GSum = kei.Sougoukei

        dspGoukei()
    End Sub
#End Region

#Region "入力"
    ''' <summary>
    ''' Blank or non-numeric text counts as 0, and CInt rounds "2.5" to 2.
    ''' </summary>
    Private Function Su(ByVal txt As TextBox) As Integer
        If IsNumeric(txt.Text) Then
            Return CInt(txt.Text)
        End If
        Return 0
    End Function

    Private Sub dtpSDay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSDay.ValueChanged
        If blnSet = False Then
            g_Denpyo.SDay = dtpSDay.Value
        End If
    End Sub

    Private Sub cboHDai_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHDai.SelectedIndexChanged
        Dim rw As DataRowView = TryCast(cboHDai.SelectedItem, DataRowView)
        If rw Is Nothing Then
            Exit Sub
        End If
        ' Outside loading, any selection sets the title and its text. During loading, only the row
        ' equal to the saved title does, so the row that binding selects first cannot replace it.
        If blnSet = False Or g_Denpyo.HDai = CStr(rw.Item("表題")) Then
            g_Denpyo.HDai = Nz(rw.Item("表題"))
            g_Denpyo.HDaiBun = Nz(rw.Item("Bun"))
        End If
    End Sub

    Private Sub txtDMemo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDMemo.TextChanged
        If blnSet = False Then
            g_Denpyo.DMemo = txtDMemo.Text
        End If
    End Sub

    '*** 値引き・預り金が変わったら計算し直す ***
    Private Sub txtNebiki_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKotinRitu.TextChanged, txtKotinGaku.TextChanged, _
            txtBuhinRitu.TextChanged, txtBuhinGaku.TextChanged, txtPaintRitu.TextChanged, txtPaintGaku.TextChanged, txtAzukari.TextChanged
        If blnSet = True Then
            Exit Sub
        End If
        ' All seven boxes are re-read, whichever one changed, and then the totals are recomputed.
        g_Nebiki.Kotin_NebikiRitu = Su(txtKotinRitu)
        g_Nebiki.Kotin_NebikiGaku = Su(txtKotinGaku)
        g_Nebiki.Buhin_NebikiRitu = Su(txtBuhinRitu)
        g_Nebiki.Buhin_NebikiGaku = Su(txtBuhinGaku)
        g_Nebiki.Paint_NebikiRitu = Su(txtPaintRitu)
        g_Nebiki.Paint_NebikiGaku = Su(txtPaintGaku)
        g_Denpyo.Azukari = Su(txtAzukari)
        stGoukei()
    End Sub
#End Region

#Region "メニュー"
    '*** 保存 ***
    Private Sub mnuMSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMSave.Click
        shoFile(False)
    End Sub

    '*** 名前を付けて保存（一度保存した見積のみ） ***
    Private Sub mnuMNameSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMNameSave.Click
        If m_blnNew = True Then
            shoFile(False)
        Else
            shoFile(True)
        End If
    End Sub

    Private Sub shoFile(ByVal blnNameSave As Boolean)
        ' Totals are brought up to date before frmFile writes the estimate. g_flgFile is True only
        ' while the dialog is open, and g_flgNameSaveFile carries the save-as choice.
        stGoukei()
        g_flgFile = True
        g_flgNameSaveFile = blnNameSave
        Dim frmFile As New frmFile(Me)
        frmFile.ShowDialog(frmM)
        g_flgFile = False
        ' If the estimate is no longer new after the dialog, status panel 4 shows 見積編集.
        If m_blnNew = False Then
            frmM.stbM.Panels(4).Text = "見積編集"
        End If
    End Sub

    '*** 印刷：見積書 ***
    Private Sub mnuMPrintM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMPrintM.Click
        shoPrint(1)
    End Sub

    '*** 印刷：塗装明細書 ***
    Private Sub mnuMPrintP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMPrintP.Click
        shoPrint(2)
    End Sub

    ''' <summary>
    ''' 印刷指示（g_Print）を印刷設定（tblPrintSetting）から作り、プレビューを開く。
    ''' 見積書の控えは SelectMHikae、塗装明細書の控えは SelectPaintHikae で、控えを印刷しないときは会社欄なし。
    ''' </summary>
    Private Sub shoPrint(ByVal iTyouhyou As Integer)
        stGoukei()
        ' This reads the first row of tblPrintSetting, which frmMain's dataset must already hold.
        With frmM.DsPrintSetting1.tblPrintSetting.Rows(0)
            g_Print.PrintTyouhyou = iTyouhyou
            g_Print.PrintBank = .Item("SelectBank")
            g_Print.PrintGyouOkuri = .Item("SelectMGyou")
            g_Print.PrintSisu = .Item("SelectSisu")
            g_Print.PrintFont = CStr(.Item("SelectFont"))
            g_Print.PrintPattern = CStr(.Item("SelectPaintPrint"))
            If iTyouhyou = 1 Then
                g_Print.PrintKaisyaNull = Not .Item("SelectMHikae")
            Else
                g_Print.PrintKaisyaNull = Not .Item("SelectPaintHikae")
            End If
        End With
        'プレビューは作業中のファイルを読むので、画面の見積を書いておく
        Dim frmFile As New frmFile(Me)
        ' frmFile is used here only for savPrintData and is disposed without being shown.
        frmFile.savPrintData()
        frmFile.Dispose()
        Dim frmMPrev As New frmMPrev
        frmMPrev.MdiParent = frmM
        ' The preview becomes the active child, so frmM_MdiChildActivate runs but returns at once.
        frmMPrev.Show()
    End Sub

    '*** 閉じる ***
    Private Sub mnuMClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMClose.Click
        Me.Close()
    End Sub

    Private Sub frmMitsumori_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'メニューを元に戻す
        If frmM IsNot Nothing Then
            ' Without this removal, frmMain would keep calling into this closed form on every
            ' child activation. The menus hidden in Load and shown on activation are then put
            ' back.
            RemoveHandler frmM.MdiChildActivate, AddressOf frmM_MdiChildActivate
            frmM.mnuF.Visible = True
            frmM.mnuSet.Visible = True
            frmM.mnuSakusei.Visible = False
            frmM.stbM.Panels(4).Text = ""
        End If
    End Sub
#End Region

End Class
