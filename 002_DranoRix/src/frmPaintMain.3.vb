' Maintains the line items of the paint table behind grid DG2 and keeps a chain of totals on the
' form up to date. btnAdd_Click builds new rows from the input controls. btnEdit_Click loads a
' selected row back into those controls, locks the rest of the form and stores the table index in
' m_index for btnOK_Click to write back, and btnDel_Click deletes a row and saves through the
' adapter. Totals flow through TextChanged events rather than direct calls: lblFukasisuSum feeds
' lblFukaKingakuSum, that value and TextBox3/5/7 feed Label35, and Label35 feeds the material
' total in Label34. Each of Label36, Label35, Label29 and Label34 stores its value in one slot of
' arPaintGoukei before PaintGoukei writes the sum to Label28. Grid columns are read by position: 0
' to 7 hold PID, Bui, BuiName, Panel, Hani, PSisu, PKK and Zairyo, and 8 holds Pno, so the grid
' layout must keep that order.
Imports System.Drawing.Printing
Imports classCalculation

Partial Public Class frmPaintMain
    Inherits System.Windows.Forms.Form

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' In Visual Basic a string compared with Nothing also matches the empty string, so a
        ' cleared label stops the add here.
        If lblPBNo.Text = Nothing Then
            Exit Sub
        End If
        Dim i As Integer
        Dim cnt As Integer
        Dim dr As DataRow
        Dim dgCnt As Integer
        Dim intPno As Integer
        cnt = DsPaint1.tbl_PaintSS.Count
        dgCnt = DG2.VisibleRowCount
        i = 0
        intPno = 0
        intPno = -1
        If txtBuhinName.Text = Nothing Then
            Beep()
            Exit Sub
        End If

        ' The next Pno is the last table row's Pno plus one, so a last Pno of 4 gives 5. On an
        ' empty table Rows(-1) throws and numbering starts at 0.
        Try
            intPno = DsPaint1.tbl_PaintSS.Rows(cnt - 1).Item("Pno")
            intPno = intPno + 1
        Catch ex As Exception
            'cntが0なのでエラー
            intPno = 0
        End Try

        ' Up to 101 attempts. Any exception while building or adding the row, such as a duplicate
        ' key or unparsable numeric text, is caught and the loop tries again.
        For cnt1 As Integer = 0 To 100
            Try
                dr = DsPaint1.tbl_PaintSS.NewRow()
                dr.Item("PDPNo") = g_Denpyo.DNo
                dr.Item("Pno") = intPno
                dr.Item("PID") = CInt(lblPBNo.Text)
                dr.Item("Bui") = cboBI.SelectedValue
                dr.Item("BuiName") = CStr(txtBuhinName.Text)
                dr.Item("Panel") = cboKubun.Text
                dr.Item("Hani") = cboHani.Text
                If txtPSisu.Text = Nothing Then
                    dr.Item("PSisu") = DBNull.Value
                Else
                    dr.Item("PSisu") = CDbl(txtPSisu.Text)
                End If
                If txtPKotin.Text = Nothing Then
                    dr.Item("PKK") = DBNull.Value
                Else
                    dr.Item("PKK") = CInt(txtPKotin.Text)
                End If
                If txtPZairyo.Text = Nothing Then
                    dr.Item("Zairyo") = DBNull.Value
                Else
                    dr.Item("Zairyo") = CInt(txtPZairyo.Text)
                End If

                ' Empty numeric boxes are stored as DBNull rather than 0, and the total methods
                ' treat DBNull as zero.
                DsPaint1.tbl_PaintSS.Rows.Add(dr)
                dgCnt = DG2.VisibleRowCount

                '入力後の動作
                ctrlClr()
                ' Runs after ctrlClr, so the labor total is recomputed with the inputs already
                ' cleared. Its change to Label36 drives the group totals.
                clk(False)
                ' Sorting by PID makes grid row order differ from table row order, which is why
                ' edit and delete look rows up by Pno instead of by position.
                With DsPaint1.tbl_PaintSS.DefaultView
                    .Sort = "PID ASC"
                End With
                '一旦外してからつなぎ直し、グリッドの行を作り直す
                DG2.SetDataBinding(Nothing, "")
                DG2.SetDataBinding(DsPaint1.tbl_PaintSS.DefaultView, "")

            Catch ex As System.Exception
                ' The Pno offset grows with the attempt count. Starting at 5, a failure on pass 0
                ' retries 5, then pass 1 gives 6 and pass 2 gives 8. A failure unrelated to Pno
                ' fails on every pass, and after the last pass nothing is added and no message
                ' appears.
                intPno = intPno + cnt1
                Continue For
            End Try
            Exit For
        Next
    End Sub
    ''' <summary>
    ''' Also clears lblPBNo, so another Add exits until a part number is set again. It also resets
    ''' the red color that txtPZairyo_Leave applies to negative input.
    ''' </summary>
    Private Sub ctrlClr()
        lblPBNo.Text = Nothing
        txtBuhinName.Text = Nothing
        txtPSisu.Text = Nothing
        txtPSisu.ForeColor = Color.Black
        txtPKotin.Text = Nothing
        txtPKotin.ForeColor = Color.Black
        txtPZairyo.Text = Nothing
        txtPZairyo.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Sums grid column 6 (PKK) over every row of the sorted view and counts DBNull cells as zero.
    ''' </summary>
    Private Sub clk(ByVal flg As Boolean)
        Dim lngPKin As Long
        Dim cnt As Integer
        lngPKin = 0
        cnt = DsPaint1.tbl_PaintSS.DefaultView.Count
        If cnt <= 0 Then
            lngPKin = 0
        Else
            For i As Integer = 0 To cnt - 1
                If DG2.Item(i, 6) Is System.DBNull.Value Then
                    lngPKin = lngPKin + 0
                Else
                    lngPKin = lngPKin + CLng(DG2.Item(i, 6))
                End If

            Next
        End If
        ' The custom format yields an empty string for zero, and the label handlers read empty
        ' text as 0. Setting Label36 fires Label36_TextChanged, which updates slot 0 of
        ' arPaintGoukei.
        Label36.Text = lngPKin.ToString("#,###;-#,###")
    End Sub

    ''' <summary>
    ''' Adds TextBox3, TextBox5, TextBox7 and lblFukaKingakuSum, treating empty text as 0. Text that
    ''' CInt cannot convert throws, and none of the calling handlers catch it.
    ''' </summary>
    Private Function KisoSum() As Long
        Dim txt3, txt5, txt7, txtSisu As Integer
        Dim result As Long
        txt3 = 0
        txt5 = 0
        txt7 = 0
        txtSisu = 0
        result = 0

        If TextBox3.Text <> Nothing Then
            txt3 = CInt(TextBox3.Text)
        End If
        If TextBox5.Text <> Nothing Then
            txt5 = CInt(TextBox5.Text)
        End If
        If TextBox7.Text <> Nothing Then
            txt7 = CInt(TextBox7.Text)
        End If
        If lblFukaKingakuSum.Text <> Nothing Then
            txtSisu = CInt(lblFukaKingakuSum.Text)
        End If


        result = txt3 + txt5 + txt7 + txtSisu
        KisoSum = result
    End Function

    ''' <summary>
    ''' Each edit of these boxes recomputes the sum into Label35. That fires Label35_TextChanged,
    ''' which in turn recomputes the material and group totals.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim ans As Long
        ans = KisoSum()
        'グループ計へ反映
        Label35.Text = ans.ToString("#,###")
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Dim ans As Long
        ans = KisoSum()
        'グループ計へ反映
        Label35.Text = ans.ToString("#,###")
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        Dim ans As Long
        ans = KisoSum()
        'グループ計へ反映
        Label35.Text = ans.ToString("#,###")
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ans As Long
        ans = KisoSum()
        'グループ計へ反映
        Label35.Text = ans.ToString("#,###")
    End Sub

    ''' <summary>
    ''' lblFukaKingakuSum is written by lblFukasisuSum_TextChanged, so a change there reaches
    ''' Label35 through this handler.
    ''' </summary>
    Private Sub lblFukaKingakuSum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFukaKingakuSum.TextChanged
        Dim ans As Long
        ans = KisoSum()

        Label35.Text = ans.ToString("#,###")
    End Sub

