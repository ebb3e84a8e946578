Namespace My

    ' 次のイベントは MyApplication に対して利用できます:
    ' Startup: アプリケーションが開始されたとき、スタートアップ フォームが作成される前に発生します。
    Partial Friend Class MyApplication

        '*** 起動時のライセンス確認 ***
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim cRg As New classRegist.clsRegist
            Dim blnLicense As Boolean
            Dim sKey As String
            Dim nKido As Integer

            Try
                ' Any exception from readReg sends control to the first-run branch. That branch
                ' writes the registry and leaves the licence unconfirmed, so frmPass is shown.
                blnLicense = cRg.readReg
            Catch ex As Exception
                ' 初回起動：端末のキーを読んでから、導入日と試用回数をレジストリに書く
                sKey = cRg.SetKey1 & cRg.SetKey4
                nKido = cRg.writeReg
                blnLicense = False
            End Try

            If blnLicense = False Then
                ' Takes a snapshot of rPsD before frmPass runs, so the check after the dialog can
                ' tell whether the dialog changed it.
                nKido = cRg.rPsD
                Dim frm As New frmPass
                frm.ShowDialog()
                ' 試用回数が増えず、認証もされなかったときは起動しない
                If cRg.readReg = False And cRg.rPsD = nKido Then
                    ' Cancelling Startup ends the application before the startup form is created.
                    e.Cancel = True
                End If
            End If
        End Sub

    End Class

End Namespace
