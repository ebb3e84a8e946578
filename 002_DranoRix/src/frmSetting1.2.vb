' Maintains several lookup tables and the print preferences behind a settings form. For the maker,
' sagyo, touroku and BI tables, each list box mirrors its table row by row. Choosing an entry
' copies its value into a text box, and the edit, add and delete buttons change the matching
' DataTable row, then push it through a data adapter held on frmM. The print-setting handlers
' write each control's state into row 0 of tblPrintSetting, which reaches the database only when
' Button22 is pressed. The cost-item part reloads tblHiyou, filters it by the A or B radio button,
' and lets items be added, renamed and deleted by name.
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Partial Public Class frmSetting1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Renames the selected maker to the trimmed text box value. Button15, Button18 and Button21
    ''' follow the same steps for the sagyo, touroku and BI tables.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim selectIndex As Integer = -1
        Me.Cursor = Cursors.WaitCursor
        Try
            ' SelectedIndex is -1 with no selection. Then nothing is written or saved and the
            ' typed name stays in the box.
            selectIndex = Me.ListBox4.SelectedIndex
        Catch ex As Exception
        End Try
        If selectIndex < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        Try
            ' The list index is used directly as the row index, so ListBox4 must show M_TMaker
            ' rows in table order. A failed Update is shown and the row takes back its stored name.
            DsMaker1.M_TMaker.Rows(selectIndex).Item("メーカー") = Me.TextBox6.Text.Trim          'Dataset反映
            'oleDB部
            Dim X As Integer = frmM.oleDaMaker.Update(Me.DsMaker1)
        Catch ex As Exception
            DsMaker1.M_TMaker.RejectChanges()
            MsgBox(ex.Message)
        End Try

        ' These steps run after both success and failure, so the text box is cleared either way.
        Me.ListBox4.Refresh()
        Me.TextBox6.Text = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds a maker after a duplicate check. The new MekarNo is one more than the last row's
    ''' MekarNo, so it follows row position rather than the largest value. For example, with a last
    ''' MekarNo of 5 the new row gets MekarNo 6 and MekarID "M5"; an empty table starts at MekarNo 1
    ''' and MekarID "M0".
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim maxLNo As Integer = DsMaker1.M_TMaker.Count         '最後のインデックスを覚える
        Dim OverlapLabel As Boolean = False
        Dim newAddRow As DataRow
        ' In VB, comparing a string with Nothing is also true for an empty string, so a blank box
        ' ends the handler before the cursor changes.
        If Me.TextBox6.Text = Nothing Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim i As Integer      'ループカウンタ
        For i = 0 To maxLNo - 1
            Try
                ' The untrimmed box text is compared with stored values and needs an exact match;
                ' rows whose value can't be converted are skipped by the empty Catch.
                If Me.TextBox6.Text = CStr(DsMaker1.M_TMaker.Rows(i).Item("メーカー")) Then
                    OverlapLabel = True 'かぶった
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next
        If OverlapLabel = False Then   'かぶらない時だけ
            Dim maxMNo As Integer = 0
            If maxLNo > 0 Then
                ' The last row by position supplies the number; a value that CInt can't convert
                ' throws here, outside any Try.
                maxMNo = CInt(DsMaker1.M_TMaker.Rows(maxLNo - 1).Item("MekarNo"))
            End If
            newAddRow = DsMaker1.M_TMaker.NewRow     '新規レコードを作る
            newAddRow.Item("MekarNo") = maxMNo + 1   'Dataset反映
            newAddRow.Item("MekarID") = "M" & CStr(maxMNo)  'Dataset反映
            newAddRow.Item("メーカー") = Me.TextBox6.Text.Trim  'Dataset反映
            'oleDB部
            DsMaker1.M_TMaker.Rows.Add(newAddRow)             '行を追加する

            Dim X As Integer
            X = frmM.oleDaMaker.Update(DsMaker1)
        Else
            MsgBox("すでに登録済みです。")
        End If

        Me.ListBox4.Refresh()
        Me.TextBox6.Text = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clearing first means that a SelectedValue which can't be turned into text leaves the box
    ''' empty instead of holding the previous entry. ListBox6 and ListBox7 use the same pattern.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        Me.TextBox7.Text = Nothing
        Try
            Me.TextBox7.Text = CStr(Me.ListBox5.SelectedValue)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim selectIndex As Integer = -1
        Me.Cursor = Cursors.WaitCursor
        Try
            selectIndex = Me.ListBox5.SelectedIndex
        Catch ex As Exception
        End Try
        If selectIndex < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        Try
            DsSgy1.M_Sagyo.Rows(selectIndex).Item("Sagyo") = Me.TextBox7.Text.Trim          'Dataset反映
            'oleDB部
            Dim X As Integer = frmM.oleDaSgy.Update(Me.DsSgy1)
        Catch ex As Exception
            ' RejectChanges on the table undoes every pending change in M_Sagyo, not only the
            ' edited row.
            DsSgy1.M_Sagyo.RejectChanges()
            MsgBox(ex.Message)
        End Try

        Me.ListBox5.Refresh()
        Me.TextBox7.Text = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds a sagyo entry after the same duplicate check as the maker table. SGNo is the last row's
    ''' SGNo plus one, so 12 becomes 13 and an empty table gets 1; no ID column is set here.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim maxLNo As Integer = DsSgy1.M_Sagyo.Count         '最後のインデックスを覚える
        Dim OverlapLabel As Boolean = False
        Dim newAddRow As DataRow
        If Me.TextBox7.Text = Nothing Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim i As Integer      'ループカウンタ
        For i = 0 To maxLNo - 1
            Try
                If Me.TextBox7.Text = CStr(DsSgy1.M_Sagyo.Rows(i).Item("Sagyo")) Then
                    OverlapLabel = True 'かぶった
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next
        If OverlapLabel = False Then   'かぶらない時だけ
            Dim maxMNo As Integer = 0
            If maxLNo > 0 Then
                maxMNo = CInt(DsSgy1.M_Sagyo.Rows(maxLNo - 1).Item("SGNo"))
            End If
            newAddRow = DsSgy1.M_Sagyo.NewRow     '新規レコードを作る
            newAddRow.Item("SGNo") = maxMNo + 1   'Dataset反映
            newAddRow.Item("Sagyo") = Me.TextBox7.Text.Trim  'Dataset反映
            'oleDB部
            DsSgy1.M_Sagyo.Rows.Add(newAddRow)             '行を追加する

            Dim X As Integer
            X = frmM.oleDaSgy.Update(DsSgy1)
        Else
            MsgBox("すでに登録済みです。")
        End If

        Me.ListBox5.Refresh()
        Me.TextBox7.Text = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Deletes the selected sagyo row after a Yes/No confirmation; the list must hold at least one
    ''' item and have a selection.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim selectIndex As Integer = -1
        Dim result As DialogResult
        If Me.ListBox5.Items.Count < 1 Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            selectIndex = Me.ListBox5.SelectedIndex
        Catch ex As Exception
            Exit Sub
        End Try
        If selectIndex < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        result = MessageBox.Show("削除してよろしいですか？", "削除", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Select Case result
            Case DialogResult.Yes
                ' Delete only marks the row; the Update that follows issues the database delete
                ' and then drops the row from the table.
                DsSgy1.M_Sagyo.Rows(selectIndex).Delete()
                'oleDB部
                Dim X As Integer = frmM.oleDaSgy.Update(DsSgy1)
                Me.TextBox7.Text = Nothing
            ' Choosing No leaves both the row and the text box unchanged.
            Case DialogResult.No
        End Select
        Me.ListBox5.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        Me.TextBox8.Text = Nothing
        Try
            Me.TextBox8.Text = CStr(Me.ListBox6.SelectedValue)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Edits the selected touroku row; the list index must match the row position in
    ''' M_TRegistPlace_.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim selectIndex As Integer = -1
        Me.Cursor = Cursors.WaitCursor
        Try
            selectIndex = Me.ListBox6.SelectedIndex
        Catch ex As Exception
        End Try
        If selectIndex < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        Try
            DsTouroku1.M_TRegistPlace_.Rows(selectIndex).Item("Touroku") = Me.TextBox8.Text.Trim          'Dataset反映
            'oleDB部
            Dim X As Integer = frmM.oleDaTouroku.Update(Me.DsTouroku1)
        Catch ex As Exception
            DsTouroku1.M_TRegistPlace_.RejectChanges()
            MsgBox(ex.Message)
        End Try

        Me.ListBox6.Refresh()
        Me.TextBox8.Text = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds a touroku place; TNo follows the last-row-plus-one rule, so a last TNo of 3 gives 4.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim maxLNo As Integer = DsTouroku1.M_TRegistPlace_.Count         '最後のインデックスを覚える
        Dim OverlapLabel As Boolean = False
        Dim newAddRow As DataRow
        If Me.TextBox8.Text = Nothing Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim i As Integer      'ループカウンタ
        For i = 0 To maxLNo - 1
            Try
                If Me.TextBox8.Text = CStr(DsTouroku1.M_TRegistPlace_.Rows(i).Item("Touroku")) Then
                    OverlapLabel = True 'かぶった
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next
        If OverlapLabel = False Then   'かぶらない時だけ
            Dim maxMNo As Integer = 0
            If maxLNo > 0 Then
                maxMNo = CInt(DsTouroku1.M_TRegistPlace_.Rows(maxLNo - 1).Item("TNo"))
            End If
            newAddRow = DsTouroku1.M_TRegistPlace_.NewRow     '新規レコードを作る
            newAddRow.Item("TNo") = maxMNo + 1   'Dataset反映
            newAddRow.Item("Touroku") = Me.TextBox8.Text.Trim  'Dataset反映
            'oleDB部
            DsTouroku1.M_TRegistPlace_.Rows.Add(newAddRow)             '行を追加する

            Dim X As Integer
            X = frmM.oleDaTouroku.Update(DsTouroku1)
        Else
            MsgBox("すでに登録済みです。")
        End If

        Me.ListBox6.Refresh()
        Me.TextBox8.Text = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Deletes the selected touroku row after confirmation, with the same guards and Update step as
    ''' the sagyo delete.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim selectIndex As Integer = -1
        Dim result As DialogResult
        If Me.ListBox6.Items.Count < 1 Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            selectIndex = Me.ListBox6.SelectedIndex
        Catch ex As Exception
            Exit Sub
        End Try
        If selectIndex < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        result = MessageBox.Show("削除してよろしいですか？", "削除", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Select Case result
            Case DialogResult.Yes
                DsTouroku1.M_TRegistPlace_.Rows(selectIndex).Delete()
                'oleDB部
                Dim X As Integer = frmM.oleDaTouroku.Update(DsTouroku1)
                Me.TextBox8.Text = Nothing
            Case DialogResult.No
        End Select
        Me.ListBox6.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged
        Me.TextBox9.Text = Nothing
        Try
            Me.TextBox9.Text = CStr(Me.ListBox7.SelectedValue)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other edit handlers, this one clears the text box before the list repaints; the
    ''' order does not affect the data.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim selectIndex As Integer = -1
        Me.Cursor = Cursors.WaitCursor
        Try
            selectIndex = Me.ListBox7.SelectedIndex
        Catch ex As Exception
        End Try
        If selectIndex < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        Try
            DsBI1.M_BI.Rows(selectIndex).Item("bui") = Me.TextBox9.Text.Trim          'Dataset反映
            'oleDB部
            Dim X As Integer = frmM.oleDaBI.Update(Me.DsBI1)
        Catch ex As Exception
            DsBI1.M_BI.RejectChanges()
            MsgBox(ex.Message)
        End Try
        Me.TextBox9.Text = Nothing
        Me.ListBox7.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Adds a BI entry; BINo is the last row's BINo plus one, or 1 when the table is empty.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim maxLNo As Integer = DsBI1.M_BI.Count         '最後のインデックスを覚える
        Dim OverlapLabel As Boolean = False
        Dim newAddRow As DataRow
        If Me.TextBox9.Text = Nothing Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim i As Integer      'ループカウンタ
        For i = 0 To maxLNo - 1
            Try
                If Me.TextBox9.Text = CStr(DsBI1.M_BI.Rows(i).Item("bui")) Then
                    OverlapLabel = True 'かぶった
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next
        If OverlapLabel = False Then   'かぶらない時だけ
            Dim maxMNo As Integer = 0
            If maxLNo > 0 Then
                maxMNo = CInt(DsBI1.M_BI.Rows(maxLNo - 1).Item("BINo"))
            End If
            newAddRow = DsBI1.M_BI.NewRow     '新規レコードを作る
            newAddRow.Item("BINo") = maxMNo + 1   'Dataset反映
            newAddRow.Item("bui") = Me.TextBox9.Text.Trim  'Dataset反映
            'oleDB部
            DsBI1.M_BI.Rows.Add(newAddRow)             '行を追加する

            Dim X As Integer
            X = frmM.oleDaBI.Update(DsBI1)
        Else
            MsgBox("すでに登録済みです。")
        End If
        Me.TextBox9.Text = Nothing
        Me.ListBox7.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Deletes the selected BI row after confirmation, with the same guards as the other delete
    ''' handlers.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim selectIndex As Integer = -1
        Dim result As DialogResult
        If Me.ListBox7.Items.Count < 1 Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Try
            selectIndex = Me.ListBox7.SelectedIndex
        Catch ex As Exception
            Exit Sub
        End Try
        If selectIndex < 0 Then
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        result = MessageBox.Show("削除してよろしいですか？", "削除", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Select Case result
            Case DialogResult.Yes
                DsBI1.M_BI.Rows(selectIndex).Delete()
                'oleDB部
                Dim X As Integer = frmM.oleDaBI.Update(DsBI1)
                Me.TextBox9.Text = Nothing
            Case DialogResult.No
        End Select
        Me.ListBox7.Refresh()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Stores the font choice as a Boolean in row 0. The value is True only when the Minchyo radio
    ''' is checked, and False for Gothic or when neither radio is checked. Row 0 must exist or
    ''' Rows(0) throws, and every print-setting handler below has the same requirement.
    ''' </summary>
    Private Sub setFont()
        Dim select_font As Boolean = False
        If Me.rdoGosikku.Checked = True Then
            select_font = False
        ElseIf Me.rdoMinchyo.Checked = True Then
            select_font = True
        Else
            select_font = False
        End If

        Me.DsPrintSetting1.tblPrintSetting.Rows(0).Item("SelectFont") = select_font
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).EndEdit()

    End Sub
    ''' <summary>
    ''' Reverses setFont. An unreadable or DBNull value makes CBool throw, which is caught, so the
    ''' value falls back to False and selects Gothic. Setting the radios fires their CheckedChanged
    ''' handlers, which call setFont and write the value back into row 0.
    ''' </summary>
    Private Sub getFont()
        Const TRUE_VALUE As Boolean = True
        Dim col_value As Boolean = False
        Try
            col_value = CBool(Me.DsPrintSetting1.tblPrintSetting.Rows(0).Item("SelectFont"))
        Catch ex As Exception
        End Try
        If col_value = False Then
            Me.rdoGosikku.Checked = True
            Me.rdoMinchyo.Checked = False
        ElseIf (col_value = TRUE_VALUE) Then
            Me.rdoGosikku.Checked = False
            Me.rdoMinchyo.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Both radios call setFont, so it runs for the radio being cleared and for the one being set;
    ''' the last call sees the final state.
    ''' </summary>
    Private Sub rdoGosikku_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoGosikku.CheckedChanged
        setFont()
    End Sub

    Private Sub rdoMinchyo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoMinchyo.CheckedChanged
        setFont()
    End Sub

    ''' <summary>
    ''' Each check box handler mirrors its Checked state into one Boolean column of row 0; nothing
    ''' reaches the database until Button22 is pressed.
    ''' </summary>
    Private Sub chkSisu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSisu.CheckedChanged
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).Item("SelectSisu") = chkSisu.Checked
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).EndEdit()
    End Sub

    ''' <summary>
    ''' Saves the print settings only when the dataset has pending changes. An error from the call
    ''' inside the Try is shown with the dataset name as a prefix.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        If Me.DsPrintSetting1.HasChanges = True Then
            Dim a As Integer = frmM.oleDaPrintSetting.Update(Me.DsPrintSetting1)


            Try
                a = frmM.oleDaPrintSetting.Update(Me.DsPrintSetting1)
            Catch ex As Exception
                MsgBox("DsPrintSetting1 UP " & ex.Message)
            End Try


        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).Item("SelectMHikae") = CheckBox2.Checked
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).EndEdit()
    End Sub

    Private Sub chk2Gyou_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2Gyou.CheckedChanged
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).Item("SelectMGyou") = chk2Gyou.Checked
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).EndEdit()
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).Item("SelectPaintPrint") = CheckBox5.Checked
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).EndEdit()
    End Sub


    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).Item("SelectPaintHikae") = CheckBox4.Checked
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).EndEdit()
    End Sub

    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).Item("SelectBank") = CheckBox1.Checked
        Me.DsPrintSetting1.tblPrintSetting.Rows(0).EndEdit()
    End Sub
    ''' <summary>
    ''' Refills DsHiyou1 from the database, then lists the 部品名 of rows whose Knum is 'B' when
    ''' rdoSonota is checked, or 'A' when rdoSeibi is checked. A failed Fill is ignored and leaves
    ''' the cleared, empty dataset. If neither radio is checked, drs stays Nothing, the Length read
    ''' is caught, and reccnt stays 0.
    ''' </summary>
    Private Sub loadHiyou()

        Dim reccnt As Integer = 0
        Dim drs() As DataRow

        Dim hinName As String = Nothing
        Try
            Me.DsHiyou1.Clear()
            frmM.oleDaHiyou.Fill(Me.DsHiyou1)
        Catch ex As Exception
        End Try


        If rdoSonota.Checked Then
            drs = Me.DsHiyou1.tblHiyou.Select("Knum='B'")
        ElseIf rdoSeibi.Checked Then
            drs = Me.DsHiyou1.tblHiyou.Select("Knum='A'")
        End If

        Try
            reccnt = drs.Length
        Catch ex As Exception
        End Try
        ListBox8.Items.Clear()
        Dim i As Integer = 0
        For i = 0 To reccnt - 1
            Try
                ' Names that can't be converted, such as DBNull, are skipped and do not stop the
                ' rest of the list from filling.
                hinName = CStr(drs(i).Item("部品名"))
                Me.ListBox8.Items.Add(hinName)
            Catch ex As Exception
            End Try
        Next

        Array.Clear(drs, 0, drs.Length)
        drs = Nothing

    End Sub
    ''' <summary>
    ''' Adds a cost item under the current A/B category when no row with that category and trimmed
    ''' name exists. The filter doubles single quotes, so a name like O'Ring stays a valid
    ''' expression. The new Num is the last row's Num plus one across both categories. The function
    ''' returns that last Num, not the new one: with a last Num of 41 it stores 42 and returns 41.
    ''' On a duplicate it shows a message and returns 0, the default for a Long function without a
    ''' Return.
    ''' </summary>
    Private Function newHiyou() As Long
        Dim nn As Integer = 0
        Dim kubun As String = Nothing
        Dim wbunrui As String = Nothing
        Dim addrow As DataRow
        Dim nnNum As Long
        Dim newHiname As String = Nothing
        If rdoSonota.Checked Then
            kubun = "B"
            wbunrui = "その他"
        ElseIf rdoSeibi.Checked Then
            kubun = "A"
            wbunrui = "整備"
        End If
        newHiname = TextBox10.Text.Trim

        Dim drs() As DataRow = Me.DsHiyou1.tblHiyou.Select("Knum='" & kubun & "' AND " _
                    & "部品名='" & newHiname.Replace("'", "''") & "'")
        If drs.Length = 0 Then

            Me.DsHiyou1.tblHiyou.Select(Nothing, "Num")

            Try
                nn = Me.DsHiyou1.tblHiyou.Count - 1
            Catch ex As Exception
            End Try
            ' nn is -1 for an empty table, which leaves nnNum at 0, so the first item gets Num 1.
            If nn >= 0 Then
                nnNum = CLng(Me.DsHiyou1.tblHiyou.Rows(nn).Item("Num"))
            End If

            addrow = Me.DsHiyou1.tblHiyou.NewRow
            addrow.Item("Knum") = kubun
            addrow.Item("Num") = nnNum + 1
            addrow.Item("分類") = wbunrui
            addrow.Item("部品名") = newHiname
            Me.DsHiyou1.tblHiyou.Rows.Add(addrow)
            Dim t As Integer = frmM.oleDaHiyou.Update(Me.DsHiyou1)
            Return nnNum
        Else
            MsgBox("追加項目はすでに登録されております。")
        End If

        drs = Nothing
        addrow = Nothing
    End Function


    ''' <summary>
    ''' Reloads the list only when this radio becomes checked. The handler for the radio being
    ''' cleared does nothing, so one switch reloads once. Clearing the selection leaves no stale
    ''' entry from the other category.
    ''' </summary>
    Private Sub rdoSeibi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSeibi.CheckedChanged
        If rdoSeibi.Checked = True Then
            Call loadHiyou()
            Me.ListBox8.Refresh()
            Me.ListBox8.SelectedIndex = -1
        End If
    End Sub

    Private Sub rdoSonota_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSonota.CheckedChanged
        If rdoSonota.Checked = True Then
            Call loadHiyou()
            Me.ListBox8.Refresh()
            Me.ListBox8.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' A blank box beeps. Otherwise Label11 shows newHiyou's return value and the list is rebuilt
    ''' from the database.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        If Me.TextBox10.Text = Nothing Then
            Beep()
            Exit Sub
        End If
        Me.Label11.Text = newHiyou().ToString
        Call Me.loadHiyou()
        TextBox10.Text = Nothing
    End Sub

    ''' <summary>
    ''' Label12 keeps the name as it was selected, so Button25 can still find the original row after
    ''' the user edits TextBox10.
    ''' </summary>
    Private Sub ListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.SelectedIndexChanged
        TextBox10.Text = Nothing
        TextBox10.Text = CStr(Me.ListBox8.SelectedItem)
        Me.Label12.Text = CStr(Me.ListBox8.SelectedItem)
    End Sub

    ''' <summary>
    ''' Deletes the first tblHiyou row whose Knum matches the checked radio and whose 部品名 exactly
    ''' equals the untrimmed box text. The search covers the rows of both categories, and no match
    ''' beeps and changes nothing.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim Knum As String = Nothing
        Dim HiName As String = Nothing

        Dim reccnt As Integer = 0
        Dim i As Integer = -1
        Dim wkdsKnum As String = Nothing
        Dim wkHinName As String = Nothing
        If Me.TextBox10.Text <> Nothing Then
            HiName = TextBox10.Text

            If rdoSonota.Checked Then
                Knum = "B"
            ElseIf rdoSeibi.Checked Then
                Knum = "A"
            End If

            'レコードはいくつあるか
            Try
                reccnt = Me.DsHiyou1.tblHiyou.Count
            Catch ex As Exception
            End Try
            Dim ii As Integer = 0
            For ii = 0 To reccnt - 1
                wkdsKnum = CStr(Me.DsHiyou1.tblHiyou.Rows(ii).Item("Knum"))
                wkHinName = CStr(Me.DsHiyou1.tblHiyou.Rows(ii).Item("部品名"))
                If wkdsKnum = Knum And wkHinName = HiName Then
                    i = ii
                    Exit For
                End If
            Next

            If i < 0 Then
                Beep()
                Exit Sub
            End If
            ' The deleted row is sent by the following Update, and loadHiyou then refills the list
            ' from the database.
            Me.DsHiyou1.tblHiyou.Rows(i).Delete()

            Dim c As Integer = frmM.oleDaHiyou.Update(Me.DsHiyou1)

            loadHiyou()
            TextBox10.Text = Nothing
        Else
            Beep()
        End If

    End Sub

    ''' <summary>
    ''' Renames a cost item by finding the row from the category and the name held in Label12, then
    ''' writing the trimmed TextBox10 value. TextBox10 must not be empty, and the new name is not
    ''' checked against existing items.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Dim Knum As String = Nothing
        Dim HiName As String = Nothing

        Dim reccnt As Integer = 0
        Dim i As Integer = -1
        Dim wkdsKnum As String = Nothing
        Dim wkHinName As String = Nothing
        If Me.TextBox10.Text <> Nothing Then
            HiName = Label12.Text

            If rdoSonota.Checked Then
                Knum = "B"
            ElseIf rdoSeibi.Checked Then
                Knum = "A"
            End If

            'レコードはいくつあるか
            Try
                reccnt = Me.DsHiyou1.tblHiyou.Count
            Catch ex As Exception
            End Try
            Dim ii As Integer = 0
            For ii = 0 To reccnt - 1
                wkdsKnum = CStr(Me.DsHiyou1.tblHiyou.Rows(ii).Item("Knum"))
                wkHinName = CStr(Me.DsHiyou1.tblHiyou.Rows(ii).Item("部品名"))
                If wkdsKnum = Knum And wkHinName = HiName Then
                    i = ii
                    Exit For
                End If
            Next

            If i < 0 Then
                Beep()
                Exit Sub
            End If
            DsHiyou1.tblHiyou.Rows(i).Item("部品名") = TextBox10.Text.Trim
            DsHiyou1.tblHiyou.Rows(i).EndEdit()
            Dim c As Integer = frmM.oleDaHiyou.Update(Me.DsHiyou1)
            loadHiyou()
            TextBox10.Text = Nothing
        Else
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Shows the sum of a label's number and a text box's number in a third label, with two
    ''' decimals. Text that doesn't convert counts as 0, and the Finally block writes the sum even
    ''' when the second conversion fails. For example, lblS "1.25" with txtS "abc" gives "1.25", and
    ''' with txtS "0.5" gives "1.75".
    ''' </summary>
    Private Sub SisuKeisan(ByVal la As Label, ByVal ta As System.Windows.Forms.TextBox, ByVal lc As Label)

        Dim sisuA As Double = 0.0
        Dim sisuB As Double = 0.0
        Dim sisuC As Double = 0.0
        Try
            sisuA = CDbl(la.Text)
        Catch ex As Exception
        End Try
        Try
            sisuB = CDbl(ta.Text)
        Catch ex As Exception
        Finally
            sisuC = sisuA + sisuB
            lc.Text = sisuC.ToString("0.00")
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes on every text change, so lblSS always reflects the current contents of txtS.
    ''' </summary>
    Private Sub txtS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtS.TextChanged
        Call SisuKeisan(lblS, txtS, lblSS)
    End Sub
End Class