#Region "材料計計算"
    ''' <summary>
    ''' The result is the sum of three parts: the grid Zairyo column, a panel part computed from
    ''' Label35, and a stair part computed from Label29.
    ''' </summary>
    Private Function ZairyoSum() As Long
        Dim ans As Long
        Dim GCnt As Integer
        Dim lngGoukei As Long
        Dim lngPK, lngKaidan As Long
        Dim Rate As Double
        Dim zRate As Integer
        ans = 0
        lngGoukei = 0
        lngPK = 0
        lngKaidan = 0
        GCnt = DsPaint1.tbl_PaintSS.DefaultView.Count
        'データグリッドの部分(梯子[7])の計
        If GCnt <= 0 Then
            ans = 0
        Else
            ' Column 7 is the Zairyo value, the same column btnEdit_Click loads into txtPZairyo.
            For i As Integer = 0 To GCnt - 1
                If DG2.Item(i, 7) Is System.DBNull.Value Then
                    ans = ans + 0
                Else
                    ans = ans + CLng(DG2.Item(i, 7))
                End If
            Next
        End If
        'パネル計の計算 
        If IsNumeric(Me.Label35.Text) Then
            Rate = 0.0#
            zRate = 0
            ' The rate in Label15 is read separately for the panel and stair parts, and both parts
            ' use it. IsNumeric rejects empty text, so an empty Label35 leaves the panel part at
            ' 0.
            If Me.Label15.Text <> Nothing Then
                Rate = CDbl(Me.Label15.Text)
            End If
            If Me.Label35.Text <> Nothing Then
                ' CInt limits the panel amount to the Integer range before it is passed to
                ' stZairyouKeisan.
                zRate = CInt(Me.Label35.Text)
            End If
            lngPK = stZairyouKeisan(zRate, Rate)
        End If
        '階段部分の計 INT(斜長*率)
        If IsNumeric(Me.Label29.Text) Then
            Rate = 0.0#
            zRate = 0
            If Me.Label15.Text <> Nothing Then
                Rate = CDbl(Me.Label15.Text)
            End If
            If Me.Label29.Text <> Nothing Then
                zRate = CInt(Me.Label29.Text)
            End If
            lngKaidan = stZairyouKeisan(zRate, Rate)
        End If
        'パネル計+階段計+梯子計
        lngGoukei = ans + lngPK + lngKaidan
        ' Each material recompute clears flgDel, including the one triggered by the Label36 change
        ' after a delete.
        flgDel = False
        Return lngGoukei
    End Function
