' Copies an existing estimate database file to a new .mdb name in the same folder and records the
' copy as a new row in the main form's file table. Loading takes a named mutex without waiting and
' fills the file dataset through the main form's adapter. Choosing a list entry, or editing the
' name box, rebuilds the target path in the shared fields. The copy button reads those fields,
' asks before replacing an existing target, copies the file, then calls saveFileData to store the
' row.
Option Strict On
Imports System.IO
Public Class frmClone
    ''' <summary>
    ''' Taken from whichever form is active when this form is constructed, so the main form must be
    ''' active at that moment.
    ''' </summary>
    Dim frmM As frmMain = CType(Form.ActiveForm, frmMain)

    'フファイル名保存用処理
    Dim fn As String = m_strAppPath & g_cp_FN '見積計算書
    Dim mitsuFN As String = m_strAppPath & "\MitsumoriDN\"

    Dim FName As String = Nothing '見積書、受領書、請求書、領収書が入力されている　フォーム名を取得

    Dim FAdless As String = Nothing '見積書、受領書、請求書、領収書が入力されている　HDD　アドレスを取得

    Dim fileNum As Integer = -1 'テーブルの登録数を取得

    Dim cloneFname As String = Nothing 'クローン元のファイル名
    Dim cloneFileAdress As String = Nothing 'クローン元のアドレス
    ''' <summary>
    ''' Folder of the source file; the copy is always written into this same folder.
    ''' </summary>
    Dim cloneDir As String = Nothing 'クローン元のディレクトリ〜複製先のディレクトリ
    Dim cloneNewFile As String = Nothing '複製先＆ファイル名

    Dim clsMutex As System.Threading.Mutex = Nothing

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub frmClone_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If clsMutex IsNot Nothing Then
            clsMutex.ReleaseMutex()
            clsMutex.Close()
        End If
    End Sub

    Private Sub frmClone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'MUTEXを宣言
        clsMutex = New System.Threading.Mutex(False, "frmMitsumori")
        Dim B As Integer = 0

        'MUTEXを取得できなかった場合
        If clsMutex.WaitOne(0, False) = False Then
            '二重起動を許さないのならば、ここでAppplcation.Exit する
            clsMutex = Nothing
            Me.Close()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        DsFileName1.Clear()
        frmM.oleDaFileName.Fill(DsFileName1)

        TextBox1.Text = Nothing

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim ff As String = Nothing
        Dim i1 As Integer = -1
        Dim selectDC As New DateTime

        Try

            ' Setting the text fires TextBox1_TextChanged, which recomputes the target path from
            ' the box.
            TextBox1.Text = Nothing
            cloneFname = Nothing
            cloneFileAdress = Nothing

            i1 = ListBox1.SelectedIndex

            If i1 >= 0 Then
                Button1.Enabled = True
            End If

            cloneFileAdress = Label33.Text.Trim
            cloneDir = Path.GetDirectoryName(Label33.Text.Trim)
            Label10.Text = cloneDir.Trim

            cloneFname = CStr(ListBox1.SelectedValue)
            ' This also fires TextBox1_TextChanged, so cloneFname becomes the name without
            ' extension. For example, selecting "x.mdb" leaves cloneFname as "x" and the target as
            ' the source folder plus "\x.mdb".
            TextBox1.Text = Path.GetFileNameWithoutExtension(cloneFname.Trim)

            cloneNewFile = Nothing
            cloneNewFile = cloneDir.Trim & "\" & cloneFname.Trim & ".mdb"
            Label19.Text = cloneNewFile.Trim

            Dim dr() As DataRow

            dr = Nothing


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' In Visual Basic, comparing a string with Nothing is also true for an empty string, so an
        ' empty source path stops here too.
        If cloneFileAdress = Nothing Then
            Return
        End If

        If ListBox1.SelectedIndex < 0 Then

            Return
        End If

        Try

            cloneFname = TextBox1.Text.Trim
            cloneNewFile = Nothing
            cloneNewFile = cloneDir.Trim & "\" & cloneFname.Trim & ".mdb"
            Label19.Text = cloneNewFile.Trim

            '片方のファイルが存在する場合
            If File.Exists(cloneFileAdress) = True Then
                If File.Exists(cloneNewFile) = True Then

                    ' The comparison ignores case and uses full paths, so an unchanged default
                    ' name, which points back at the source file, is rejected instead of being
                    ' deleted.
                    If String.Compare(Path.GetFullPath(cloneFileAdress), Path.GetFullPath(cloneNewFile), True) = 0 Then
                        MsgBox("コピー元とコピー先が同じです。")
                        Return
                    End If

                    Select Case MessageBox.Show("コピー先に　" & cloneNewFile & _
                    "ファイルが有ります。" & vbCrLf & "上書きしますか？", "ファイルの重複", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
                        Case DialogResult.OK

                            ' File.Copy without the overwrite flag throws if the target exists, so
                            ' the old file is deleted first.
                            File.Delete(cloneNewFile)
                            MsgBox("削除")

                        Case DialogResult.Cancel
                            Return
                    End Select

                End If

                File.Copy(cloneFileAdress, cloneNewFile)
                MsgBox("コピー")

                'コピー後データベースに挿入
                saveFileData()
                MsgBox("保存")

                Me.Close()


            Else
                MsgBox("コピー元に　" & cloneFileAdress & "ファイルが有りません。")
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub saveFileData()
        Dim drFile As DataRow
        drFile = DsFileName1.tbl_File.NewRow

        Try
            drFile("FileName") = cloneFname.Trim & ".mdb"
        Catch emsg As Exception
            MsgBox(emsg.Message)
        End Try

        Try
            drFile("FileAdress") = cloneNewFile
        Catch emsg As Exception
            MsgBox(emsg.Message)
        End Try
        '作成日
        Try
            ' Stored as a short date string in the current culture's format.
            drFile("FileDate") = Now.ToShortDateString
        Catch emsg As Exception
            MsgBox(emsg.Message)
        End Try
        '登録番号は未定でも良ろしい


        Try
            drFile("FileTourokuNo") = Label11.Text.Trim
        Catch emsg As Exception
            MsgBox(emsg.Message)
        End Try

        Try
            drFile("FileCarName") = Label12.Text.Trim
        Catch emsg As Exception
            MsgBox(emsg.Message)
        End Try

        Try
            drFile("FileKoutin") = Label13.Text.Trim
        Catch emsg As Exception

        End Try

        Try
            drFile("FileBuhin") = Label14.Text.Trim
        Catch emsg As Exception

        End Try

        Try
            drFile("FileTosou") = Label15.Text.Trim
        Catch emsg As Exception

        End Try

        Try
            drFile("FileGoukei") = Label16.Text.Trim
        Catch emsg As Exception

        End Try

        DsFileName1.tbl_File.Rows.Add(drFile)
        Try
            ' The copied file already exists on disk at this point, whether or not the database
            ' update succeeds.
            frmM.oleDaFileName.Update(DsFileName1)
        Catch ex As Exception
            ' Removes the unsaved row so the dataset does not keep it. The rethrow reaches
            ' Button1_Click's handler, which shows the message and leaves the form open.
            DsFileName1.tbl_File.Rows.Remove(drFile)
            Throw
        End Try

    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        Try

            ' Runs on every keystroke and also whenever code sets TextBox1. Any exception is
            ' discarded, including the one raised when cloneDir has not yet been set.
            cloneFname = TextBox1.Text.Trim
            cloneNewFile = Nothing
            cloneNewFile = cloneDir.Trim & "\" & cloneFname.Trim & ".mdb"
            Label19.Text = cloneNewFile.Trim

        Catch ex As Exception

        End Try

    End Sub
End Class
