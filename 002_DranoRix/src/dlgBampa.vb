''' <summary>
''' Works out bumper painting index values (Sisu) and labour charges (Koutin) for the front bumper,
''' the rear bumper and a separate-tint part. On load it fills four datasets through data adapters
''' held by the active frmMain. On each activation it reads the additive factors and then restores
''' the controls from the shared g_BampaPaint record. Each list, radio button or check box change
''' reruns GetBampaDat for the front (flg 1) or rear (flg 2), which writes an index into txtFrSisu
''' or txtRrSisu. That text change turns the index into a charge through KoutinKeisan, and the
''' charge text change refreshes the totals in Label14 and Label16. OK passes the charge total to
''' the paint main form, saves every control state back to g_BampaPaint and closes.
''' </summary>
Public Class dlgBampa
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Taken from Form.ActiveForm when the dialog object is built, so the dialog must be created
    ''' while a frmMain is the active form; Load reads all four data adapters from it.
    ''' </summary>
    Dim frmM As frmMain = Form.ActiveForm
    ''' <summary>
    ''' The parameterless constructor keeps this fresh frmPaintMain, and the second constructor
    ''' replaces it with the caller's form; btnOK_Click writes the charge total to whichever one is
    ''' held here.
    ''' </summary>
    Dim frmPM As New frmPaintMain

    ''' <summary>
    ''' Cleared in the Closed handler; GetBJyoukenDat declares its own local of the same name and
    ''' does not touch this field.
    ''' </summary>
    Dim dRow() As DataRow

    ''' <summary>
    ''' Additive factors filled by GetBJyoukenDat: Kizu, Sibori and Hyoujyun come from rows 2, 1 and
    ''' 0 of the condition table, and Tantai comes from the colour table row matching the customer's
    ''' colour type. GetBampaDat adds them to the base index.
    ''' </summary>
    Dim Kizu As Double = 0
    Dim Sibori As Double = 0
    Dim Hyoujyun As Double = 0
    ''' <summary>
    ''' Paint style code per bumper, set by the style radio buttons: 1 one colour, 2 black line, 3
    ''' two colour. 0 means nothing chosen yet, which leaves the Naiyou part of the lookup filter
    ''' empty.
    ''' </summary>
    Dim FrChks As Short = 0
    Dim RrChks As Short = 0
    Dim Tantai As Double = 0

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Used when the caller must receive the charge total; fPM becomes the form that btnOK_Click
    ''' writes to.
    ''' </summary>
    Public Sub New(ByVal fPM As frmPaintMain)
        MyBase.New()
        InitializeComponent()
        frmPM = fPM
    End Sub

    Private Sub dlgBampa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each dataset is cleared before Fill, so the tables hold only the rows just read even if
        ' Load runs against datasets that already had rows.
        DsBampaBetu1.Clear()
        frmM.oleDaBampaBetu.Fill(DsBampaBetu1)

        DsBampaJyouken1.Clear()
        frmM.oleDaBampaJyouken.Fill(DsBampaJyouken1)

        DsBampaMain1.Clear()
        frmM.oleDaBampaMain.Fill(DsBampaMain1)

        DsBampaTantai1.Clear()
        frmM.oleDaBampaTantai.Fill(DsBampaTantai1)

        ' The vehicle class and colour type shown here are the same two g_Kokyaku values that
        ' every handler passes to GetBampaDat as syasyu and syokusyu.
        Label9.Text = g_Kokyaku.sD_Syasyu       '大分類車種
        Label10.Text = g_Kokyaku.IroSyurui      'Colr種別

    End Sub

    '表示時イベント
    Private Sub dlgBampa_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, not only the first. The order matters: restoring the controls
        ' sets radio buttons and list selections, which fires handlers that call GetBampaDat, and
        ' those handlers add the factors loaded by the first call.
        Call GetBJyoukenDat()
        Call GetBampaPaintDat()
    End Sub

    'Jyoukenテーブルから条件データを抽出
    Private Sub GetBJyoukenDat()
        Dim dRow() As DataRow

        ' Single quotes in the colour type are doubled so the Select filter stays well formed. The
        ' colour table must hold a row for this colour type, because dRow(0) is read without
        ' checking the count.
        dRow = DsBampaTantai1.BampaTantaiDB.Select("Colr='" & Replace(g_Kokyaku.IroSyurui, "'", "''") & "'")
        Tantai = CType(dRow(0).Item("Sisu"), Double)
        dRow = Nothing

        ' Relies on row order in the condition table: row 0 standard, row 1 squeeze, row 2 fixed
        ' damage. At least three rows must be present.
        Me.Hyoujyun = CType(DsBampaJyouken1.BampaJyoukenDB(0).Item("Sisu"), Double)      '標準指数
        Me.Sibori = CType(DsBampaJyouken1.BampaJyoukenDB(1).Item("Sisu"), Double)        '絞指数
        Me.Kizu = CType(DsBampaJyouken1.BampaJyoukenDB(2).Item("Sisu"), Double)          '固定傷

    End Sub

    '条件等からDsのテーブルを探し出し指数・金額をセット
    Private Sub GetBampaDat(ByVal syasyu As String, ByVal syokusyu As String, ByVal flg As Short)
        'flg=1  フロントバンパー
        'flg=2　リアバンパー

        Dim Sisu As Double = 0
        ' Damage kind taken from the list: 0 for new or nothing chosen, 1 deformed, 2 external
        ' damage. Only 2 adds Kizu to the index.
        Dim i As Short = 0
        Dim Jyoutai As String = Nothing
        Dim syasyuMei As String = Nothing
        Dim MyNaiyou As String = Nothing

        ' Builds three lookup keys from the chosen bumper: Sagyo from the list choice, Naiyou from
        ' the style code and Syasyu from the vehicle class. It reads the base index of the first
        ' matching main-table row, adds the factors for the ticked options and writes the result
        ' into that bumper's index box.
        Select Case flg
            Case 1  'フロントバンパー
                ' Cleared first, so a "なし" choice or a lookup with no match leaves the box empty;
                ' the TextChanged handler then computes the charge from 0.
                Me.txtFrSisu.Text = Nothing

                '車体条件　選択なし以外
                If CType(Me.lstFrBampa.SelectedItem, String) = Nothing Then
                    'Do nothing
                    '選択なしのとき
                ElseIf CType(Me.lstFrBampa.SelectedItem, String) = "なし" Then
                    ' Choosing "なし" stops here with the index box already empty. A list with
                    ' nothing selected (Nothing) still runs the lookup with an empty Sagyo.
                    Exit Sub
                Else
                    ' New maps to Sagyo "x"; deformed and external damage both use "s" and differ
                    ' only by i. Any other text leaves Jyoutai as Nothing.
                    Select Case CType(Me.lstFrBampa.SelectedItem, String)
                        Case "新品"
                            Jyoutai = "x"
                        Case "変形"
                            Jyoutai = "s"
                            i = 1
                        Case "外傷"
                            Jyoutai = "s"
                            i = 2
                    End Select
                End If

                '塗装スタイル
                If Me.FrChks = 0 Then
                    'Do nothing
                Else
                    ' Turns the style code into the Naiyou text that the main table is filtered
                    ' on.
                    Select Case FrChks
                        Case 1
                            MyNaiyou = "一色"
                        Case 2
                            MyNaiyou = "黒ﾗｲﾝ"
                        Case 3
                            MyNaiyou = "二色"
                    End Select
                End If
            Case 2  'リアバンパー
                ' Rear bumper: same steps as the front, reading lstRrBampa and RrChks and writing
                ' txtRrSisu.
                Me.txtRrSisu.Text = Nothing

                '車体条件
                If CType(Me.lstRrBampa.SelectedItem, String) = Nothing Then
                    'Do nothing
                    '選択なしのとき
                ElseIf CType(Me.lstRrBampa.SelectedItem, String) = "なし" Then
                    Exit Sub
                Else
                    Select Case CType(Me.lstRrBampa.SelectedItem, String)
                        Case "新品"
                            Jyoutai = "x"
                        Case "変形"
                            Jyoutai = "s"
                            i = 1
                        Case "外傷"
                            Jyoutai = "s"
                            i = 2
                    End Select
                End If

                '塗装スタイル
                If Me.RrChks = 0 Then
                    'Do nothing
                Else
                    ' Same code-to-text mapping as the front style.
                    Select Case RrChks
                        Case 1
                            MyNaiyou = "一色"
                        Case 2
                            MyNaiyou = "黒ﾗｲﾝ"
                        Case 3
                            MyNaiyou = "二色"
                    End Select
                End If
        End Select

        'セレクト条件の車種を組み替え
        Select Case syasyu
            ' Maps the long vehicle class name to the short code stored in the Syasyu column. Any
            ' other class leaves syasyuMei as Nothing, and concatenation turns that into an empty
            ' string in the filter.
            Case "普通乗用車"
                syasyuMei = "普通"
            Case "小型乗用車"
                syasyuMei = "小型"
            Case "軽自動車"
                syasyuMei = "軽自"
        End Select

        '抽出
        dRow = DsBampaMain1.BanpaDB.Select( _
                        "Sagyo='" & Jyoutai & "' AND Syasyu='" & syasyuMei & _
                        "' AND Syokusyu='" & Replace(syokusyu, "'", "''") & "' AND Naiyou='" & MyNaiyou & "'")


        '指数取得
        If dRow.Length > 0 Then
            ' Worked example for the front: base 2.5, standard shape with Hyoujyun 0.5, external
            ' damage with Kizu 0.3, squeeze with Sibori 0.2 and Tantai not ticked gives 3.5,
            ' written as "3.50". If no row matches, the box stays empty from the clearing above.
            Select Case flg
                Case 1  'フロントバンパー
                    Sisu = CType(dRow(0).Item("Sisu"), Double)
                    If Me.rdoFrHyoujyun.Checked Then
                        Sisu = Sisu + Hyoujyun
                    End If
                    If i = 2 Then '外傷
                        Sisu = Sisu + Kizu
                    End If
                    If Me.rdoFrSiboAri.Checked Then
                        Sisu = Sisu + Sibori
                    End If

                    If Me.chkFrTantai.Checked Then
                        Sisu = Sisu + Tantai
                    End If

                    ' Setting the text fires txtFrSisu_TextChanged, which computes the front
                    ' charge and the index total.
                    Me.txtFrSisu.Text = Sisu.ToString("F")

                Case 2  'リアバンパー
                    Sisu = CType(dRow(0).Item("Sisu"), Double)
                    If Me.rdoRrHyoujyun.Checked Then
                        Sisu = Sisu + Hyoujyun
                    End If
                    If i = 2 Then '外傷
                        Sisu = Sisu + Kizu
                    End If
                    If Me.rdoRrSiboAri.Checked Then
                        Sisu = Sisu + Sibori
                    End If

                    ' The rear index also adds Tantai when chkFrTantai is ticked. For this reason
                    ' chkFrTantai_CheckedChanged recomputes both bumpers.
                    If Me.chkFrTantai.Checked Then
                        Sisu = Sisu + Tantai
                    End If

                    ' Fires txtRrSisu_TextChanged, which updates the rear charge and the totals.
                    Me.txtRrSisu.Text = Sisu.ToString("F")
            End Select
        End If

    End Sub

    ''' <summary>
    ''' CheckBox1 both enables the separate-tint group and decides whether that part enters the
    ''' sums, so both totals are recomputed here.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Select Case CheckBox1.Checked
            Case True
                Me.grpBetuChyousyoku.Enabled = True
            Case False
                Me.grpBetuChyousyoku.Enabled = False
        End Select

        Me.Label14.Text = KoutinSum().ToString("#,###")
        Me.Label16.Text = SisuSum().ToString("F")

    End Sub

    ''' <summary>
    ''' CheckBox2 shows grpA or grpB. The sums read the A boxes when it is ticked and the B boxes
    ''' when it is not, so the totals follow the switch.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Select Case CheckBox2.Checked
            Case True
                grpA.Visible = True
                grpB.Visible = False
            Case False
                grpA.Visible = False
                grpB.Visible = True
        End Select
        Me.Label14.Text = KoutinSum().ToString("#,###")
        Me.Label16.Text = SisuSum().ToString("F")
    End Sub

    ''' <summary>
    ''' A radio button raises CheckedChanged both when it becomes checked and when it is cleared.
    ''' FrChks changes only on the checked event, but the index is recomputed on both events.
    ''' </summary>
    Private Sub rdoFr1P_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFr1P.CheckedChanged
        If rdoFr1P.Checked = True Then
            FrChks = 1
        End If
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
    End Sub

    Private Sub rdoFr2P_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFr2P.CheckedChanged
        If Me.rdoFr2P.Checked = True Then
            ' Two colour is code 3 and black line is code 2. These codes match the Naiyou mapping
            ' in GetBampaDat and the FrBampaColor values saved by SetBampaPaintDat.
            FrChks = 3
        End If
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
    End Sub

    Private Sub rdoFrBrack_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFrBrack.CheckedChanged
        If rdoFrBrack.Checked = True Then
            FrChks = 2
        End If
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
    End Sub

    Private Sub lstFrBampa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstFrBampa.SelectedIndexChanged
        ' A new repair choice changes Sagyo and the damage factor, so the front index is rebuilt.
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
    End Sub

    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs after Close from either button: it releases the four datasets and the dialog itself.
    ''' </summary>
    Private Sub dlgBampa_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        '終了時処理
        Me.dRow = Nothing
        Me.DsBampaBetu1.Dispose()
        Me.DsBampaJyouken1.Dispose()
        Me.DsBampaMain1.Dispose()
        Me.DsBampaTantai1.Dispose()
        Me.Dispose()
    End Sub

    Private Sub lstRrBampa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRrBampa.SelectedIndexChanged
        Dim Syokusyu As Short = 0

        If rdoRr1P.Checked Then
            Syokusyu = 1
        End If
        If rdoRrBrack.Checked Then
            Syokusyu = 2
        End If
        If rdoRr2P.Checked Then
            Syokusyu = 3
        End If

        ' Recomputes the rear index from the current list choice and RrChks.
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub rdoRr1P_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRr1P.CheckedChanged
        ' Rear counterpart of rdoFr1P_CheckedChanged: it updates RrChks only when checked and
        ' recomputes on both events.
        If rdoRr1P.Checked = True Then
            RrChks = 1
        End If
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub rdoRrBrack_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRrBrack.CheckedChanged
        ' Black line uses code 2, which is the same as the front.
        If rdoRrBrack.Checked = True Then
            RrChks = 2
        End If
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub rdoRr2P_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRr2P.CheckedChanged
        ' Two colour uses code 3, which is the same as the front.
        If rdoRr2P.Checked = True Then
            RrChks = 3
        End If
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub rdoFrOogata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFrOogata.CheckedChanged
        ' Shape and squeeze buttons come in pairs. Only Hyoujyun and SiboAri add a factor, but
        ' switching to the other button of a pair removes that factor, so every button in the pair
        ' triggers a recompute.
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
    End Sub

    Private Sub rdoFrHyoujyun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFrHyoujyun.CheckedChanged
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
    End Sub

    Private Sub rdoFrSiboAri_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFrSiboAri.CheckedChanged
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
    End Sub

    Private Sub rdoFrSiboNasi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFrSiboNasi.CheckedChanged
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
    End Sub

    Private Sub rdiRrOogata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdiRrOogata.CheckedChanged
        ' Rear shape and squeeze buttons follow the same pairing as the front ones.
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub rdoRrHyoujyun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRrHyoujyun.CheckedChanged
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub rdoRrSiboAri_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRrSiboAri.CheckedChanged
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub rdoRrSiboNasi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRrSiboNasi.CheckedChanged
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub chkFrTantai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFrTantai.CheckedChanged
        ' Tantai is added to both the front and rear index, so both are rebuilt.
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 1)
        GetBampaDat(g_Kokyaku.sD_Syasyu, g_Kokyaku.IroSyurui, 2)
    End Sub

    Private Sub txtFrSisu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFrSisu.TextChanged
        Dim sisu As Double = 0

        'Sisu計算・表示
        If Not IsNumeric(Me.txtFrSisu.Text) Then
            sisu = 0
        Else
            ' Text that is not a number counts as 0 here. The key filter below narrows what can be
            ' typed, but it does not stop pasted text.
            sisu = CType(Me.txtFrSisu.Text, Double)
        End If
        ' "#,###" shows 0 as an empty string, so an empty or zero index leaves the charge box
        ' blank; the sums treat a blank box as 0.
        Me.txtFrKoutin.Text = KoutinKeisan(sisu).ToString("#,###")
        Me.Label16.Text = SisuSum().ToString("F")
    End Sub

    ''' <summary>
    ''' Rear counterpart of txtFrSisu_TextChanged: a non-numeric index counts as 0, and the charge
    ''' and index total are refreshed.
    ''' </summary>
    Private Sub txtRrSisu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRrSisu.TextChanged
        Dim sisu As Double = 0
        'Sisu計算・表示
        If Not IsNumeric(Me.txtRrSisu.Text) Then
            sisu = 0
        Else
            sisu = CType(Me.txtRrSisu.Text, Double)
        End If
        Me.txtRrKoutin.Text = KoutinKeisan(sisu).ToString("#,###")
        Me.Label16.Text = SisuSum().ToString("F")
    End Sub

    ''' <summary>
    ''' Separate-tint B side: it computes the B charge and refreshes the index total in the same
    ''' way.
    ''' </summary>
    Private Sub txtBSisu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBSisu.TextChanged
        Dim sisu As Double = 0
        'Sisu計算・表示
        If Not IsNumeric(Me.txtBSisu.Text) Then
            sisu = 0
        Else
            sisu = CType(Me.txtBSisu.Text, Double)
        End If
        Me.txtBKoutin.Text = KoutinKeisan(sisu).ToString("#,###")
        Me.Label16.Text = SisuSum().ToString("F")
    End Sub

    ''' <summary>
    ''' The charge comes from classCalculation.GoukeiKeisan.koutin, using the index, the slip's
    ''' PRate converted to Integer, and the slip's fKeta and fRound settings, so the rate and
    ''' rounding depend on the current g_Denpyo.
    ''' </summary>
    Private Function KoutinKeisan(ByVal sisu As Double) As Long
        Dim koutin As Long

        If IsNumeric(sisu) Then

            Dim wksisu As Double = CType(sisu, Double)
            Dim Kei As New classCalculation.GoukeiKeisan
            Dim wkKoutin As Long = 0

            wkKoutin = Kei.koutin(wksisu, _
                                  CType(g_Denpyo.PRate, Integer), _
                                  g_Denpyo.fKeta, _
                                  g_Denpyo.fRound)

            Kei = Nothing
            Return (wkKoutin)

        Else
            '空白
            Return (koutin)
        End If

    End Function

    ''' <summary>
    ''' Any change to a charge box refreshes the charge total in Label14.
    ''' </summary>
    Private Sub txtFrKoutin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFrKoutin.TextChanged
        Me.Label14.Text = KoutinSum().ToString("#,###")
    End Sub

    Private Sub txtRrKoutin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRrKoutin.TextChanged
        Me.Label14.Text = KoutinSum().ToString("#,###")
    End Sub

    Private Sub txtBKoutin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBKoutin.TextChanged
        Me.Label14.Text = KoutinSum().ToString("#,###")
    End Sub

    ''' <summary>
    ''' Total charge is front plus rear, plus one separate-tint part only when CheckBox1 is ticked:
    ''' the A box when CheckBox2 is ticked, otherwise the B box. Example: front 12000, rear 8000,
    ''' CheckBox1 ticked, CheckBox2 clear and B 3000 gives 23000. Non-numeric or blank boxes count
    ''' as 0.
    ''' </summary>
    Private Function KoutinSum() As Long
        Dim wkFrKoutin As Long = 0
        Dim wkRrKoutin As Long = 0
        Dim wkBKoutin As Long = 0
        Dim rtnKoutin As Long = 0

        If IsNumeric(txtFrKoutin.Text) Then
            wkFrKoutin = CType(txtFrKoutin.Text, Long)
        End If
        If IsNumeric(txtRrKoutin.Text) Then
            wkRrKoutin = CType(txtRrKoutin.Text, Long)
        End If
        If CheckBox1.Checked = True Then  '別調色選択・非表示
            If CheckBox2.Checked = False Then
                If IsNumeric(txtBKoutin.Text) Then
                    wkBKoutin = CType(txtBKoutin.Text, Long)
                End If
            Else
                If IsNumeric(txtAKoutin.Text) Then
                    wkBKoutin = CType(txtAKoutin.Text, Long)
                End If
            End If
            rtnKoutin = wkFrKoutin + wkRrKoutin + wkBKoutin
        Else
            rtnKoutin = wkFrKoutin + wkRrKoutin
        End If
        Return (rtnKoutin)

    End Function

    ''' <summary>
    ''' Index total uses the same rule as KoutinSum, with Double values, and the caller shows it
    ''' with "F".
    ''' </summary>
    Private Function SisuSum() As Double
        Dim wkFrSisu As Double = 0
        Dim wkRrSisu As Double = 0
        Dim wkBSisu As Double = 0
        Dim rtnSisu As Double = 0

        If IsNumeric(txtFrSisu.Text) Then
            wkFrSisu = CType(txtFrSisu.Text, Double)
        End If
        If IsNumeric(txtRrSisu.Text) Then
            wkRrSisu = CType(txtRrSisu.Text, Double)
        End If
        If CheckBox1.Checked = True Then  '別調色選択・非表示
            If CheckBox2.Checked = False Then
                If IsNumeric(txtBSisu.Text) Then
                    wkBSisu = CType(txtBSisu.Text, Double)
                End If
            Else
                If IsNumeric(txtASisu.Text) Then
                    wkBSisu = CType(txtASisu.Text, Double)
                End If
            End If
            rtnSisu = wkFrSisu + wkRrSisu + wkBSisu
        Else
            rtnSisu = wkFrSisu + wkRrSisu
        End If
        Return (rtnSisu)

    End Function
    ''' <summary>
    ''' Separate-tint A side: the charge goes into txtAKoutin, and that box is counted only while
    ''' CheckBox2 is ticked.
    ''' </summary>
    Private Sub txtASisu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtASisu.TextChanged
        Dim sisu As Double = 0
        'Sisu計算・表示
        If Not IsNumeric(Me.txtASisu.Text) Then
            sisu = 0
        Else
            sisu = CType(Me.txtASisu.Text, Double)
        End If
        Me.txtAKoutin.Text = Me.KoutinKeisan(sisu).ToString("#,###")
        Me.Label16.Text = SisuSum().ToString("F")

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Hands the displayed charge total text to the paint main form before the state is saved
        ' and the dialog closes.
        frmPM.MytxtBampaKotin = Label14.Text
        SetBampaPaintDat()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves control states as codes: shape 1 large, 2 standard, 0 none; colour 1 one colour, 2
    ''' black line, 3 two colour, 0 none; squeeze 1 yes, 2 no, 0 none. GetBampaPaintDat reads the
    ''' same codes back, so both methods must change together. Non-numeric index and charge boxes
    ''' are saved as 0.
    ''' </summary>
    Private Sub SetBampaPaintDat()
        g_BampaPaint.BDNo = g_Denpyo.DNo

        'フロントバンパー
        g_BampaPaint.BanpaTantai = chkFrTantai.Checked
        g_BampaPaint.FrBampaSyuri = lstFrBampa.SelectedItem
        If rdoFrOogata.Checked Then                    '大型
            g_BampaPaint.FrBampaKeijyou = 1
        ElseIf rdoFrHyoujyun.Checked = True Then       '標準
            g_BampaPaint.FrBampaKeijyou = 2
        Else
            g_BampaPaint.FrBampaKeijyou = 0
        End If
        If rdoFr1P.Checked Then                     '１色
            g_BampaPaint.FrBampaColor = 1
        ElseIf rdoFrBrack.Checked Then              '黒ライン
            g_BampaPaint.FrBampaColor = 2
        ElseIf rdoFr2P.Checked Then                 '２色
            g_BampaPaint.FrBampaColor = 3
        Else
            g_BampaPaint.FrBampaColor = 0
        End If
        If rdoFrSiboAri.Checked Then                '絞・あり
            g_BampaPaint.FrBampaSibori = 1
        ElseIf rdoFrSiboNasi.Checked Then           '絞・なし
            g_BampaPaint.FrBampaSibori = 2
        Else
            g_BampaPaint.FrBampaSibori = 0
        End If

        If IsNumeric(txtFrSisu.Text) Then
            g_BampaPaint.FrBampaSisu = CType(txtFrSisu.Text, Double)            '指数
        Else
            g_BampaPaint.FrBampaSisu = 0
        End If
        If IsNumeric(txtFrKoutin.Text) Then
            g_BampaPaint.FrBampaKoutin = CType(txtFrKoutin.Text, Long)          '工賃
        Else
            g_BampaPaint.FrBampaKoutin = 0
        End If

        'リアバンパー
        g_BampaPaint.RrBampaSyuri = lstRrBampa.SelectedItem
        If rdiRrOogata.Checked Then                 '大型
            g_BampaPaint.RrBampaKeijyou = 1
        ElseIf rdoRrHyoujyun.Checked Then           '標準
            g_BampaPaint.RrBampaKeijyou = 2
        Else
            g_BampaPaint.RrBampaKeijyou = 0
        End If
        If rdoRr1P.Checked Then                     '１色
            g_BampaPaint.RrBampaColor = 1
        ElseIf rdoRrBrack.Checked Then              '黒ライン
            g_BampaPaint.RrBampaColor = 2
        ElseIf rdoRr2P.Checked Then                 '２色
            g_BampaPaint.RrBampaColor = 3
        Else
            g_BampaPaint.RrBampaColor = 0
        End If
        If rdoRrSiboAri.Checked Then                '絞・あり
            g_BampaPaint.RrBampaSibori = 1
        ElseIf rdoRrSiboNasi.Checked Then           '絞・なし
            g_BampaPaint.RrBampaSibori = 2
        Else
            g_BampaPaint.RrBampaSibori = 0
        End If

        If IsNumeric(txtRrSisu.Text) Then
            g_BampaPaint.RrBampaSisu = CType(txtRrSisu.Text, Double)            '指数
        Else
            g_BampaPaint.RrBampaSisu = 0
        End If
        If IsNumeric(txtRrKoutin.Text) Then
            g_BampaPaint.RrBampaKoutin = CType(txtRrKoutin.Text, Long)          '工賃
        Else
            g_BampaPaint.RrBampaKoutin = 0
        End If

        '別調色
        g_BampaPaint.BampaBetuChyousyoku = CheckBox1.Checked                    '別調色・有り無し
        g_BampaPaint.BetuChyousyoku_SinsyaHappyo = CheckBox2.Checked            '新車発表・有り無し

        '色
        If ListBox3.SelectedValue Is DBNull.Value Then
            g_BampaPaint.BetuChosyoku_Color = Nothing
            g_BampaPaint.BetuChosyoku_ColorIdx = 0
        Else
            g_BampaPaint.BetuChosyoku_Color = CType(ListBox3.SelectedValue, String)
            g_BampaPaint.BetuChosyoku_ColorIdx = CType(ListBox3.SelectedIndex, Short)
        End If

        ' Only the B-side index and charge are stored in these fields. The A side reaches the
        ' record only through the two totals below.
        If Not IsNumeric(txtBSisu.Text) Then
            g_BampaPaint.BetuChyousyoku_Sisu = 0                                                    '指数
        Else
            g_BampaPaint.BetuChyousyoku_Sisu = CType(txtBSisu.Text, Double)                    '指数
        End If
        If Not IsNumeric(txtBKoutin.Text) Then
            g_BampaPaint.BetuChyousyoku_Koutin = 0
        Else
            g_BampaPaint.BetuChyousyoku_Koutin = CType(txtBKoutin.Text, Long)                '工賃
        End If
        ' An empty total label is saved as 0. Otherwise the shown text is converted back, so
        ' Label14 holds the "#,###" form.
        If Label16.Text = Nothing Then
            g_BampaPaint.BampaSisu_Sum = 0
        Else
            g_BampaPaint.BampaSisu_Sum = CType(Me.Label16.Text, Double)                      '指数合計
        End If
        If Label14.Text = Nothing Then
            g_BampaPaint.BampaKoutin_Sum = 0
        Else
            g_BampaPaint.BampaKoutin_Sum = CType(Me.Label14.Text, Long)                      '工賃合計
        End If

    End Sub

    ''' <summary>
    ''' Restores controls from g_BampaPaint. Each assignment fires the matching handler, so the
    ''' index boxes are rebuilt from the tables through GetBampaDat rather than read from the saved
    ''' FrBampaSisu and RrBampaSisu values.
    ''' </summary>
    Private Sub GetBampaPaintDat()
        Dim Syuri As String = Nothing
        Dim i As Integer = 0

        chkFrTantai.Checked = g_BampaPaint.BanpaTantai

        'バンパー塗装 フロント
        Syuri = g_BampaPaint.FrBampaSyuri
        ' Finds the saved repair text in the list by exact string match. If there is no match, the
        ' current selection is kept.
        i = lstFrBampa.Items.Count
        For j As Integer = 0 To i - 1
            If Syuri = CType(lstFrBampa.Items.Item(j), String) Then
                Me.lstFrBampa.SelectedIndex = j
                Exit For
            End If
        Next
        i = 0
        Syuri = Nothing
        ' Code 0 leaves the shape radios as they are; the same holds for the colour and squeeze
        ' codes below.
        Select Case g_BampaPaint.FrBampaKeijyou        '形状
            Case 0
                'Do nothing
            Case 1
                rdoFrOogata.Checked = True
            Case 2
                rdoFrHyoujyun.Checked = True
        End Select

        Select Case g_BampaPaint.FrBampaColor          'カラー
            Case 0
                'Do nothing
            Case 1
                rdoFr1P.Checked = True
            Case 2
                rdoFrBrack.Checked = True
            Case 3
                rdoFr2P.Checked = True
        End Select

        Select Case g_BampaPaint.FrBampaSibori         '絞
            Case 0
                'Do nothing
            Case 1
                rdoFrSiboAri.Checked = True
            Case 2
                rdoFrSiboNasi.Checked = True
        End Select

        ' The rear bumper is restored the same way as the front.
        Syuri = g_BampaPaint.RrBampaSyuri
        i = lstRrBampa.Items.Count
        For j As Integer = 0 To i - 1
            If Syuri = CType(lstRrBampa.Items.Item(j), String) Then
                Me.lstRrBampa.SelectedIndex = j
                Exit For
            End If
        Next

        i = 0
        Syuri = Nothing
        Select Case g_BampaPaint.RrBampaKeijyou        '形状
            Case 0
                'Do nothing
            Case 1
                rdiRrOogata.Checked = True
            Case 2
                rdoRrHyoujyun.Checked = True
        End Select

        Select Case g_BampaPaint.RrBampaColor          'カラー
            Case 0
                'Do nothing
            Case 1
                rdoRr1P.Checked = True
            Case 2
                rdoRrBrack.Checked = True
            Case 3
                rdoRr2P.Checked = True
        End Select

        Select Case g_BampaPaint.RrBampaSibori         '絞
            Case 0
                'Do nothing
            Case 1
                rdoRrSiboAri.Checked = True
            Case 2
                rdoRrSiboNasi.Checked = True
        End Select

        'バンパー塗装 別調色
        CheckBox1.Checked = g_BampaPaint.BampaBetuChyousyoku
        ' Setting these boxes fires their handlers, which enable the group, swap the A and B
        ' panels and refresh the totals.
        CheckBox2.Checked = g_BampaPaint.BetuChyousyoku_SinsyaHappyo
        ' Restores the colour by its saved index; a DBNull value saved earlier comes back as index
        ' 0.
        ListBox3.SelectedIndex = g_BampaPaint.BetuChosyoku_ColorIdx

    End Sub

    'テキストボックスの数値チェック 
    Private Sub txtFrSisu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrSisu.KeyPress
        ' And binds tighter than Or. The key is dropped when it is a printable character below '-'
        ' (space through ','), anything above '9', or '/'. Digits, '-', '.' and control keys such
        ' as Backspace get through, while 'a' or ' ' is dropped.
        If e.KeyChar >= " "c And e.KeyChar < "-"c Or e.KeyChar > "9"c Or e.KeyChar = "/"c Then
            e.Handled = True
        End If

    End Sub

    Private Sub txtFrKoutin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrKoutin.KeyPress
        ' Same key filter as txtFrSisu_KeyPress.
        If e.KeyChar >= " "c And e.KeyChar < "-"c Or e.KeyChar > "9"c Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRrSisu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRrSisu.KeyPress
        ' Same key filter as txtFrSisu_KeyPress.
        If e.KeyChar >= " "c And e.KeyChar < "-"c Or e.KeyChar > "9"c Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtRrKoutin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRrKoutin.KeyPress
        ' Same key filter as txtFrSisu_KeyPress.
        If e.KeyChar >= " "c And e.KeyChar < "-"c Or e.KeyChar > "9"c Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

End Class