#End Region


#Region "データグリッド部分"
    ''' <summary>
    ''' The lookup runs in two stages. The selected grid row gives a Pno, and that Pno gives the
    ''' table row index, because the sorted view and the table order differ.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        'ダブルクリックで修正(一旦データグリッドのデータを表示)
        'パネル枚数０で枠取り結果が保存されて新規に作成されるかもしれないので
        'ダブルクリックの時だけ修正できるようにする
        Dim intCnt As Integer
        intCnt = 0
        intCnt = DsPaint1.tbl_PaintSS.DefaultView.Count
        Dim flgS As Boolean = False
        Dim intRow As Integer = -1
        Dim intPno As Integer
        Dim idx As Integer
        intPno = 0
        idx = -1
        ' Only the first selected row is used. With no selection flgS stays False, and the method
        ' changes nothing.
        For i As Integer = 0 To intCnt - 1
            If DG2.IsSelected(i) = True Then
                flgS = True
                '主キーのセット
                intPno = CInt(DG2.Item(i, 8))
                intRow = i
                Exit For
            End If
        Next
        intCnt = -1
        intCnt = DsPaint1.tbl_PaintSS.Rows.Count

        For i As Integer = 0 To intCnt - 1
            '主キーと一致したらそのRow位置を保管
            If intPno = CInt(DsPaint1.tbl_PaintSS.Rows(i).Item("PNO")) Then
                idx = i
                Exit For
            End If
        Next
        If flgS = True Then
            ' m_index holds the table index, not the grid index. btnOK_Click relies on it to write
            ' back to the same row.
            m_index = idx
            Try
                lblPBNo.Text = DG2.Item(intRow, 0)
            Catch ex As Exception
                txtBuhinName.Text = "99999"
            End Try

            '部位のセット
            Try
                Dim strBi As String
                strBi = CStr(DG2.Item(intRow, 1))
                Dim intBiCnt As Integer
                intBiCnt = DsBI1.M_BI.Count
                Dim tBi As String = Nothing
                ' Combo items are matched by column 1 of the master table. Exit Try leaves the
                ' loop on a match. Every non-matching row resets the index to 0, so unmatched text
                ' ends on the first item.
                For i As Integer = 0 To intBiCnt - 1
                    If DsBI1.M_BI.Rows(i).Item(1) IsNot System.DBNull.Value Then
                        If strBi = CStr(DsBI1.M_BI.Rows(i).Item(1)) Then
                            cboBI.SelectedIndex = i
                            Exit Try

                        Else
                            cboBI.SelectedIndex = 0
                        End If
                    End If
                Next
            Catch ex As Exception
                cboBI.SelectedIndex = 0
            End Try

            Try
                txtBuhinName.Text = CStr(DG2.Item(intRow, 2))
            Catch ex As Exception
                txtBuhinName.Text = Nothing
            End Try

            'コンボ内容のセット
            Try
                Dim strK As String

                strK = CStr(DG2.Item(intRow, 3))
                Dim intKCnt As Integer
                intKCnt = DsPPanelKubun1.PPKubun.Count
                Dim strKubun As String = Nothing
                For i As Integer = 0 To intKCnt - 1
                    If DsPPanelKubun1.PPKubun.Rows(i).Item(1) IsNot System.DBNull.Value Then
                        If strK = CStr(DsPPanelKubun1.PPKubun.Rows(i).Item(1)) Then
                            cboKubun.SelectedIndex = i
                            Exit Try
                        Else
                            cboKubun.SelectedIndex = 0
                        End If
                    End If

                Next
            Catch ex As Exception
                cboKubun.SelectedIndex = 0
            End Try

            Try
                Dim strH As String
                strH = CStr(DG2.Item(intRow, 4))
                Dim intHCnt As Integer
                intHCnt = DsPPanelHani1.PPSiz.Count
                Dim strHani As String = Nothing
                For i As Integer = 0 To intHCnt - 1
                    If DsPPanelHani1.PPSiz.Rows(i).Item(1) IsNot System.DBNull.Value Then
                        If strH = CStr(DsPPanelHani1.PPSiz.Rows(i).Item(1)) Then
                            cboHani.SelectedIndex = i
                            Exit Try
                        Else
                            cboHani.SelectedIndex = 0
                        End If
                    End If

                Next
            Catch ex As Exception
                cboHani.SelectedIndex = 0
            End Try

            Try
                Dim dbPsisu As Double
                ' The "F" format shows fixed-point with the culture's default decimal count. A
                ' DBNull cell fails CDbl and leaves the box empty.
                dbPsisu = CDbl(DG2.Item(intRow, 5))
                Me.txtPSisu.Text = dbPsisu.ToString("F")
            Catch ex As Exception
                txtPSisu.Text = Nothing
            End Try

            Try
                Dim intPKin As Integer
                ' DBNull in column 6 makes CInt throw, so a null PKK cell shows as an empty box.
                intPKin = CInt(DG2.Item(intRow, 6))
                txtPKotin.Text = intPKin.ToString("#,###")
            Catch ex As Exception
                txtPKotin.Text = Nothing
            End Try

            Try
                Dim intZaiR As Integer

                intZaiR = CInt(DG2.Item(intRow, 7))

                txtPZairyo.Text = intZaiR.ToString("#,###")
            Catch ex As Exception
                txtPZairyo.Text = Nothing
            End Try

            ' Locking the form keeps the user from adding, deleting or selecting another row while
            ' m_index points at the row being edited.
            ctrl(2)

        End If

    End Sub

    ''' <summary>
    ''' 1 unlocks the grid and input area and hides grpOK. 2 does the reverse. Any other value
    ''' changes nothing.
    ''' </summary>
    Private Sub ctrl(ByVal flg As Int16)
        'コントロールの使用不能処理
        Select Case flg
            Case 1
                'データグリッド、追加部分のコントロールをEnabled=True
                grpEdit.Enabled = True
                lstSK.Enabled = True
                lstSB.Enabled = True
                btnAdd.Visible = True
                GB2.Enabled = True
                mnuPExit.Enabled = True
                DG2.Enabled = True
                Panel1.Enabled = True
                'データグリッドのOK、取消ボタン不可視
                grpOK.Visible = False
            Case 2
                'データグリッド、追加部分のコントロールをDisabled
                grpEdit.Enabled = False
                lstSK.Enabled = False
                lstSB.Enabled = False
                btnAdd.Visible = False
                GB2.Enabled = False
                mnuPExit.Enabled = False
                DG2.Enabled = False
                Panel1.Enabled = False
                'データグリッドのOK、取消ボタン可視
                grpOK.Visible = True


        End Select
    End Sub
    ''' <summary>
    ''' Writes the row back first, then unlocks the form, recomputes the labor total from the
    ''' updated grid, and finally clears the inputs.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Call editPDb(m_index)
        Call ctrl(1)
        '入力後の動作
        clk(False)

        Call ctrlClr()
        DG2.UnSelect(m_index)
    End Sub

    ''' <summary>
    ''' Discards the edit by clearing the controls. The table row is left untouched.
    ''' </summary>
    Private Sub btnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCan.Click
        Call ctrl(1)
        Call ctrlClr()
        'データグリッドをアンセレクト
        DG2.UnSelect(m_index)
    End Sub
    ''' <summary>
    ''' idx is a table row index, so this method must receive the value btnEdit_Click stored in
    ''' m_index. PDPNo and Pno are not changed.
    ''' </summary>
    Private Sub editPDb(ByVal idx As Integer)
        'ダブルクリックした行のデータをテーブルへ
        DsPaint1.tbl_PaintSS.Rows(idx).Item("PID") = CInt(lblPBNo.Text)
        DsPaint1.tbl_PaintSS.Rows(idx).Item("Bui") = cboBI.SelectedValue
        DsPaint1.tbl_PaintSS.Rows(idx).Item("BuiName") = CStr(txtBuhinName.Text)
        DsPaint1.tbl_PaintSS.Rows(idx).Item("Panel") = cboKubun.Text
        DsPaint1.tbl_PaintSS.Rows(idx).Item("Hani") = cboHani.Text
        If txtPSisu.Text = Nothing Then
            DsPaint1.tbl_PaintSS.Rows(idx).Item("PSisu") = DBNull.Value
        Else
            DsPaint1.tbl_PaintSS.Rows(idx).Item("PSisu") = CDbl(txtPSisu.Text)
        End If
        If txtPKotin.Text = Nothing Then
            DsPaint1.tbl_PaintSS.Rows(idx).Item("PKK") = DBNull.Value
        Else
            DsPaint1.tbl_PaintSS.Rows(idx).Item("PKK") = CInt(txtPKotin.Text)
        End If
        If txtPZairyo.Text = Nothing Then
            DsPaint1.tbl_PaintSS.Rows(idx).Item("Zairyo") = DBNull.Value
        Else
            DsPaint1.tbl_PaintSS.Rows(idx).Item("Zairyo") = CInt(txtPZairyo.Text)
        End If

        ' EndEdit commits any pending edit on the row so the bound view and grid show the new
        ' values.
        DsPaint1.tbl_PaintSS.Rows(idx).EndEdit()

    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        '選択行のオブジェクトを取得し行削除する
        Dim GCnt As Integer
        Dim Idx As Integer
        GCnt = DsPaint1.tbl_PaintSS.DefaultView.Count
        Dim flgS As Boolean = False
        Dim IdxS As Integer = -1
        ' Pno numbering starts at 0, so -1 matches no row when no grid row is selected.
        Dim intPno As Integer = -1
        Dim intrnum As Integer
        intrnum = -1

        ' intrnum is the 1-based grid position, used only in the confirmation message.
        For i As Integer = 0 To GCnt - 1
            If DG2.IsSelected(i) = True Then
                intPno = CInt(DG2.Item(i, 8))
                intrnum = i + 1
                Exit For
            End If
        Next

        GCnt = -1

        GCnt = DsPaint1.tbl_PaintSS.Rows.Count
        ' Pno is mapped to a table index in the same way as in btnEdit_Click. With no selection,
        ' intPno stays -1 and no row matches.
        For i As Integer = 0 To GCnt - 1
            '主キーと一致したらそのRow位置を保管
            If intPno = CInt(DsPaint1.tbl_PaintSS.Rows(i).Item("PNO")) Then
                IdxS = i
                Exit For
            End If
        Next


        If IdxS <> -1 Then
            '行削除
            Dim res = MessageBox.Show(intrnum.ToString & "行目を削除してよろしいですか？" & ControlChars.CrLf & "削除するとデータを元に戻せません。", "行の削除", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            Select Case res
                Case Windows.Forms.DialogResult.Yes
                    '分割データベースの該当行をデリート Flg=Trueに設定し、Pno,PID再採番

                    Try
                        ' Delete only marks the row. The adapter Update then sends the deletion to
                        ' the database. On success the adapter accepts the change and removes the
                        ' row from the table.
                        DsPaint1.tbl_PaintSS.Rows(IdxS).Delete()
                        frmM.oleDaPaint.Update(DsPaint1)
                        IdxS = -1
                        ' flgDel is set before clk. If the recomputed labor total changes Label36,
                        ' ZairyoSum runs through Label36_TextChanged and resets flgDel to False.
                        flgDel = True
                        clk(flgDel)

                    Catch ex As Exception
                        MsgBox("Err")
                    End Try


                Case DialogResult.No
                    'データグリッドをアンセレクト
                    DG2.UnSelect(IdxS)
                    Exit Sub

            End Select


        End If

    End Sub

    Private Sub mnuFuka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFuka.Click
        ' The dialog is created lazily and reused until it is disposed. ShowDialog is modal, so
        ' the wait cursor stays until the dialog closes.
        If dlgF Is Nothing OrElse dlgF.IsDisposed Then
            dlgF = New dlgFukasisu(Me)
        End If
        Me.Cursor = Cursors.WaitCursor
        dlgF.ShowDialog(Me)
        Me.Cursor = Cursors.Default
    End Sub


#End Region

    Private Sub lblFukasisuSum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFukasisuSum.TextChanged
        Dim dbKin As Double
        ' Non-numeric text leaves lblFukaKingakuSum unchanged. A result of zero formats as empty
        ' text, which KisoSum reads as 0.
        If IsNumeric(lblFukasisuSum.Text) Then
            dbKin = CDbl(lblFukasisuSum.Text)
            Me.lblFukaKingakuSum.Text = Me.KoutinKeisan(dbKin).ToString("#,###;-#,###")
        End If

    End Sub

    ''' <summary>
    ''' The amount comes from GoukeiKeisan.koutin, which uses the g_Denpyo values PRate, fKeta and
    ''' fRound. sisu is already a Double, so the IsNumeric check passes.
    ''' </summary>
    Private Function KoutinKeisan(ByVal sisu As Double) As Long
        Dim lngKoutin As Long
        Dim intRate As Integer
        Dim DsNum As Short
        lngKoutin = 0
        'クラス 率、端数処理を取得

        If IsNumeric(sisu) Then

            Dim myGoukei As GoukeiKeisan = New GoukeiKeisan
            Dim dbsisu As Double
            Dim Rnum As Integer
            dbsisu = CDbl(sisu)
            Rnum = g_Denpyo.PRate
            DsNum = g_Denpyo.fRound
            lngKoutin = 0
            lngKoutin = myGoukei.koutin(dbsisu, Rnum, g_Denpyo.fKeta, DsNum)
            myGoukei = Nothing
            Return lngKoutin
        End If

    End Function

#Region "グループ計"
    ''' <summary>
    ''' Adds the four fixed slots of arPaintGoukei: 0 from Label36, 1 from Label35, 2 from Label29
    ''' and 3 from Label34. For example, 1000, 2000, 300 and 500 give "3,800" in Label28.
    ''' </summary>
    Private Sub PaintGoukei()
        Dim lngGoukei As Long
        Dim i As Integer
        lngGoukei = 0
        For i = 0 To 3
            lngGoukei = lngGoukei + arPaintGoukei(i)
        Next
        Me.Label28.Text = lngGoukei.ToString("#,###")

    End Sub

    Private Sub Label35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.TextChanged
        'パネル、梯子材料計、左：内装、パネル計、右：軒天、梯子計, 　Row人:枠使用量、枠工事計、右:枠内部材、枠内部材計
        'パネル+梯子＝枠使用量+枠内部材
        Dim ans As Long
        Dim AnsS As Long
        ' Setting Label34 first fires Label34_TextChanged, which fills slot 3 and totals once.
        ' Slot 1 is then set and the total is redone, so Label28 ends with both values.
        ans = ZairyoSum()
        AnsS = 0
        '材料計ラベル 合計へ
        Me.Label34.Text = ans.ToString("#,###")
        'グループ計へ反映
        If Me.Label35.Text <> Nothing Then
            AnsS = CLng(Me.Label35.Text)
        Else
            AnsS = 0
        End If
        arPaintGoukei(1) = AnsS
        '塗装グループ総額
        Call PaintGoukei()

    End Sub

    Private Sub Label36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.TextChanged
        Dim ans As Long
        Dim AnsS As Long
        ' A change in the labor total also recomputes the material total, because ZairyoSum reads
        ' the same grid.
        ans = ZairyoSum()
        AnsS = 0
        '材料計ラベル 合計へ
        Me.Label34.Text = ans.ToString("#,###")
        'グループ計へ反映
        If Me.Label36.Text <> Nothing Then
            AnsS = CLng(Me.Label36.Text)
        Else
            AnsS = 0
        End If
        arPaintGoukei(0) = AnsS
        '塗装グループ総額
        Call PaintGoukei()
    End Sub

    Private Sub Label34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.TextChanged
        Dim AnsS As Long
        AnsS = 0
        'グループ計に反映
        If Me.Label34.Text <> Nothing Then
            ' Label34 only stores its value and totals. It does not call ZairyoSum, so the chain
            ' stops here.
            AnsS = CLng(Me.Label34.Text)
        Else
            AnsS = 0
        End If
        'グループ計要素3:内部材
        arPaintGoukei(3) = AnsS
        '塗装グループ総額
        Call PaintGoukei()
    End Sub

    Private Sub Label29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.TextChanged
        Dim ans As Long
        Dim AnsS As Long
        ' A change in Label29 alters the stair part of ZairyoSum, so the material total is
        ' recomputed before slot 2 is filled.
        ans = ZairyoSum()
        AnsS = 0
        '材料計ラベル 合計へ
        Me.Label34.Text = ans.ToString("#,###")
        'グループ計へ反映
        If Me.Label29.Text <> Nothing Then
            AnsS = CLng(Me.Label29.Text)
        Else
            AnsS = 0
        End If
        arPaintGoukei(2) = AnsS
        '塗装グループ総額
        Call PaintGoukei()
    End Sub
#End Region


    Private Sub mnuNaiban_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNaiban.Click
        ' Uses the same lazy create-and-reuse pattern as the other dialog menus.
        If dlgNaiB Is Nothing OrElse dlgNaiB.IsDisposed Then
            dlgNaiB = New dlgNaiban(Me)
        End If
        Me.Cursor = Cursors.WaitCursor
        dlgNaiB.ShowDialog(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub txtPZairyo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPZairyo.KeyPress
        ' Digits pass, and any other key is blocked first. The checks below then re-allow minus
        ' and Backspace, so a minus can be typed anywhere in the text.
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If

        If e.KeyChar = "-"c Or e.KeyChar = vbBack Then
            e.Handled = False
        End If

        ' Enter is let through, and a Tab is sent so focus moves to the next control.
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = False
            SendKeys.Send(vbTab)   'カーソルの移動
        End If
    End Sub

    ''' <summary>
    ''' Negative values turn red and other numbers turn black. Non-numeric text such as "1-2" leaves
    ''' the color as it was, and empty text exits early.
    ''' </summary>
    Private Sub txtPZairyo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPZairyo.Leave
        Dim lngCut As Long
        Dim strWriteLable As String
        strWriteLable = Nothing
        lngCut = 0

        '欄外判定、欄外なら文字を赤色標記へ
        If Not txtPZairyo.Text = Nothing Then
            If IsNumeric(txtPZairyo.Text) Then
                lngCut = CLng(txtPZairyo.Text)
                If lngCut < 0 Then
                    txtPZairyo.ForeColor = Color.Red
                Else
                    txtPZairyo.ForeColor = Color.Black
                End If
            End If

        Else
            Exit Sub
        End If
    End Sub

    Private Sub mnuBampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBampa.Click
        ' Uses the same lazy create-and-reuse pattern as the other dialog menus.
        If dlgBmp Is Nothing OrElse dlgBmp.IsDisposed Then
            dlgBmp = New dlgBampa(Me)
        End If
        Me.Cursor = Cursors.WaitCursor
        dlgBmp.ShowDialog(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub frmPaintMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub

End Class
