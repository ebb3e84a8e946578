Option Explicit On 
Option Strict On
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Threading

Public Class frmFileInport
    Dim dr As String = Application.StartupPath
    Dim m As Mutex = Nothing
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        ' ラベル1が空ではないならボタン2可能に
        If CStr(Label1.Text).Length > 0 Then
            Button2.Enabled = True
        Else
            Button2.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' ﾌｧｲﾙｵｰﾌﾟﾝダイアログ
        ' 一時ファイル名
        Dim tFilePath As String = Nothing
        Dim tFileName As String = Nothing

        ofd1.InitialDirectory = dr & "\MitsumoriDN"
        ofd1.Filter = "(*.mdb)|*.mdb"
        ofd1.RestoreDirectory = True
        ofd1.CheckFileExists = True
        ofd1.CheckPathExists = True
        If ofd1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If System.IO.File.Exists(ofd1.FileName) = True Then
                tFilePath = System.IO.Path.GetDirectoryName(ofd1.FileName)
                tFileName = System.IO.Path.GetFileName(ofd1.FileName)

            End If
            ' パスとファイル名を分割してラベル1,2にセット
            Label1.Text = tFilePath
            Label2.Text = tFileName
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' 画面を閉じる
        Me.Close()
    End Sub
    Private Sub frmFileInport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ***** 同じプログラムが起動していないかのチェック *****
        ' Newキーワードを忘れないで下さい。
        ' (Trueだと初期所有権を得る)
        m = New Mutex(False, "frmFileInport")

        ' ミューテックスを既に取得しているか調べる(単にWaitOneすれば良い)
        If m.WaitOne(0, False) = False Then
            ' 取得する事が出来なかった =>
            ' 別のスレッド/プロセスがミューテックスを所有
            ' 既に起動している
            m = Nothing
            Me.Close()
        End If
        dr = Application.StartupPath
        Try
            oleCnFile.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & dr & "\FilDN\FileName.mdb"
        Catch ex As Exception
        End Try


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' 取り込み開始
        Dim cntrow As Integer = 0
        Dim dupcheck As Boolean = False
        Dim acfName As String = Nothing
        Dim cntplus As Integer
        Dim foundrow As DataRow = Nothing
        dupcheck = False
        Try
            DsFileName1.Clear()
            oleDaFileName.Fill(DsFileName1)
            cntrow = DsFileName1.tbl_File.Count
            If cntrow > 0 Then
                For cntplus = 0 To cntrow - 1
                    acfName = CStr(DsFileName1.tbl_File.Rows(cntplus).Item("FileName"))
                    If Label2.Text = acfName Then
                        dupcheck = True
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

        ' 登録されていないなら
        If dupcheck = False Then
            foundrow = DsFileName1.tbl_File.NewRow()
            foundrow.Item("FileAdress") = Label1.Text & "\" & Label2.Text
            foundrow.Item("FileName") = Label2.Text
            DsFileName1.tbl_File.Rows.Add(foundrow)
            oleDaFileName.Update(DsFileName1)
            MsgBox("インポートは成功しました。")
        Else
            MsgBox("ファイルは登録済みです。")
        End If


    End Sub

    Private Sub frmFileInport_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If Not m Is Nothing Then
            m.ReleaseMutex()
            m.Close()
        End If
        DsFileName1 = Nothing
        Me.Dispose()
    End Sub
End Class
