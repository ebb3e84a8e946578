' Handles input and commands on the customer form. Several phone and postal fields accept only
' digits, hyphen and period, and they turn Enter into Tab. A menu command deletes the selected
' vehicle through the main form's shared connection and vehicle adapter, reloads the vehicle
' dataset, and redraws the lists and vehicle fields. Two buttons open one shared postal code
' dialog with a flag telling which button was used, and another menu item opens the customer
' report preview.
Imports System.Data.OleDb


Partial Public Class frmKokyaku
    Inherits System.Windows.Forms.Form


#Region "メンバー宣言"

#End Region

    ''' <summary>
    ''' Space through comma, anything above 9, and slash are rejected. This leaves digits, hyphen,
    ''' period and control keys such as Backspace: 'A' and '(' are dropped, while '-' gets through.
    ''' Enter is below space, so it passes this test and is caught separately. The handlers below
    ''' repeat the same filter.
    ''' </summary>
    Private Sub txtCell_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCell.KeyPress

        If (e.KeyChar >= " "c And e.KeyChar < "-"c) Or (e.KeyChar > "9"c) Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
        'Enterキーが押されたか調べる
        If e.KeyChar = ChrW(Keys.Return) Then

            '押されたときは、TABキーを押したことにする
            e.Handled = True
            ' Sending Tab moves focus to the next control in tab order.
            SendKeys.Send(vbTab)

        End If

    End Sub

    Private Sub txtKPost_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKPost.KeyPress

        If (e.KeyChar >= " "c And e.KeyChar < "-"c) Or (e.KeyChar > "9"c) Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
        'Enterキーが押されたか調べる
        If e.KeyChar = ChrW(Keys.Return) Then

            '押されたときは、TABキーを押したことにする
            e.Handled = True
            SendKeys.Send(vbTab)

        End If

    End Sub


    Private Sub txtKTEL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKTEL.KeyPress

        If (e.KeyChar >= " "c And e.KeyChar < "-"c) Or (e.KeyChar > "9"c) Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
        'Enterキーが押されたか調べる
        If e.KeyChar = ChrW(Keys.Return) Then

            '押されたときは、TABキーを押したことにする
            e.Handled = True
            SendKeys.Send(vbTab)

        End If

    End Sub


    Private Sub txtKFAX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKFAX.KeyPress

        If (e.KeyChar >= " "c And e.KeyChar < "-"c) Or (e.KeyChar > "9"c) Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
        'Enterキーが押されたか調べる
        If e.KeyChar = ChrW(Keys.Return) Then

            '押されたときは、TABキーを押したことにする
            e.Handled = True
            SendKeys.Send(vbTab)

        End If

    End Sub

    Private Sub txtKCell_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKCell.KeyPress

        If (e.KeyChar >= " "c And e.KeyChar < "-"c) Or (e.KeyChar > "9"c) Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
        'Enterキーが押されたか調べる
        If e.KeyChar = ChrW(Keys.Return) Then

            '押されたときは、TABキーを押したことにする
            e.Handled = True
            SendKeys.Send(vbTab)

        End If

    End Sub


    '車両の削除******************************
    Private Sub MenuItem11_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MenuItem11.Click

        Dim db_Sa As String = Nothing
        Dim OleDbCom As OleDbCommand = Nothing
        Dim r As DialogResult

        r = MessageBox.Show("削除してよろしいですか？", "削除", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        Select Case r
            Case DialogResult.Yes

                Try
                    db_Sa = Label59.Text.Trim
                Catch ex As Exception

                End Try

                Dim sqlstr As String = "DELETE FROM Kokyaku_Syaryou WHERE SNo=?"
                With frmM
                    .oleConKokyaku.Open()
                    OleDbCom = New OleDbCommand(sqlstr, .oleConKokyaku)
                    ' Label text such as "12" is bound as the Long 12; any other text is bound as
                    ' the raw string.
                    If IsNumeric(db_Sa) Then
                        OleDbCom.Parameters.AddWithValue("@SNo", CLng(db_Sa))
                    Else
                        OleDbCom.Parameters.AddWithValue("@SNo", db_Sa)
                    End If
                    Try
                        OleDbCom.ExecuteNonQuery()
                        ' After the direct DELETE, the shared vehicle adapter also pushes any
                        ' pending changes in DsSyaryou1. The Finally block closes the connection
                        ' whether or not either step throws.
                        .oleDaSyaryou.Update(DsSyaryou1, "Kokyaku_Syaryou")
                    Catch exp As Exception
                        MsgBox(exp.Message)
                    Finally
                        .oleConKokyaku.Close()
                        OleDbCom = Nothing
                    End Try
                End With

                'データセット内容クリア
                DsSyaryou1.Clear()

                'データセットを埋める
                frmM.oleDaSyaryou.Fill(DsSyaryou1)

                '再表示
                If m_KubunFlg Then
                    ' m_KubunFlg decides which radio button and list mode (2 or 1) are used to
                    ' rebuild the lists from the reloaded data.
                    rdoKaisyaN.Checked = True
                    stKlst(2)
                Else
                    rdoKokyakuN.Checked = True
                    stKlst(1)
                End If


                '車種名検索
                srcCarNam(m_KNo)

                If lstSaryoNo.Items.Count > 0 Then
                    ' The first vehicle is selected only when the list is not empty, because index
                    ' 0 cannot be set on an empty list.
                    lstSaryoNo.SelectedIndex = 0
                End If
                'データグリッドが表示されてないとき
                dbSNothing()

                syaryo_clr()

                m_KFlg = 0

                Me.Cursor = Cursors.Default

            Case DialogResult.No
                Return

        End Select

    End Sub

#Region "ZipText選択"

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' g_flgZipText is 1 here and 2 in Button4_Click. It is set before the dialog opens, so the
        ' shared frmZip instance sees it while it runs.
        g_flgZipText = 1
        ''フォームの生成
        If frmZ Is Nothing OrElse frmZ.IsDisposed Then
            ' The dialog is created once and reused; it is rebuilt only after it has been
            ' disposed.
            frmZ = New frmZip(Me)
        End If

        Me.Cursor = Cursors.WaitCursor

        ' ShowDialog blocks until the dialog closes, so the wait cursor stays for the dialog's
        ' whole lifetime.
        frmZ.ShowDialog(Me)

        Me.Cursor = Cursors.Default


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        g_flgZipText = 2
        ''フォームの生成
        If frmZ Is Nothing OrElse frmZ.IsDisposed Then
            frmZ = New frmZip(Me)
        End If

        Me.Cursor = Cursors.WaitCursor

        frmZ.ShowDialog(Me)

        Me.Cursor = Cursors.Default

    End Sub

#End Region

    '顧客リスト印刷********************
    Private Sub mnuKJPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuKJPrint.Click


        ' The preview form is reused across calls unless it has been disposed. In that case a new
        ' one is built, and its Load reads the database again.
        If frmKJP Is Nothing OrElse frmKJP.IsDisposed Then
            frmKJP = New frmKPrv
        End If

        Me.Cursor = Cursors.WaitCursor

        frmKJP.ShowDialog(Me)

        Me.Cursor = Cursors.Default

    End Sub

End Class
