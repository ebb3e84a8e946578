' Lists the saved data files and deletes the selected one, removing both its row in the file table
' and the file on disk. Loading takes a named mutex without waiting and closes at once if the
' mutex is held; the Closed handler restores the main form's menus and releases it. setFileName
' refills DsFileName1 through the main form's adapter and adds one list item per row in row order,
' so a list index is also a row index, which Button1_Click relies on.
Imports System.IO
Public Class frmFileDel

    ''' <summary>
    ''' frmM is taken from the active form when this form is built and cast to frmMain; the cast
    ''' throws if a form of another type is active.
    ''' </summary>
    Private frmM As frmMain = CType(Form.ActiveForm, frmMain)

    Dim fn As String = m_strAppPath & g_cp_FN
    Dim mitsuFN As String = m_strAppPath & "\MitsumoriDN\"
    Dim FName As String = Nothing
    Dim mutex As System.Threading.Mutex
    Private Sub frmFileDel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' WaitOne(0) tests the mutex without blocking, so if the name frmMitsumori is already
        ' held, this form closes at once. mutex is set to Nothing so that Closed does not release
        ' a mutex it never acquired.
        mutex = New System.Threading.Mutex(False, "frmMitsumori")
        If mutex.WaitOne(0, False) = False Then
            mutex = Nothing
            Me.Close()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        setFileName()

        Me.Cursor = Cursors.Default
    End Sub
    '---------------------------------------------------------------------------------------
    ' Procedure : setFileName
    ' Date      : 2018/06/26
    ' Purpose   : データファイル名をリストボックスに設定
    '---------------------------------------------------------------------------------------
    '
    Private Sub setFileName()
        Dim ii As Integer = 0
        Dim fName As String = Nothing
        Dim fTrkNo As String = Nothing
        Dim fCarName As String = Nothing
        Dim fDate As String = Nothing
        Dim fTime As System.DateTime = Nothing
        Dim viewName As String = Nothing

        DsFileName1.Clear()
        frmM.oleDaFileName.Fill(DsFileName1)
        ii = DsFileName1.tbl_File.Count     '行の数を取得

        lstFileName.Items.Clear()
        If ii > 0 Then
            Me.Button1.Enabled = True
            For i As Integer = 0 To ii - 1 Step 1
                ' A failed read leaves that part empty, since these variables are reset for
                ' each row.
                fName = Nothing
                fTrkNo = Nothing
                fCarName = Nothing
                fDate = Nothing
                Try
                    fName = DsFileName1.tbl_File.Rows(i).Item("FileName")
                Catch ex As Exception

                End Try
                Try
                    ' Each part after the name carries its own " / " separator, so a failed read
                    ' drops the separator too.
                    fTrkNo = " / " & CStr(DsFileName1.tbl_File.Rows(i).Item("FileTourokuNo"))
                Catch ex As Exception

                End Try
                Try
                    fCarName = " / " & CStr(DsFileName1.tbl_File.Rows(i).Item("FileCarName"))
                Catch ex As Exception

                End Try
                Try
                    fTime = DsFileName1.tbl_File.Rows(i).Item("FileDate")
                    fDate = " / " & fTime.ToString("yyyy/MM/dd")
                Catch ex As Exception

                End Try
                viewName = fName & fTrkNo & fCarName & fDate
                lstFileName.Items.Add(viewName)
            Next
        Else
            Me.Button1.Enabled = False

        End If
    End Sub
    Private Sub frmFileDel_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        frmM.mnuF.Visible = True
        frmM.mnuSakusei.Visible = False
        frmM.mnuSet.Visible = True
        If Not mutex Is Nothing Then
            mutex.ReleaseMutex()
            mutex.Close()
        End If
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim jjj As Integer = -1
        Dim kk As Integer
        Dim fAdd As String = Nothing
        kk = DsFileName1.tbl_File.Count
        If kk < 1 Then
            Exit Sub
        End If
        jjj = Me.lstFileName.SelectedIndex
        Try
            ' With no selection jjj is -1, so this read fails with Err_1 and g_OPEN_FileAdress
            ' keeps its earlier value. The Rows(-1) call below then fails too, before any file is
            ' deleted.
            fAdd = DsFileName1.tbl_File.Item(jjj).Item("FileAdress")
            g_OPEN_FileAdress = fAdd

        Catch ex As Exception
            MsgBox("Err_1")
        End Try
        Try
            ' The row is marked deleted first and the file on disk removed next. The adapter's
            ' Update then writes the deletion to the database before the list is rebuilt. If
            ' File.Delete throws, Update is not reached and the deletion stays only in the
            ' dataset.
            DsFileName1.tbl_File.Rows(jjj).Delete()
            If File.Exists(g_OPEN_FileAdress) Then
                File.Delete(g_OPEN_FileAdress)
            End If
            frmM.oleDaFileName.Update(DsFileName1)
            setFileName()
        Catch ex As Exception
            MsgBox("Err_3")
        End Try
    End Sub

End Class
