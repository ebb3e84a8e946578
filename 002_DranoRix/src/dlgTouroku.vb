' Lets the user pick a prefix from the entries of the shared array g_arr1 and type three parts,
' then joins them into g_Kokyaku.Touroku. The caller reads g_flg afterwards: it is True only when
' the OK button built a value, and False after cancel or a close by any other means. Closing
' always empties g_arr1, so the caller must refill it before each showing.
Option Strict Off
Option Explicit On 
Public Class dlgTouroku

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub dlgTouroku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tmp As String
        Dim count As Integer
        Dim i As Integer

        ' Blank slots are skipped, so list positions need not match array indexes.
        count = g_arr1.Length - 1

        For i = 0 To count
            If g_arr1(i) <> vbNullString Then
                tmp = g_arr1(i)
                lstTouroku.Items.Add(tmp)
            End If
        Next

        ' Preselecting the first entry gives SelectedItem a value when OK is pressed.
        lstTouroku.SelectedIndex = 0
        lstTouroku.Select()
        ' Resetting here keeps a value from an earlier showing from being read after a cancel.
        g_Kokyaku.Touroku = ""
        g_flg = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        g_flg = False
        Me.Close()
    End Sub

    Private Sub dlgTouroku_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        'バッファのクリア
        System.Array.Clear(g_arr1, 0, g_arr1.Length)
        ' ReDim leaves one empty slot, not an empty array.
        ReDim g_arr1(0)

        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or evaluates all three checks; any empty field beeps and keeps the dialog open.
        If txt1.Text = vbNullString Or txt2.Text = vbNullString Or txt3.Text = vbNullString Then
            Beep()
            Exit Sub
        End If
        Dim tmp As String
        ' Parts are joined with no separator, e.g. item "A" with "12", "34" and "5-6" gives
        ' "A12345-6".
        tmp = lstTouroku.SelectedItem
        tmp = tmp & txt1.Text
        tmp = tmp & txt2.Text
        tmp = tmp & txt3.Text
        g_Kokyaku.Touroku = tmp
        g_flg = True
        Me.Close()
    End Sub

    Private Sub lstTouroku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lstTouroku.KeyPress
        ' Enter moves focus to the next control, as Tab would.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(Chr(Keys.Tab))
        End If
    End Sub

    Private Sub txt1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt1.KeyPress
        ' And binds before Or, so this blocks printable characters below "0" and everything above
        ' "9"; control keys such as Backspace (8) and Enter (13) pass, leaving only digits.
        If e.KeyChar >= " "c And e.KeyChar < "0"c Or e.KeyChar > "9"c Or e.KeyChar = "/"c Then 'ASCII
            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(Chr(Keys.Tab))
        End If
    End Sub

    Private Sub txt2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(Chr(Keys.Tab))
        End If
    End Sub

    Private Sub txt3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt3.KeyPress
        ' With "-" as the lower bound, "-" (45) and "." (46) are kept and "/" (47) is blocked, so
        ' digits, hyphen and period remain.
        If e.KeyChar >= " "c And e.KeyChar < "-"c Or e.KeyChar > "9"c Or e.KeyChar = "/"c Then 'ASCII
            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then
            e.Handled = True
            SendKeys.Send(Chr(Keys.Tab))
        End If
    End Sub

    Private Sub txt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1.TextChanged

    End Sub

    Private Sub txt3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt3.TextChanged

    End Sub
End Class
