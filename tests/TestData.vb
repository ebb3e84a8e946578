Imports System.IO

' テスト用のデータ フォルダー: 出荷する SQL 文から一時フォルダーに .mdb を作る
Public Module TestData

    ' リポジトリのルート (tests/bin/Debug/net48 から 4 つ上)
    Public ReadOnly Property Root() As String
        Get
            ' GetFullPath resolves the ".." segments, so callers get a plain absolute path.
            Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        End Get
    End Property

    ' src の下の各フォルダーの *.sql から、新しい一時フォルダーに同じ名前の .mdb を作る
    Public Function NewFolder(ByVal src As String, ByVal ParamArray folders() As String) As String
        ' A hyphen-free GUID gives each call its own folder, so tests never share databases.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "enterprise-" & Guid.NewGuid().ToString("N"))
        For Each f As String In folders
            ' Each requested folder is created even when the source has no matching folder or no
            ' .sql files, so the application finds every directory it expects.
            Directory.CreateDirectory(Path.Combine(dir, f))
            Dim from As String = Path.Combine(Root, src, f)
            If Not Directory.Exists(from) Then Continue For
            For Each sql As String In Directory.GetFiles(from, "*.sql")
                ' For example src/DataDN/a.sql becomes dir/DataDN/a.mdb; the .mdb name is kept
                ' although sqlite3 builds the file.
                Sqlite(Path.Combine(dir, f, Path.GetFileNameWithoutExtension(sql) & ".mdb"), File.ReadAllText(sql))
            Next
        Next
        Return dir
    End Function

    ' 002 のデータ フォルダーを作り、カレント フォルダーにする (002 はパスを CurDir から作る)
    Public Function Folder002() As String
        Dim dir As String = NewFolder("002_DranoRix/src", "DataDN", "FilDN", "MitsumoriDN", "Tmp")
        ' The current directory is process-wide, so it stays in effect for every later test in the
        ' run.
        Directory.SetCurrentDirectory(dir)
        Return dir
    End Function

    ' sqlite3 で db に sql を実行し、出力を返す
    Public Function Sqlite(ByVal db As String, ByVal sql As String) As String
        ' The database path is quoted so that a space in it survives as one argument; sqlite3 must
        ' be on the PATH.
        Dim psi As New ProcessStartInfo("sqlite3", """" & db & """")
        psi.UseShellExecute = False
        psi.RedirectStandardInput = True
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        psi.StandardOutputEncoding = Text.Encoding.UTF8
        Using p As Process = Process.Start(psi)
            ' Writing UTF-8 bytes to the base stream skips the writer's own encoding, and closing
            ' input tells sqlite3 the script has ended so it can exit.
            Dim bytes As Byte() = Text.Encoding.UTF8.GetBytes(sql)
            p.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
            p.StandardInput.Close()
            Dim out As String = p.StandardOutput.ReadToEnd()
            Dim err As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            ' A nonzero exit code becomes an exception that carries sqlite3's error text.
            If p.ExitCode <> 0 Then Throw New InvalidOperationException(err)
            ' TrimEnd removes the trailing newline, so output "3" plus a newline comes back as
            ' "3".
            Return out.TrimEnd()
        End Using
    End Function

End Module
