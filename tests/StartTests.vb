Imports System.IO
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Win32
Imports Xunit

' 002 の起動: My.Application の Startup (ライセンス確認) から frmMain まで
Public Class StartTests

    ''' <summary>
    ''' The trial record lives under this key; the constructor deletes it so every test begins as a
    ''' first run.
    ''' </summary>
    Private Const REG_KEY As String = "Software\ValmeNo\InstDay"

    Public Sub New()
        ' The test halts unless the Personal (home) folder lies under the temp path, so deleting
        ' the key and switching folders only touch a throwaway profile.
        Assert.StartsWith(Path.GetTempPath(), Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "/")
        Registry.CurrentUser.DeleteSubKeyTree(REG_KEY, False)
        ' Folder002 also changes the process's current directory, and the application builds its
        ' paths from that directory.
        TestData.Folder002()
    End Sub

    ' Startup を起こし、続けて起動するなら主フォームを作って表示する
    Private Function Start(ByVal app As DranoRix.My.MyApplication, ByVal onPass As Action(Of DranoRix.frmPass)) As Boolean
        ' The lambda writes go on the UI thread, and Ui.Run returns only after the lambda
        ' finishes, so it is safe to read go afterwards.
        Dim go As Boolean
        Ui.Run(Sub()
                   ' The handler must be armed before OnStartup, because the password form is
                   ' shown modally inside OnStartup and only the timer's ticks during that modal
                   ' loop can answer it.
                   Ui.WhenShown(onPass)
                   ' OnStartup is protected, so it is called by reflection with an empty argument
                   ' list; its Boolean result says whether startup goes on to create the main
                   ' form.
                   go = CBool(GetType(WindowsFormsApplicationBase).GetMethod("OnStartup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                              .Invoke(app, New Object() {New StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)(New String() {}))}))
               End Sub)
        Return go
    End Function

    Private Function Kido() As String
        Return CStr(Registry.CurrentUser.OpenSubKey(REG_KEY).GetValue("PosD"))
    End Function

    <Fact>
    Public Sub TrialStartCountsOneAndOpensTheMainWindow()
        Dim app As New DranoRix.My.MyApplication
        Dim title As String = Nothing
        ' The test cancels the license prompt and expects startup to continue as a trial.
        Assert.True(Start(app, Sub(f)
                                   title = f.Text
                                   f.btnCancel.PerformClick()
                               End Sub))
        ' A first start shows count 1 of the limit 15 in the title and stores "1" as the count.
        Assert.Equal("ライセンスキーの認証 : 1 / 15 回", title)
        Assert.Equal("1", Kido())

        Dim frm As DranoRix.frmMain = Nothing
        Ui.Run(Sub()
                   ' OnCreateMainForm and MainForm are protected, so both are reached by
                   ' reflection; Show plus Pump let the form's load handlers run before the
                   ' checks.
                   GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
                   frm = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app), DranoRix.frmMain)
                   frm.Show()
                   Ui.Pump()
               End Sub)
        ' Control state is read through Ui.Get because the form belongs to the UI thread.
        Assert.Equal(1, Ui.Get(Function() frm.DsPrintSetting1.tblPrintSetting.Count))
        Assert.True(Ui.Get(Function() frm.mnuKDInp.Enabled))
        ' The application path should be the temp data folder that the constructor made current.
        Assert.Equal(Directory.GetCurrentDirectory(), DranoRix.Module1.m_strAppPath)
        Ui.Run(Sub() frm.Dispose())
    End Sub

    <Fact>
    Public Sub StartPastTheTrialLimitEndsBeforeTheMainWindow()
        Dim cRg As New classRegist.clsRegist
        Assert.NotEmpty(cRg.SetKey1 & cRg.SetKey4)
        Assert.Equal(0, cRg.writeReg)
        ' Setting the count to the limit makes the next start exceed it: 15 + 1 = 16 > 15.
        cRg.wPsD = cRg.KidoKigen

        Dim messages As New List(Of String)
        Dim app As New DranoRix.My.MyApplication
        Assert.False(Start(app, Sub(f)
                                    ' The answer is armed before Cancel, so the expiry message box
                                    ' that follows is captured and closed with OK, and Start
                                    ' returns False.
                                    Ui.AnswerMessage(messages)
                                    f.btnCancel.PerformClick()
                                End Sub))
        Assert.Equal({"使用期限が過ぎています。"}, messages)
        ' The refused start leaves the count at the limit instead of raising it.
        Assert.Equal("15", Kido())
    End Sub

End Class
