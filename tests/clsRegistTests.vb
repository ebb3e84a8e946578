Imports System.IO
Imports Microsoft.Win32
Imports Xunit

' 試用の規則 (002 の起動が頼るもの)。Mono はレジストリを $HOME/.mono/registry に置くので、
' テストは一時フォルダーの HOME で走らせる (README のテスト コマンド)。
Public Class clsRegistTests

    ''' <summary>
    ''' This is the same key the start-up tests use; the constructor deletes it so each test starts
    ''' with no trial record.
    ''' </summary>
    Private Const REG_KEY As String = "Software\ValmeNo\InstDay"

    Public Sub New()
        Assert.StartsWith(Path.GetTempPath(), Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "/")
        Registry.CurrentUser.DeleteSubKeyTree(REG_KEY, False)
    End Sub

    <Fact>
    Public Sub FirstStartWritesTheTrialRecord()
        Dim cRg As New classRegist.clsRegist
        Dim k1 As String = cRg.SetKey1
        Dim k4 As String = cRg.SetKey4
        ' The first key must be all digits, and writeReg must return 0 for the record to count as
        ' written.
        Assert.Matches("^[0-9]+$", k1)
        Assert.Equal(0, cRg.writeReg)

        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_KEY)
        Assert.Equal(k1, key.GetValue("PosA"))
        Assert.Equal(k4, key.GetValue("PosC"))
        ' A new record starts with a count of "0".
        Assert.Equal("0", key.GetValue("PosD"))
        key.Close()
        ' A new instance reading the just-written record must get False from readReg.
        Assert.False(New classRegist.clsRegist().readReg)
    End Sub

    <Fact>
    Public Sub TrialStartsAreCountedUpToTheLimit()
        Dim cRg As New classRegist.clsRegist
        Assert.NotEmpty(cRg.SetKey1 & cRg.SetKey4)
        Assert.Equal(0, cRg.writeReg)
        Assert.Equal(15, cRg.KidoKigen)

        ' Writing rPsD + 1 (0 + 1) through wPsD must read back as 1 from a new instance.
        cRg.wPsD = cRg.rPsD + 1
        Assert.Equal(1, New classRegist.clsRegist().rPsD)

        cRg.wPsD = cRg.KidoKigen
        ' At the limit, the next start would be 15 + 1 = 16 > 15, which is the case the expiry
        ' start-up test depends on.
        Assert.True(New classRegist.clsRegist().rPsD + 1 > cRg.KidoKigen)
    End Sub

End Class
