' A license-key entry form that shows the trial-use count, a read-me text and a machine-derived
' value, and ends the application once the count passes its limit. frmPass reads its counters
' through a single clsRegist instance, and both Cancel and OK go back to that instance to store
' the new count or the entered key. A partial frmPaintMain adds numeric key filters to two text
' boxes.
Imports System.IO

Partial Public Class frmPaintMain
    Inherits System.Windows.Forms.Form

    Private Sub TextBox6_KeyPress(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.KeyPressEventArgs) _
           Handles TextBox6.KeyPress

        ' And binds tighter than Or, so the keys blocked are space through ",", anything above
        ' "9", and "/"; only "-", ".", digits and control keys below space get through.
        If e.KeyChar >= " "c And e.KeyChar < "-"c Or e.KeyChar > "9"c Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
        ' Enter is swallowed and replaced by Tab, so focus moves to the next control.
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If

    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.KeyPressEventArgs) _
           Handles TextBox7.KeyPress

        If e.KeyChar >= " "c And e.KeyChar < "-"c Or e.KeyChar > "9"c Or e.KeyChar = "/"c Then
            e.Handled = True
        End If
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If

    End Sub

    Private Sub GPB1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GPB1.Enter

    End Sub


End Class

Public Class frmPass

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Dim cRg As New classRegist.clsRegist


    Private Sub frmSP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FileName As String
        ' The named mutex is shared across processes; if another instance already holds it,
        ' WaitOne(0) returns False at once and the application is asked to exit.
        Dim fErr As New System.Threading.Mutex(False, "frmPass")
        Dim s1 As String = Nothing
        Dim str As String = ""

        FileName = Nothing

        Dim rKido As Short = Nothing

        If fErr.WaitOne(0, False) = False Then
            System.Windows.Forms.Application.Exit()
        End If

        str = cRg.SetKey1
        txtCPU.Text = cRg.SetKey4
        ' rKido is the use count this run would be, e.g. with limit 30, stored 29 gives 30 (final
        ' use) and stored 10 gives "11 / 30".
        rKido = cRg.rPsD + 1
        If cRg.KidoKigen < rKido Then
            Me.Text = "ライセンスキーの認証 : " & cRg.KidoKigen & " 回　試用期間を終了しました。"
        ElseIf cRg.KidoKigen = rKido Then
            Me.Text = "ライセンスキーの認証 : " & cRg.KidoKigen & " 回　試用期間の最終回です。"
        Else
            Me.Text = "ライセンスキーの認証 : " & rKido & " / " & cRg.KidoKigen & " 回"
        End If
        s1 = "キャンセルボタンを押すと試用出来ます。" & System.Environment.NewLine & System.Environment.NewLine & _
        Me.Text
        lblMemo.Text = s1
        ' Oct converts str as a number to octal text, e.g. "8" shows as "10".
        lblCPU1.Text = Oct(str)

        'はじめにお読み下さい

        Dim sr As StreamReader
        Try

            FileName = System.Windows.Forms.Application.StartupPath & "\はじめにお読み下さい.txt"
            ' The box is cleared first, so a missing or unreadable file leaves it empty and the
            ' swallowed exception does nothing else.
            TextBox1.Clear()
            sr = New StreamReader(FileName, System.Text.Encoding.Default)
            TextBox1.Text = sr.ReadToEnd()
            sr.Close()


        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel consumes one trial use: with limit 30 and stored 30, n becomes 31 and the
        ' application ends; otherwise n is saved and the form closes.
        Dim n As Integer = cRg.rPsD
        n = n + 1 ' 使用回数
        If n > cRg.KidoKigen Then
            Dim result As DialogResult = MessageBox.Show("使用期限が過ぎています。", _
                        "使用期限超過", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Warning)
            Me.Close()
            System.Windows.Forms.Application.Exit()
        ElseIf n <= cRg.KidoKigen Then
            cRg.wPsD = n
            Me.Close()
        End If
    End Sub


    Private Sub txtPas1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPas1.TextChanged
        ' Whitespace alone still enables OK; it is trimmed only on submit.
        If txtPas1.Text <> "" Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If
    End Sub


    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The trimmed key is written first, then rRicense is read back; the form stays open unless
        ' that returns True.
        cRg.wRicense = Trim(txtPas1.Text)
        If cRg.rRicense = True Then
            Me.Close()
        End If

    End Sub


    Public Sub VisitLink()
        lnklblMail.LinkVisited = True
        ' Opens the system's default mail handler with a mailto URI; failures surface in the
        ' caller's catch.
        System.Diagnostics.Process.Start("mailto:license@contact.example")

    End Sub

    Private Sub lnklblMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblMail.LinkClicked
        Try
            VisitLink()
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try

    End Sub

    Private Sub txtCPU_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCPU.KeyPress

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If

    End Sub

    Private Sub txtPas1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPas1.KeyPress

        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
            SendKeys.Send(vbTab)
        End If

    End Sub

    Private Sub frmPass_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The registration object is released and the form disposed once it closes.
        cRg = Nothing
        Me.Dispose()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
