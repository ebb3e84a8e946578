Imports System.IO
Imports Xunit

' 003: 見積ファイルをファイル一覧 (FilDN\FileName.mdb) に取り込む
Public Class QuadaLixTests

    <Fact>
    Public Sub ImportAddsTheFileOnceAndRefusesTheSameNameAgain()
        ' The FilDN folder is prepared from the 002 sources, and the import writes into
        ' FileName.mdb there.
        Dim dir As String = TestData.NewFolder("002_DranoRix/src", "FilDN")
        Dim db As String = Path.Combine(dir, "FilDN", "FileName.mdb")
        Dim messages As New List(Of String)
        Ui.Run(Sub()
                   Dim f As New QuadaLix.frmFileInport
                   f.Show()
                   ' Pointing the connection at the test database before Button2 keeps the import
                   ' inside this folder.
                   f.oleCnFile.ConnectionString = "Provider=Microsoft.jet.OLEDB.4.0;Data Source=" & db
                   ' 見積ファイル選択で選んだファイル
                   f.Label1.Text = dir & "\MitsumoriDN"
                   f.Label2.Text = "山田_2612141400.mdb"
                   Assert.True(f.Button2.Enabled)
                   Ui.AnswerMessage(messages)
                   ' The first click imports and reports success. The second click, with the same
                   ' name, is refused, so tbl_File keeps one row with the full path and the file
                   ' name.
                   f.Button2.PerformClick()
                   Ui.AnswerMessage(messages)
                   f.Button2.PerformClick()
                   f.Close()
               End Sub)
        Assert.Equal({"インポートは成功しました。", "ファイルは登録済みです。"}, messages)
        Assert.Equal(dir & "\MitsumoriDN\山田_2612141400.mdb|山田_2612141400.mdb", TestData.Sqlite(db, "SELECT FileAdress || '|' || FileName FROM tbl_File;"))
    End Sub

End Class
