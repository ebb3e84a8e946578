''' <summary>
''' Fills lstMaker with the non-empty entries of g_arr1 and returns the choice through shared
''' globals: OK stores the selected item in g_Kokyaku.Meka and sets g_flg True, while Button2 leaves
''' Meka empty and g_flg False. Closing empties g_arr1, so the caller must read the globals
''' afterwards and refill g_arr1 before showing the dialog again.
''' </summary>
Public Class dlgMaker

    Private Sub dlgMaker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim n As Integer = g_arr1.Length

        Dim maker As String = Nothing

        ' メーカー一覧を生成
        For i As Integer = 0 To n - 1
            ' In VB, comparing a string with Nothing treats it as empty, so both Nothing and ""
            ' entries are skipped.
            If g_arr1(i) <> Nothing Then
                maker = g_arr1(i)

                lstMaker.Items.Add(maker)
            End If
        Next i

        '先頭のメーカーを選択
        lstMaker.SelectedIndex = 0

        g_Kokyaku.Meka = ""
        g_flg = False

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim str As String = lstMaker.SelectedItem

        g_Kokyaku.Meka = Nothing
        g_Kokyaku.Meka = str

        g_flg = True

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        g_flg = False

        Me.Close()

    End Sub

    Private Sub dlgMaker_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        Array.Clear(g_arr1, 0, g_arr1.Length)
        ' Leaves one Nothing element, which the load loop skips.
        ReDim g_arr1(0)

        Me.Dispose()

    End Sub

    Private Sub lstMaker_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lstMaker.KeyPress

        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If

    End Sub
End Class
