''' <summary>
''' Asks for the labour rate of the current estimate. It defaults to the company row's MstrRate,
''' read through frmMain's adapter into this form's own DsJJyohou1, and a numeric entry is stored in
''' g_Denpyo.RRate when OK is pressed.
''' </summary>
Public Class dlgRate

    ' 板金計算（dlgBankin）から開かれることもあるので、ActiveForm ではなく開いている frmMain を使う
    Private frmM As frmMain = Application.OpenForms("frmMain")

    Private Sub dlgRate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '自社情報の工賃レートを初期値にする
        DsJJyohou1.Clear()
        frmM.oleDaMJisya.Fill(DsJJyohou1)
        If DsJJyohou1.Jisya_Jyouhou.Count > 0 Then
            txtRate.Text = DsJJyohou1.Jisya_Jyouhou.Rows(0).Item("MstrRate").ToString
        End If
        txtRate.SelectAll()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If IsNumeric(txtRate.Text) = False Then
            Beep()
            txtRate.Select() : txtRate.SelectAll()
            Exit Sub
        End If
        ' CInt rounds a decimal entry to the nearest even number, so 7.5 becomes 8.
        g_Denpyo.RRate = CInt(txtRate.Text)
        Me.Close()
    End Sub

    Private Sub dlgRate_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub
End Class
