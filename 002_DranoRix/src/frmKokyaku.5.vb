' Handles input and editing on the customer and vehicle screen: digit-only key filters,
' zero-padding of codes, the combined era/year/month registration string, and the menu actions
' that put the form into new-customer, customer-edit, vehicle-edit and delete states. The current
' mode is kept in m_KFlg: 1 for a new customer, 2 for customer edit, 5 for vehicle edit, and 0
' after a customer delete. The edit handlers find the chosen record by a linear scan of the
' DsKokyaku1 or DsSyaryou1 tables, save its row position in m_KIdx or m_SIdx, and copy each column
' into a control, showing DBNull as empty text. Deletes go to the database through frmM's
' connection and adapters, and the lists are then rebuilt from refreshed data. The year and month
' Validated handlers write g_Kokyaku.Syonendo in the 8-character layout that MenuItem8_Click reads
' back by position.
Imports System.Data.OleDb

Partial Public Class frmKokyaku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only digits reach the year box. Enter is swallowed and replaced by a Tab keystroke, so focus
    ''' moves on to the next control.
    ''' </summary>
    Private Sub txtSyonen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSyonen.KeyPress
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            SendKeys.Send(ChrW(9))
        ElseIf e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            ' Any character outside '0'..'9' is discarded, and that includes control characters,
            ' because they compare below "0"c.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Range check for the month box, run on every edit. Empty text and a lone "0" pass without a
    ''' message, so a leading zero can be typed on the way to "05". Non-numeric text is left for
    ''' later handlers. Example: "13" parses to 13, falls outside 1–12, shows the message and
    ''' selects all the text, so the next keystroke replaces it.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim t As Integer

        If TextBox1.Text = vbNullString Or TextBox1.Text = "0" Then
            Exit Sub
        End If
        If IsNumeric(TextBox1.Text) = False Then
            Exit Sub
        End If
        t = CInt(TextBox1.Text)
        If t < 1 Or t > 12 Then
            MsgBox("入力値が違います。")
            TextBox1.SelectAll()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Same filter as txtSyonen_KeyPress: Enter moves focus with a Tab, and non-digits are dropped.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            SendKeys.Send(ChrW(9))
        ElseIf e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Left-pads the classification code to 4 digits when focus leaves the box, so "12" becomes
    ''' "0012". Text of 4 or more characters stays as typed. Non-numeric text comes back from
    ''' nmFormt as vbNullString, which empties the box.
    ''' </summary>
    Private Sub txtRKubun_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRKubun.Validated
        If txtRKubun.Text.Length = 0 Then
            Exit Sub
        End If

        If txtRKubun.Text.Length < 4 Then
            txtRKubun.Text = nmFormt(txtRKubun.Text, 4)
        End If
    End Sub
    ''' <summary>
    ''' Zero-pads a numeric string to k digits by adding 10^k and dropping the leading "1". Example
    ''' with s="7" and k=4: n=10000+7=10007, and "10007" without its first character is "0007". Only
    ''' k from 2 to 5 gets an offset; for any other k, n is just the parsed value and its first
    ''' digit is removed. A value with more than k digits keeps only its last k, so s="123" with k=2
    ''' gives 223 and then "23". Non-numeric input returns vbNullString.
    ''' </summary>
    Private Function nmFormt(ByVal s As String, ByVal k As Short) As String
        If IsNumeric(s) = False Then
            Return vbNullString
        End If

        Dim ft As String
        Dim n As Integer = 0

        Select Case k
            Case 2
                n = 100
            Case 3
                n = 1000
            Case 4
                n = 10000
            Case 5
                n = 100000
        End Select

        n += CInt(s)
        ft = CStr(n)
        ft = ft.Remove(0, 1)
        nmFormt = ft
    End Function

    ''' <summary>
    ''' Same padding as txtRKubun_Validated, but to 5 digits, so "123" becomes "00123".
    ''' </summary>
    Private Sub txtKataSitei_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKataSitei.Validated
        If txtKataSitei.Text.Length = 0 Then
            Exit Sub
        End If

        If txtKataSitei.Text.Length < 5 Then
            txtKataSitei.Text = nmFormt(txtKataSitei.Text, 5)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the vehicle whose SNo equals m_SNo after a Yes/No prompt. The default button is No
    ''' (Button2), so a stray Enter does not delete anything.
    ''' </summary>
    Private Sub btnCarDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCarDel.Click
        Dim mBtn As System.Windows.Forms.DialogResult
        ' メッセージ ボックスを表示します。 
        mBtn = MessageBox.Show( _
            "現在表示されている車両情報を削除してよろしいですか？", _
            "車両情報の削除", _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Exclamation, _
            MessageBoxDefaultButton.Button2 _
           )

        Dim i, j, cnt, SNo As Integer

        Select Case mBtn
            Case Windows.Forms.DialogResult.Yes
                Me.Cursor = Cursors.WaitCursor
                '削除
                '対象レコードを検索
                cnt = DsSyaryou1.Kokyaku_Syaryou.Count
                '検索実行
                For i = 0 To cnt - 1
                    ' Linear scan over the vehicle rows; j takes the position of the row whose SNo
                    ' matches.
                    SNo = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("SNo")
                    If SNo = m_SNo Then
                        j = i
                        Exit For
                    End If
                Next
                ' Delete only marks the row. The Update call that follows sends the deletion to
                ' the database through frmM's vehicle adapter.
                DsSyaryou1.Kokyaku_Syaryou.Rows(j).Delete()
                '削除実行
                frmM.oleDaSyaryou.Update(DsSyaryou1, "Kokyaku_Syaryou")

                '新しい車両総数を再取得
                srcCarNam(m_KNo)
                'リストボックスを0番目にセット
                If lstSaryoNo.Items.Count > 0 Then
                    ' srcCarNam rebuilds the vehicle list for the current customer, and the first
                    ' entry is then selected if any remain.
                    lstSaryoNo.SelectedIndex = 0
                End If
                Me.Cursor = Cursors.Default

            Case Windows.Forms.DialogResult.No
                'Do nothing.
        End Select

        ' Runs for both answers: the vehicle panel is shown exactly when f_SCount returns True.
        If f_SCount() = True Then
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Pads the year to two digits and rebuilds g_Kokyaku.Syonendo as era text + year + "年" + month
    ''' + "月". With a two-character era, year "5" and month "3", this gives era + "05年03月", which is
    ''' 8 characters, the layout MenuItem8_Click splits by position. An empty month adds only "月",
    ''' and the shorter string is not split on reload.
    ''' </summary>
    Private Sub txtSyonen_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSyonen.Validated
        Dim res As String
        Dim Nen, Gatu, Gen As String

        If IsNumeric(txtSyonen.Text) = False Then
            Exit Sub
        End If

        If txtSyonen.Text = vbNullString Then
            Exit Sub
        Else
            ' With k=2, nmFormt keeps only the last two digits, so "123" is stored as "23".
            txtSyonen.Text = nmFormt(txtSyonen.Text, 2)
            Gen = lstNengo.Text
            Nen = txtSyonen.Text.Trim.ToString & "年"
            Gatu = TextBox1.Text.Trim.ToString & "月"
            res = Gen & Nen & Gatu
            g_Kokyaku.Syonendo = res
        End If
    End Sub

    ''' <summary>
    ''' Mirror of txtSyonen_Validated for the month. Whichever of the two boxes is validated last
    ''' writes the combined value, reading the current text of both. A month of "3" becomes "03"
    ''' before it is joined.
    ''' </summary>
    Private Sub TextBox1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Validated
        Dim res As String
        Dim Nen, Gatu, Gen As String
        If IsNumeric(TextBox1.Text) = False Then
            Exit Sub
        End If

        If TextBox1.Text = vbNullString Then
            Exit Sub
        Else
            TextBox1.Text = nmFormt(TextBox1.Text, 2)
            Gen = lstNengo.Text
            Nen = txtSyonen.Text.Trim.ToString & "年"
            Gatu = TextBox1.Text.Trim.ToString & "月"
            res = Gen & Nen & Gatu
            g_Kokyaku.Syonendo = res
        End If
    End Sub
    ''' <summary>
    ''' Puts the form into vehicle-edit mode (m_KFlg = 5) for the vehicle number shown in lblSNo and
    ''' loads each column of that row into the vehicle controls. The menus that would leave the form
    ''' are disabled while editing.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Dim CarNo, i, j, cnt, SNo As Integer
        CarNo = CInt(lblSNo.Text)

        cnt = DsSyaryou1.Kokyaku_Syaryou.Count
        j = -1
        m_KFlg = 5

        MenuItem1.Enabled = False
        mnuKokyakuExit.Enabled = False

        Panel2.Visible = True
        '車両マスタデータを表示
        vis_Syaryou(2)
        dbSSet()
        Panel3.Enabled = True

        'ステータスバー表示
        Me.frmM.Text = "自動車修理見積書V2-" & m_fn & " - 車両編集"

        '車両NO検索と代入
        For i = 0 To cnt - 1
            SNo = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("SNo")
            If CarNo = SNo Then
                j = i
                m_SIdx = i
                Exit For
            End If
        Next
        ' syaryo_clr runs before the load, so the branches below that do nothing on DBNull leave
        ' those controls as syaryo_clr set them.
        syaryo_clr()
        '読込実行
        '年度
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Syonendo") Is System.DBNull.Value Then
            txtSyonen.Text = vbNullString
            TextBox1.Text = vbNullString
        Else
            Dim i1, i2 As Integer
            Dim s As String
            Dim s1, s2, s3 As String

            s = vbNullString
            i1 = lstNengo.Items.Count
            g_Kokyaku.Syonendo = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Syonendo")
            s = g_Kokyaku.Syonendo

            ' Only the 8-character layout written by the year and month handlers is split:
            ' positions 0–1 are the era, 2–3 the year, 4 the "年" character (skipped), and 5–6 the
            ' month. Any other length leaves the year and month boxes as they were.
            If s.Length = 8 Then
                s1 = s.Substring(0, 2) '元号
                s2 = s.Substring(2, 2) '年
                s3 = s.Substring(5, 2) '月
                ' The era is compared with T_Nengo rows, but the loop is bounded by lstNengo's
                ' item count and the row position becomes the list index. This relies on the list
                ' showing T_Nengo rows in the same order.
                For i2 = 0 To i1 - 1
                    If s1 = CStr(DsNengo1.T_Nengo.Rows(i2).Item("Nengo")) Then
                        lstNengo.SelectedIndex = i2
                        Exit For
                    End If
                Next
                txtSyonen.Text = s2
                ' Setting TextBox1.Text raises its TextChanged range check; a stored "03" passes
                ' as 3.
                TextBox1.Text = s3
            End If
            s = vbNullString
            s1 = vbNullString
            s2 = vbNullString
            s3 = vbNullString
            i1 = 0
        End If

        '形式
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Katasiki") Is System.DBNull.Value Then
            txtBodyKNo.Text = vbNullString
        Else
            txtBodyKNo.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Katasiki")
        End If
        '車台番号
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("SyataiNo") Is System.DBNull.Value Then
            txtBodyNo.Text = vbNullString
        Else
            txtBodyNo.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("SyataiNo")
        End If
        'メーカー
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Meka") Is System.DBNull.Value Then
            txtMakar.Text = vbNullString
        Else
            txtMakar.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Meka")
        End If
        '車名
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Syamei") Is System.DBNull.Value Then
            txtCarName.Text = vbNullString
        Else
            txtCarName.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Syamei")
        End If
        '登録
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Touroku") Is System.DBNull.Value Then
            txtTouroku.Text = vbNullString
        Else
            txtTouroku.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Touroku")
        End If
        'EG
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Eg") Is System.DBNull.Value Then
            txtEg.Text = vbNullString
        Else
            txtEg.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Eg")
        End If
        '車重
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Syajyu") Is System.DBNull.Value Then
            txtKg.Text = vbNullString
        Else
            txtKg.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Syajyu")
        End If
        '型式指定
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("KataSitei") Is System.DBNull.Value Then
            txtKataSitei.Text = vbNullString
        Else
            txtKataSitei.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("KataSitei")
        End If
        '類別区分
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Ruibetu") Is System.DBNull.Value Then
            txtRKubun.Text = vbNullString
        Else
            txtRKubun.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Ruibetu")
        End If
        '有効期限
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Yuko") Is System.DBNull.Value Then
            txtYuko.Text = vbNullString
        Else
            g_Kokyaku.YukoDay = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Yuko")
            ' The expiry date is kept in g_Kokyaku.YukoDay and shown through g_DFormat.
            txtYuko.Text = CStr(g_DFormat(g_Kokyaku.YukoDay.ToString))
        End If
        '色No
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("IroNo") Is System.DBNull.Value Then
            txtIro.Text = vbNullString
        Else
            txtIro.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("IroNo")
        End If
        'メモ
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Bikou") Is System.DBNull.Value Then
            txtSMemo.Text = vbNullString
        Else
            txtSMemo.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Bikou")
        End If
        'Km
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Soukou") Is System.DBNull.Value Then
            txtKm.Text = vbNullString
        Else
            txtKm.Text = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Soukou")
        End If
        '塗装種類
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("IroSyurui") Is System.DBNull.Value Then
        Else
            Dim s As String
            Dim i3 As Short
            Dim i2 As Short

            s = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("IroSyurui")
            ' The paint type is matched by position against M_TPSyurui rows. A row whose "塗装種類" is
            ' DBNull makes CStr throw, and the empty Catch just moves on to the next row. If
            ' nothing matches, cboSyokuyu keeps its current selection.
            i3 = CShort(DsPSyurui1.M_TPSyurui.Count) - 1
            For i2 = 0 To i3
                Try
                    If s = CStr(DsPSyurui1.M_TPSyurui.Rows(i2).Item("塗装種類")) Then
                        Me.cboSyokuyu.SelectedIndex = i2
                        Exit For
                    End If
                Catch ex As Exception

                End Try
            Next
            s = vbNullString
            i3 = 0
        End If

        '高機能
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Koukinou") Is System.DBNull.Value Then
        Else
            Dim s As String
            Dim CbCount As Short
            Dim i2 As Short

            s = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("Koukinou")
            ' Same positional match for the high-function paint against M_TPKoukino, with
            ' cboKokino keeping its selection when nothing matches.
            CbCount = CShort(DsKokino1.M_TPKoukino.Count) - 1
            For i2 = 0 To CbCount
                Try
                    If s = CStr(DsKokino1.M_TPKoukino.Rows(i2).Item("高機能塗装")) Then
                        Me.cboKokino.SelectedIndex = i2
                        Exit For
                    End If
                Catch ex As Exception

                End Try
            Next
            s = vbNullString
            CbCount = 0
        End If
        '入庫日
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("NyuDay") Is System.DBNull.Value Then
        Else
            g_Kokyaku.NyuDay = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("NyuDay")
            ' The entry date is kept in g_Kokyaku.NyuDay and shown through g_DFormat. A DBNull
            ' leaves lblNyuDay unchanged.
            lblNyuDay.Text = g_DFormat(g_Kokyaku.NyuDay.ToString)
        End If
        '入庫車種
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("dat_Syasyu") Is System.DBNull.Value Then
            ' A missing vehicle type falls back to the first entry.
            cboDatSyasyu.SelectedIndex = 0
        Else
            Dim s As String
            Dim i1, i2 As Integer

            g_Kokyaku.dat_Syasyu = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("dat_Syasyu")
            i1 = DsCarSyurui1.M_TCarType.Count
            s = vbNullString
            ' Walks the combo by setting SelectedIndex and reading SelectedValue, so each step
            ' raises SelectedIndexChanged. When no value equals dat_Syasyu, the last item stays
            ' selected.
            For i2 = 0 To i1 - 1
                cboDatSyasyu.SelectedIndex = i2
                s = CStr(cboDatSyasyu.SelectedValue)
                If s = g_Kokyaku.dat_Syasyu Then
                    Exit For
                End If
            Next
        End If
        '標準車種
        If DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("sD_Syasyu") Is System.DBNull.Value Then
        Else
            Dim i1, i2 As Integer

            g_Kokyaku.sD_Syasyu = DsSyaryou1.Kokyaku_Syaryou.Rows(j).Item("sD_Syasyu")
            i1 = cboSyasyu.Items.Count
            ' Same walk for the standard type, but compared against the displayed Text rather than
            ' the value. With no match, the last item stays selected.
            For i2 = 0 To i1 - 1
                cboSyasyu.SelectedIndex = i2
                If g_Kokyaku.sD_Syasyu = cboSyasyu.Text Then
                    Exit For
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Starts a new customer (m_KFlg = 1). The customer and vehicle views are both opened in mode
    ''' 2, the era list defaults to index 1, the vehicle number label is hidden, and the entry date
    ''' shows the current date and time.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        m_KFlg = 1
        MenuItem1.Enabled = False
        mnuKokyakuExit.Enabled = False

        Panel2.Visible = True
        vis_Kokyaku(2)
        vis_Syaryou(2)
        dbSSet()
        lstNengo.SelectedIndex = 1
        Panel3.Enabled = True
        lblSNo.Visible = False
        lblNyuDay.Text = Now.ToString

        'ステータスバー表示
        Me.frmM.Text = "自動車修理見積書V2-" & m_fn & " - 顧客新規作成"

    End Sub

    ''' <summary>
    ''' m_KubunFlg is True for a company customer. Both radio handlers fire when the selection moves
    ''' between them, and they agree on the result. MenuItem9_Click reads the flag to choose which
    ''' customer list to rebuild.
    ''' </summary>
    Private Sub rdoKaisya_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoKaisya.CheckedChanged
        If rdoKaisya.Checked = True Then
            m_KubunFlg = True
        Else
            m_KubunFlg = False
        End If
    End Sub

    Private Sub rdoKokyaku_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoKokyaku.CheckedChanged
        If rdoKokyaku.Checked = True Then
            m_KubunFlg = False
        Else
            m_KubunFlg = True
        End If
    End Sub

    ''' <summary>
    ''' Customer-edit mode (m_KFlg = 2) for the KNo shown in lblKNo. Panel2 and gb3 are disabled, so
    ''' only customer fields can change. The row is found by linear scan, its position is saved in
    ''' m_KIdx, and each column is copied to its box with DBNull shown as empty text.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim i, j, k, cnt, kaisyaNo As Integer
        kaisyaNo = CInt(Me.lblKNo.Text)

        cnt = DsKokyaku1.Kokyaku_Jyouhou.Count
        j = -1
        '修正スイッチ
        m_KFlg = 2
        'メニュー
        MenuItem1.Enabled = False
        mnuKokyakuExit.Enabled = False
        'パネル2(車両のみ）
        Panel2.Enabled = False
        Me.gb3.Enabled = False
        '顧客マスタデータを表示
        vis_Kokyaku(2)
        Panel3.Enabled = True
        'ステータスバー表示
        Me.frmM.Text = "自動車修理見積書V2-" & m_fn & " - 顧客編集"
        For i = 0 To cnt - 1
            k = DsKokyaku1.Kokyaku_Jyouhou.Rows(i).Item("KNo")
            If kaisyaNo = k Then
                j = i
                m_KIdx = i
                Exit For
            End If
        Next
        '読込実行
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaN") Is System.DBNull.Value Then
            txtKName.Text = vbNullString
        Else
            txtKName.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaN")
        End If
        '郵便番号
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaPost") Is System.DBNull.Value Then
            txtKPost.Text = vbNullString
        Else
            txtKPost.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaPost")
        End If
        '住所１
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaJ1") Is System.DBNull.Value Then
            txtKJyusyo1.Text = vbNullString
        Else
            txtKJyusyo1.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaJ1")
        End If
        '住所２
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaJ2") Is System.DBNull.Value Then
            txtKJyusyo2.Text = vbNullString
        Else
            txtKJyusyo2.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaJ2")
        End If
        'TEL
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaTEL") Is System.DBNull.Value Then
            txtKTEL.Text = vbNullString
        Else
            txtKTEL.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaTEL")
        End If
        'FAX
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaFAX") Is System.DBNull.Value Then
            txtKFAX.Text = vbNullString
        Else
            txtKFAX.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaFAX")
        End If
        '携帯
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaCell") Is System.DBNull.Value Then
            txtKCell.Text = vbNullString
        Else
            txtKCell.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KaisyaCell")
        End If
        '名前
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Namae") Is System.DBNull.Value Then
            txtName.Text = vbNullString
        Else
            txtName.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Namae")
        End If
        '郵便番号(個人)
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Post") Is System.DBNull.Value Then
            txtPost.Text = vbNullString
        Else
            txtPost.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Post")
        End If
        '住所1
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Jyusyo1") Is System.DBNull.Value Then
            txtJyusyo1.Text = vbNullString
        Else
            txtJyusyo1.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Jyusyo1")
        End If
        '住所2
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Jyusyo2") Is System.DBNull.Value Then
            txtJyusyo2.Text = vbNullString
        Else
            txtJyusyo2.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Jyusyo2")
        End If
        'TEL(個人)
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("TEL") Is System.DBNull.Value Then
            txtTEL.Text = vbNullString
        Else
            txtTEL.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("TEL")
        End If
        'FAX(個人)
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("FAX") Is System.DBNull.Value Then
            txtFAX.Text = vbNullString
        Else
            txtFAX.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("FAX")
        End If
        '携帯(個人)
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Cell") Is System.DBNull.Value Then
            txtCell.Text = vbNullString
        Else
            txtCell.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Cell")
        End If
        '区分
        If CType(DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("KKubun"), Boolean) = True Then
            Me.rdoKaisya.Checked = True
        Else
            Me.rdoKokyaku.Checked = True
        End If
        'メモ
        If DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Memo") Is System.DBNull.Value Then
            txtKMemo.Text = vbNullString
        Else
            txtKMemo.Text = DsKokyaku1.Kokyaku_Jyouhou.Rows(j).Item("Memo")
        End If
    End Sub
    ''' <summary>
    ''' Deletes a customer's vehicle rows and then the customer row directly in the database by KNo,
    ''' both on frmM's shared connection. kno is an Integer, so the concatenated SQL contains only a
    ''' number. The two adapter Updates then push any changes still pending in DsKokyaku1 and
    ''' DsSyaryou1. Errors are shown in a message box and not rethrown, and Finally closes the
    ''' connection either way.
    ''' </summary>
    Private Sub delRec(ByVal kno As Integer)
        Dim exSQL1, exSQL2 As String
        exSQL1 = "DELETE FROM Kokyaku_Syaryou WHERE KNo=" & kno
        exSQL2 = "DELETE FROM Kokyaku_Jyouhou WHERE KNo=" & kno
        With Me.frmM
            Dim cmd1, cmd2 As OleDb.OleDbCommand
            .oleConKokyaku.Open()
            cmd1 = New OleDb.OleDbCommand(exSQL1, .oleConKokyaku)
            cmd2 = New OleDb.OleDbCommand(exSQL2, .oleConKokyaku)
            Try
                '更新実行
                cmd1.ExecuteNonQuery()
                cmd2.ExecuteNonQuery()
                .oleDaKokyaku.Update(Me.DsKokyaku1, "Kokyaku_Jyouhou")
                .oleDaSyaryou.Update(Me.DsSyaryou1, "Kokyaku_Syaryou")
            Catch ex As System.Exception
                MsgBox(ex.Message)
            Finally
                .oleConKokyaku.Close()
                cmd1 = Nothing
                cmd2 = Nothing
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Deletes the customer in lblKNo after a Yes/No prompt that defaults to No. m_KNo is reset to
    ''' 0 before the delete, so the later srcCarNam call rebuilds the vehicle list for customer
    ''' number 0.
    ''' </summary>
    Private Sub MenuItem9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Dim mBtn As System.Windows.Forms.DialogResult
        Dim s As String
        Dim i As Integer

        mBtn = MessageBox.Show( _
            "顧客データを削除しますか？", _
            "顧客データの削除", _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Exclamation, _
            MessageBoxDefaultButton.Button2 _
           )

        Select Case mBtn
            Case Windows.Forms.DialogResult.Yes
                Me.Cursor = Cursors.WaitCursor
                '削除
                s = Me.lblKNo.Text.Trim
                i = CInt(s)
                m_KNo = 0
                delRec(i)

                ' Both datasets are cleared and refilled from the database, so the in-memory
                ' tables no longer hold the deleted rows.
                Me.DsKokyaku1.Clear()
                Me.DsSyaryou1.Clear()
                Me.frmM.oleDaKokyaku.Fill(Me.DsKokyaku1)
                Me.frmM.oleDaSyaryou.Fill(Me.DsSyaryou1)

                ' The customer list is rebuilt in the view chosen by m_KubunFlg, as last set by
                ' the company/individual radio buttons: stKlst(2) for companies, stKlst(1) for
                ' individuals.
                If m_KubunFlg = True Then
                    Me.rdoKaisyaN.Checked = True
                    stKlst(2)
                Else
                    Me.rdoKokyakuN.Checked = True
                    stKlst(1)
                End If

                '新しい車両総数を再取得
                srcCarNam(Me.m_KNo)
                'リストボックスを0番目にセット
                If lstSaryoNo.Items.Count > 0 Then
                    lstSaryoNo.SelectedIndex = 0
                End If

                dbSNothing()
                kokyaku_clr()
                syaryo_clr()
                ' After the clean-up calls, m_KFlg returns to 0, a value that none of the
                ' mode-setting handlers here uses.
                m_KFlg = 0

                Me.Cursor = Cursors.Default
            Case Windows.Forms.DialogResult.No
                'Do nothing.
        End Select
    End Sub
End Class
