' Saves customer and vehicle records from this form and provides the input helpers for the vehicle
' fields. Button1_Click checks m_KFlg and routes to newKokyakuData and newCarData, editKokyaku,
' newCarData alone, or editCarData. Each of these copies the form's fields into a row of
' DsKokyaku1 or DsSyaryou1, writes it to the database through the adapters on frmM, then hides the
' edit panel and clears the inputs. Shared state includes the m_KFlg mode, the row indexes m_KIdx
' and m_SIdx, g_Kokyaku for values picked in dialogs, and g_flg as a one-shot signal for the
' GotFocus handlers. Option Strict Off lets form text flow straight into Integer variables and
' typed columns.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class frmKokyaku
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Appends a vehicle row to Kokyaku_Syaryou with the next free SNo and writes it to the
    ''' database. Errors from converting input or from the adapter are shown in a message box and
    ''' are not passed back to Button1_Click.
    ''' </summary>
    Private Sub newCarData()

        Dim ar() As Integer 'ソート用配列1
        Dim Idx As Integer 'DataTableのレコード数
        Dim newRw As DataRow

        Dim iSno As Integer = 0
        Dim i As Integer = 0
        Dim tSyonen As String = Nothing
        iSno = 0

        ' Count of rows currently in the vehicle table; it sizes the sort array and picks the
        ' first-row case below.
        Idx = DsSyaryou1.Kokyaku_Syaryou.Count


        ' In VB, comparing a String to Nothing with = is also true for empty text, so a blank box
        ' stops the save here.
        If txtTouroku.Text = Nothing Then
            MsgBox("登録番号が入力されておりません。", , "入力エラー")
            Exit Sub
        End If


        ' With no rows the numbering starts at 1; otherwise the new SNo is one more than the
        ' largest existing SNo.
        If Idx = 0 Then
            iSno = 1 'DataTableにレコードがひとつもない場合
        Else
            '車輌番号をソート
            ReDim ar(Idx) 'ソート用配列の再定義

            For i = 0 To Idx - 1
                ar(i) = DsSyaryou1.Kokyaku_Syaryou.Rows(i).Item("SNo")
            Next
            Array.Sort(ar)
            ' The array has Idx + 1 slots and the last one starts at 0, so after sorting the top
            ' slot holds max(SNo, 0). For example, SNo 3, 1, 2 gives {0,1,2,3}; ar(3) = 3 and the
            ' new SNo is 4.
            iSno = ar(Idx)
            iSno = iSno + 1  'SNoを増やす
            Array.Clear(ar, 0, ar.Length)
        End If
        ' The label is set before the Try, so it shows the new number even if the save below
        ' fails.
        lblSNo.Text = iSno.ToString

        Try
            newRw = DsSyaryou1.Kokyaku_Syaryou.NewRow
            newRw("SNo") = iSno 'インクリメント可-----
            ' In mode 1 the customer was only just created, so its number comes from m_KNo; in
            ' other modes it comes from the customer number shown on screen.
            If m_KFlg = 1 Then
                newRw("KNo") = m_KNo
            Else
                newRw("KNo") = CInt(lblKNo.Text.Trim())
            End If

            ' The stored value comes from g_Kokyaku, not from the box text; the box only decides
            ' whether a value is written.
            If txtSyonen.Text <> Nothing Then newRw("Syonendo") = g_Kokyaku.Syonendo
            newRw("Katasiki") = txtBodyKNo.Text.Trim
            newRw("SyataiNo") = txtBodyNo.Text.Trim
            newRw("Meka") = txtMakar.Text.Trim
            newRw("Syamei") = txtCarName.Text.Trim
            newRw("Touroku") = txtTouroku.Text
            newRw("Eg") = txtEg.Text.Trim
            ' A blank weight is stored as 0. Non-numeric text makes CInt throw, and the Catch then
            ' skips the Add, so no row is created.
            If txtKg.Text = Nothing Then
                newRw("Syajyu") = 0
            Else
                newRw("Syajyu") = CInt(txtKg.Text.Trim)
            End If
            newRw("KataSitei") = txtKataSitei.Text.Trim
            newRw("Ruibetu") = txtRKubun.Text.Trim
            ' A blank expiry box leaves Yuko at the new row's column default; otherwise the date
            ' held in g_Kokyaku is used.
            If txtYuko.Text = Nothing Then
            Else
                newRw("Yuko") = g_Kokyaku.YukoDay
            End If

            newRw("IroNo") = txtIro.Text.Trim
            newRw("IroSyurui") = cboSyokuyu.Text
            newRw("Koukinou") = cboKokino.Text
            newRw("Bikou") = txtSMemo.Text.Trim
            ' The entry timestamp is always the current time, taken when the row is built.
            newRw("NyuDay") = Now()
            If txtKm.Text = Nothing Then
                newRw("Soukou") = 0
            Else
                newRw("Soukou") = CInt(txtKm.Text.Trim)
            End If

            ' Each combo saves both its selected key (as a string) and its display text, so the
            ' row can show the name without a lookup.
            newRw("dat_Maka") = CStr(cboDatMaka.SelectedValue)
            newRw("sD_Maka") = cboDatMaka.Text
            newRw("dat_Syasyu") = CStr(cboDatSyasyu.SelectedValue)
            newRw("sD_Syaryou") = cboDatSyasyu.Text
            newRw("sD_Syasyu") = cboSyasyu.Text
            newRw("sD_SyaryouID") = CStr(cboSyasyu.SelectedValue)

            ' The row enters the DataTable before Update runs. If Update throws, the row stays in
            ' DsSyaryou1 as an added row.
            DsSyaryou1.Kokyaku_Syaryou.Rows.Add(newRw)
            frmM.oleDaSyaryou.Update(DsSyaryou1, "Kokyaku_Syaryou")

            ' Only reached on success: puts the vehicle fields back into display mode, locks the
            ' input panel and clears the boxes.
            vis_Syaryou(1)
            Panel3.Enabled = False
            syaryo_clr()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Copies the customer inputs into row m_KIdx of Kokyaku_Jyouhou, saves it through
    ''' frmM.oleDaKokyaku, and returns the screen to display mode.
    ''' </summary>
    Private Sub editKokyaku()

        ' On any exception the remaining steps, including the save and the screen reset, are
        ' skipped and the error is shown, as in newCarData and editCarData.
        Try

            '#######################################################
            'HT.Text = null      :   該当するフィールドは<NULL>が入る
            '#######################################################

            If txtKName.Text = Nothing Then
                ' The same rule applies to every text field below: a blank box stores DBNull, and
                ' any other text is stored exactly as typed, without trimming.
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaN") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaN") = txtKName.Text
            End If
            If txtKPost.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaPost") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaPost") = txtKPost.Text
            End If
            If txtKJyusyo1.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaJ1") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaJ1") = txtKJyusyo1.Text
            End If
            If txtKJyusyo2.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaJ2") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaJ2") = txtKJyusyo2.Text
            End If
            If txtKTEL.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaTEL") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaTEL") = txtKTEL.Text
            End If
            If txtKFAX.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaFAX") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaFAX") = txtKFAX.Text
            End If
            If txtKCell.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaCell") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KaisyaCell") = txtKCell.Text
            End If

            If txtName.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Namae") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Namae") = txtName.Text
            End If
            If txtPost.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Post") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Post") = txtPost.Text
            End If
            If txtJyusyo1.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Jyusyo1") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Jyusyo1") = txtJyusyo1.Text
            End If
            If txtJyusyo2.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Jyusyo2") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Jyusyo2") = txtJyusyo2.Text
            End If
            If txtTEL.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("TEL") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("TEL") = txtTEL.Text
            End If
            If txtFAX.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("FAX") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("FAX") = txtFAX.Text
            End If
            If txtCell.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Cell") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Cell") = txtCell.Text
            End If
            ' KKubun is True for a company and False for an individual; if neither radio button is
            ' checked, the stored value is left unchanged.
            If rdoKaisya.Checked = True Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KKubun") = True
            ElseIf rdoKokyaku.Checked = True Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("KKubun") = False
            End If

            If txtKMemo.Text = Nothing Then
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Memo") = System.DBNull.Value
            Else
                DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).Item("Memo") = txtKMemo.Text
            End If

            ' EndEdit commits the pending field changes on the row before the adapter sends them
            ' to the database.
            DsKokyaku1.Kokyaku_Jyouhou(m_KIdx).EndEdit()
            frmM.oleDaKokyaku.Update(DsKokyaku1, "Kokyaku_Jyouhou")
            ' 表示ラベルを編集後の値にする (Mono では、追加した行を編集すると古い値のまま)
            CType(BindingContext(DsKokyaku1, "Kokyaku_Jyouhou"), CurrencyManager).Refresh()

            ' Skipped if anything above throws, so on error the edit panel keeps its contents.
            vis_Kokyaku(1)
            Panel3.Enabled = False
            kokyaku_clr()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites vehicle row m_SIdx with the form inputs, saves it, and returns to display mode.
    ''' Each non-blank value is also copied into g_Kokyaku, which is where the dialog helpers below
    ''' read their values from.
    ''' </summary>
    Private Sub editCarData()

        Try
            '年號のチェック
            If txtSyonen.Text <> Nothing And TextBox1.Text <> Nothing Then
                ' Syonendo is kept only when both txtSyonen and TextBox1 hold text; if either is
                ' blank, the stored value is cleared to DBNull.
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Syonendo") = g_Kokyaku.Syonendo
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Syonendo") = System.DBNull.Value

            End If

            If txtBodyKNo.Text <> Nothing Then
                ' Blank fields write DBNull to the row but leave the matching g_Kokyaku member
                ' unchanged, so g_Kokyaku can still hold an older value.
                g_Kokyaku.Katasiki = txtBodyKNo.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Katasiki") = txtBodyKNo.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Katasiki") = System.DBNull.Value

            End If
            If txtBodyNo.Text <> Nothing Then
                g_Kokyaku.SyataiNo = txtBodyNo.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("SyataiNo") = txtBodyNo.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("SyataiNo") = System.DBNull.Value

            End If
            If txtMakar.Text <> Nothing Then
                g_Kokyaku.Meka = txtMakar.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Meka") = txtMakar.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Meka") = System.DBNull.Value

            End If
            If txtCarName.Text <> Nothing Then
                g_Kokyaku.Syamei = txtCarName.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Syamei") = txtCarName.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Syamei") = System.DBNull.Value

            End If

            If txtTouroku.Text <> Nothing Then
                g_Kokyaku.Touroku = txtTouroku.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Touroku") = txtTouroku.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Touroku") = System.DBNull.Value

            End If
            If txtEg.Text <> Nothing Then
                g_Kokyaku.Eg = txtEg.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Eg") = txtEg.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Eg") = System.DBNull.Value

            End If
            If txtKg.Text <> Nothing Then
                g_Kokyaku.Kg = txtKg.Text
                ' The raw text is assigned and the DataRow converts it to the column type. Input
                ' that cannot be converted throws, and the Catch then skips the save.
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Syajyu") = txtKg.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Syajyu") = System.DBNull.Value

            End If
            If txtKataSitei.Text <> Nothing Then
                g_Kokyaku.KataSitei = txtKataSitei.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("KataSitei") = txtKataSitei.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("KataSitei") = System.DBNull.Value

            End If
            If txtRKubun.Text <> Nothing Then
                g_Kokyaku.Ruibetu = txtRKubun.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Ruibetu") = txtRKubun.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Ruibetu") = System.DBNull.Value

            End If

            ' As in newCarData, the expiry value comes from g_Kokyaku.YukoDay; the box text only
            ' decides between that date and DBNull.
            If txtYuko.Text = Nothing Then
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Yuko") = System.DBNull.Value
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Yuko") = g_Kokyaku.YukoDay
            End If
            If txtIro.Text <> Nothing Then
                g_Kokyaku.IroNo = txtIro.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("IroNo") = txtIro.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("IroNo") = System.DBNull.Value

            End If
            If txtSMemo.Text <> Nothing Then
                g_Kokyaku.Bikou = txtSMemo.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Bikou") = txtSMemo.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Bikou") = System.DBNull.Value

            End If
            If txtKm.Text <> Nothing Then
                g_Kokyaku.Km = txtKm.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Soukou") = txtKm.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Soukou") = System.DBNull.Value

            End If
            ' Is Nothing is a reference test, so an empty combo text takes the Else branch and
            ' stores an empty string instead of DBNull.
            If cboSyokuyu.Text Is Nothing Then
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("IroSyurui") = System.DBNull.Value
            Else
                g_Kokyaku.IroSyurui = cboSyokuyu.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("IroSyurui") = cboSyokuyu.Text
            End If
            If cboKokino.Text <> Nothing Then
                g_Kokyaku.Koukinou = cboKokino.Text
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Koukinou") = cboKokino.Text
            Else
                DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("Koukinou") = System.DBNull.Value

            End If
            'Combo DatMaka
            cboDatMaka.Enabled = True
            ' The maker and vehicle-type combos are written whether or not anything is selected.
            DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("dat_Maka") = CStr(cboDatMaka.SelectedValue)
            DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("sD_Maka") = cboDatMaka.Text
            'Combo Datsyasyu
            DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("dat_Syasyu") = CStr(cboDatSyasyu.SelectedValue)
            DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("sD_Syaryou") = cboDatSyasyu.Text
            'Combo sD_Syasyu
            DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("sD_Syasyu") = cboSyasyu.Text
            'Combo sD_SyaryouID
            DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).Item("sD_SyaryouID") = CStr(cboSyasyu.SelectedValue)

            DsSyaryou1.Kokyaku_Syaryou.Rows(m_SIdx).EndEdit()
            ' Sends the edited row to the database; the Refresh that follows updates the bound
            ' display labels to the saved values.
            frmM.oleDaSyaryou.Update(DsSyaryou1, "Kokyaku_Syaryou")
            CType(BindingContext(DsSyaryou1, "Kokyaku_Syaryou"), CurrencyManager).Refresh()



            ' Only reached on success, matching the reset at the end of newCarData.
            vis_Syaryou(1)
            Panel3.Enabled = False
            syaryo_clr()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the vehicle text boxes; the combo boxes keep their selections.
    ''' </summary>
    Private Sub syaryo_clr()

        txtSyonen.Text = Nothing
        TextBox1.Text = Nothing
        txtBodyKNo.Text = Nothing
        txtBodyNo.Text = Nothing
        txtMakar.Text = Nothing
        txtCarName.Text = Nothing
        txtTouroku.Text = Nothing
        txtEg.Text = Nothing
        txtKg.Text = Nothing
        txtKataSitei.Text = Nothing
        txtRKubun.Text = Nothing
        txtYuko.Text = Nothing
        txtIro.Text = Nothing
        txtSMemo.Text = Nothing
        txtKm.Text = Nothing

    End Sub

    ''' <summary>
    ''' Clears only the customer text boxes; the company/individual radio buttons and the number
    ''' labels are left as they are.
    ''' </summary>
    Private Sub kokyaku_clr()
        txtKName.Text = Nothing
        txtKPost.Text = Nothing
        txtKJyusyo1.Text = Nothing
        txtKJyusyo2.Text = Nothing
        txtKTEL.Text = Nothing
        txtKFAX.Text = Nothing
        txtKCell.Text = Nothing
        txtName.Text = Nothing
        txtPost.Text = Nothing
        txtJyusyo1.Text = Nothing
        txtJyusyo2.Text = Nothing
        txtTEL.Text = Nothing
        txtFAX.Text = Nothing
        txtCell.Text = Nothing
        txtKMemo.Text = Nothing
    End Sub

    ''' <summary>
    ''' Save button: checks input, asks for confirmation, runs the save for the current m_KFlg mode,
    ''' then returns the whole form to its normal browse state.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim ret As System.Windows.Forms.DialogResult
        Dim char01 As Short = 0

        ' Every mode except customer edit (2) includes vehicle data, so the registration number
        ' and colour type are required. These early exits happen before the cursor is changed.
        If m_KFlg <> 2 Then '編集ではない、つまり新規追加か車両データの編集
            'データの入力チェック

            '登録番号が入力されていなければ中断
            If txtTouroku.Text = Nothing Then
                MsgBox("登録番号が未入力です。")
                txtTouroku.Select()
                Exit Sub
            End If
            '色種が入力されていなければ中断
            If cboSyokuyu.Text = Nothing Then
                MsgBox("色種が未入力です。")
                cboSyokuyu.Select()
                Exit Sub
            End If
        End If

        '★ここからが保存処理
        Me.Cursor = Cursors.WaitCursor

        ' Modes: 1 new customer and vehicle, 2 edit customer, 3 no save here, 4 add vehicle, 5
        ' edit vehicle.
        Select Case m_KFlg


            Case 1
                ret = MessageBox.Show("顧客データを追加しますか？", "顧客データの新規作成", _
                         MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                         MessageBoxDefaultButton.Button2)

                '顧客データと車両データの追加
                Select Case ret
                    Case DialogResult.Yes
                        ' The vehicle is added only if the customer save reports success.
                        ' newCarData then sees m_KFlg = 1 and takes the customer number from
                        ' m_KNo.
                        If newKokyakuData() Then newCarData()

                        ' Reloads the customer list for the matching type and selects its last
                        ' entry; an empty list gives index -1, which clears the selection.
                        If m_KubunFlg = True Then
                            rdoKaisyaN.Checked = True
                            stKlst(2)
                        Else
                            rdoKokyakuN.Checked = True
                            stKlst(1)
                        End If

                        Dim i As Integer = lstKokyakuN.Items.Count - 1
                        lstKokyakuN.SelectedIndex = i
                    ' Declining restores the cursor and leaves the edit state and m_KFlg as they
                    ' were, so the user can keep editing.
                    Case DialogResult.No
                        Me.Cursor = Cursors.Default
                        Exit Sub
                End Select

            ' Customer edits skip the vehicle checks above; editKokyaku stores blank fields as
            ' DBNull.
            Case 2
                '顧客データを編集する
                ret = MessageBox.Show("顧客データを編集しますか？", "顧客データの編集", _
                                 MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                 MessageBoxDefaultButton.Button2)

                Select Case ret
                    Case DialogResult.Yes
                        editKokyaku()
                    Case DialogResult.No
                        Me.Cursor = Cursors.Default
                        Exit Sub
                End Select
            ' Mode 3 performs no save but still falls through to the reset below.
            Case 3
                'この処理はここにはなし △

            Case 4
                ret = MessageBox.Show("車両データを追加しますか？", "車両データの追加", _
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                            MessageBoxDefaultButton.Button2)

                Select Case ret
                    Case DialogResult.Yes

                        newCarData()

                    Case DialogResult.No
                        Me.Cursor = Cursors.Default
                        Exit Sub
                End Select

            Case 5
                ret = MessageBox.Show("車両データを編集しますか？", "車両データの編集", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                    MessageBoxDefaultButton.Button2)
                Select Case ret
                    Case DialogResult.Yes
                        editCarData()
                    Case DialogResult.No
                        Me.Cursor = Cursors.Default
                        Exit Sub
                End Select

        End Select
        '★以上ここまでで保存処理は完了

        vis_Kokyaku(1) '保存完了後、通常状態に戻す処理
        ' The reset runs for every mode that gets this far, including saves whose errors were
        ' caught and shown inside the save methods.
        vis_Syaryou(1) '　　｝文字列ボックスを非表示

        lblSNo.Visible = True

        Panel3.Enabled = False
        Panel2.Enabled = True


        ' Puts the window title back to its normal form followed by m_fn.
        frmM.Text = "自動車修理見積書V2-" & m_fn

        'Menuの処理
        MenuItem1.Enabled = True

        mnuKokyakuExit.Enabled = True

        'リストボックスに顧客名を呼び出す
        srcCarNam(m_KNo)
        ' After srcCarNam reloads the vehicle list for m_KNo, the first vehicle is selected if
        ' there is one.
        If lstSaryoNo.Items.Count > 0 Then
            lstSaryoNo.SelectedIndex = 0
        End If
        'チラツキ補正
        dbSNothing()

        kokyaku_clr()
        syaryo_clr()

        ' Mode 0 means no save is pending, so the next click needs the mode set again first.
        m_KFlg = 0 '"何もしない"のフラグを立てる

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Double-click copies every Touroku value from M_TRegistPlace_ into the shared array g_arr1,
    ''' then opens dlgTouroku modally.
    ''' </summary>
    Private Sub txtTouroku_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTouroku.DoubleClick

        Dim iIdex As Integer

        iIdex = DsTouroku1.M_TRegistPlace_.Count
        ' ReDim makes iIdex + 1 slots, so the last slot keeps its default value.
        ReDim g_arr1(iIdex)

        For i As Integer = 0 To iIdex - 1
            ' A row that fails to read is skipped silently, and its slot keeps its default value.
            Try
                Dim Rw As DataRow
                Rw = DsTouroku1.M_TRegistPlace_.Rows(i)
                g_arr1(i) = Rw.Item("Touroku")
            Catch ex As Exception
            End Try
        Next
        Dim dlg As New dlgTouroku
        dlg.ShowDialog()
    End Sub

    ''' <summary>
    ''' g_flg is a one-shot signal: when it is set, the next focus on this box copies
    ''' g_Kokyaku.Touroku into the box and clears the flag, so later focus events leave typed text
    ''' alone.
    ''' </summary>
    Private Sub txtTouroku_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTouroku.GotFocus

        If g_flg = True Then
            txtTouroku.Text = g_Kokyaku.Touroku
            g_flg = False
        Else
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the registration box: fills g_arr1 from the maker table and opens dlgMaker
    ''' modally.
    ''' </summary>
    Private Sub txtMakar_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMakar.DoubleClick

        Dim iIdex As Integer

        iIdex = DsMaker1.M_TMaker.Count
        ReDim g_arr1(iIdex)

        For i As Integer = 0 To iIdex - 1
            Try
                Dim Rw As DataRow
                Rw = DsMaker1.M_TMaker.Rows(i)
                ' Reads the maker-name column, addressed by its Japanese column name.
                g_arr1(i) = Rw.Item("メーカー")
            Catch ex As Exception
            End Try
        Next
        Dim dlg As New dlgMaker
        dlg.ShowDialog()

    End Sub

    ''' <summary>
    ''' One-shot transfer of g_Kokyaku.Meka into the box, driven by g_flg in the same way as for the
    ''' registration box.
    ''' </summary>
    Private Sub txtMakar_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMakar.GotFocus
        If g_flg = True Then
            txtMakar.Text = g_Kokyaku.Meka
            g_flg = False
        Else
        End If
    End Sub

    ''' <summary>
    ''' Opens the date dialog; the chosen date reaches the box through g_Kokyaku.YukoDay and the
    ''' GotFocus handler below.
    ''' </summary>
    Private Sub txtYuko_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYuko.DoubleClick

        Dim dlg As New dlgDate
        dlg.ShowDialog()

    End Sub

    Private Sub txtYuko_GotFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtYuko.GotFocus


        If g_flg = True Then
            ' Shows the stored expiry date in the display format produced by g_DFormat.
            txtYuko.Text = g_DFormat(g_Kokyaku.YukoDay.ToString)
            g_flg = False
        Else
        End If
    End Sub

    Private Sub txtYuko_KeyPress1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtYuko.KeyPress

        ' Every keystroke is discarded, so the box cannot be typed in and is filled only through
        ' the date dialog; Enter is turned into Tab to move to the next field.
        e.Handled = True
        'Enterキーが押された場合
        If e.KeyChar = ControlChars.Cr Then
            'Tabキーを押したことにする
            SendKeys.Send(vbTab)
        End If

    End Sub

    Private Sub Label88_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label88.TextChanged
        ' Reformats bound text as it arrives. Setting Text here raises TextChanged again, so this
        ' settles only because g_DFormat gives the same text when applied to its own output.
        Label88.Text = g_DFormat(Label88.Text)
    End Sub

    Private Sub Label83_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label83.TextChanged
        ' Same self-reformatting pattern using g_Keta; the same requirement applies to Label85
        ' below.
        Label83.Text = g_Keta(Label83.Text)
    End Sub

    Private Sub Label85_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label85.TextChanged
        Label85.Text = g_Keta(Label85.Text)
    End Sub

    Private Sub lblNyuDay_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNyuDay.TextChanged
        ' The entry date label is reformatted with g_DFormat in the same way.
        lblNyuDay.Text = g_DFormat(lblNyuDay.Text)
    End Sub

    ''' <summary>
    ''' When the user leaves the first-registration field, checks that the entered year lies within
    ''' the range of the era selected in lstNengo. A blank entry is not checked.
    ''' </summary>
    Private Sub txtSyonen_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSyonen.Leave

        Dim i As Integer

        'もし初年度検査を入れていなかったら・・・
        If txtSyonen.Text = Nothing Then
            Exit Sub
        End If

        ' The list index is used directly as a row index into DsNengo1.T_Nengo, so the list and
        ' the table must be in the same order and an item must be selected.
        i = lstNengo.SelectedIndex '選択している行番号を取得

        '年号の終わりよりも前ならOK
        '年号の始まりよりも後ならOK

        'txtSyonenの変換値 < 年号の終わり(DBNothingならOK)
        'txtSyonenの変換値 > 年号のはじめ

        Dim tNengo As Integer 'txtSyonenの変換値
        Dim tNengoTo As Integer
        Dim tNengoFrom As Integer
        ' Non-numeric input, e.g. pasted text, leaves 0, which is below every era's start.
        If IsNumeric(txtSyonen.Text) Then tNengo = txtSyonen.Text
        ' Column 3 is the era's end and column 2 its start; an end of DBNull is treated as
        ' open-ended.
        If IsDBNull(DsNengo1.T_Nengo.Rows(i).Item(3)) Then
            tNengoTo = Integer.MaxValue
        Else
            tNengoTo = DsNengo1.T_Nengo.Rows(i).Item(3)
        End If
        tNengoFrom = DsNengo1.T_Nengo.Rows(i).Item(2)

        ' Both bounds are inclusive. For example, with start 1 and end 31, an entry of 31 passes
        ' and 32 is rejected.
        If tNengo < tNengoFrom Or tNengo > tNengoTo Then
            MsgBox("入力値が違います。")
            ' Focus is put back and the text selected so the user can retype the year straight
            ' away.
            txtSyonen.Select()
            txtSyonen.SelectAll()
        End If

    End Sub


End Class
