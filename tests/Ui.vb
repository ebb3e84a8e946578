Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms

' GUI テストの共通部品。画面はすべてひとつの UI スレッドで動かす (名前付きミューテックスの持ち主も
' このスレッド)。Application.Exit でメッセージ ループが終わると、同じスレッドで次のループを始める。
Public Module Ui

    ''' <summary>
    ''' m_lock guards m_host, m_gen and m_thread; m_ready is set while a loop is running; m_gen
    ''' counts the loops started; m_uncaught holds a UI-side exception until the next completed Run
    ''' rethrows it.
    ''' </summary>
    Private ReadOnly m_lock As New Object
    Private ReadOnly m_ready As New ManualResetEvent(False)
    Private m_host As Form
    Private m_gen As Integer
    Private m_thread As Thread
    Private m_uncaught As Exception

    Private Sub EnsureThread()
        SyncLock m_lock
            ' Under the lock only one UI thread is ever started, even if the first calls race.
            If m_thread IsNot Nothing Then Return
            ' 画面は起動コマンド (README) と同じく、Mono の旧式の自動拡大なしで作る
            Environment.SetEnvironmentVariable("MONO_MWF_SCALING", "disable")
            m_thread = New Thread(AddressOf Loops)
            ' A background thread does not keep the test process alive, and WinForms needs an STA
            ' thread.
            m_thread.IsBackground = True
            m_thread.SetApartmentState(ApartmentState.STA)
            m_thread.Start()
        End SyncLock
    End Sub

    Private Sub Loops()
        Do
            Dim host As New Form
            ' Reading Handle creates the window handle, so BeginInvoke works on a host form that
            ' is never shown.
            Dim h As IntPtr = host.Handle
            ' 画面のイベントで起きて画面側で捕まえなかった例外は、テストの失敗にする
            AddHandler Application.ThreadException, Sub(sender, e) m_uncaught = e.Exception
            SyncLock m_lock
                m_host = host
                m_gen += 1
            End SyncLock
            ' Run may post work only after the host is published; Application.Run without a form
            ' lasts until Application.Exit, and Reset makes callers wait for the next host.
            m_ready.Set()
            Application.Run()
            m_ready.Reset()
        Loop
    End Sub

    ' action を UI スレッドで実行する。例外はそのまま呼び出し側へ投げ直す。
    Public Sub Run(ByVal action As Action)
        EnsureThread()
        Do
            ' Run takes a snapshot of the current loop's generation and host, then posts the
            ' action to that host.
            m_ready.WaitOne()
            Dim gen As Integer
            Dim host As Form
            SyncLock m_lock
                gen = m_gen
                host = m_host
            End SyncLock
            Dim started As Boolean = False
            Dim err As ExceptionDispatchInfo = Nothing
            Dim done As New ManualResetEvent(False)
            Try
                ' started tells whether the posted action ran on this loop or was lost when the
                ' loop ended.
                host.BeginInvoke(New MethodInvoker(Sub()
                                                       started = True
                                                       Try
                                                           action()
                                                       Catch ex As Exception
                                                           err = ExceptionDispatchInfo.Capture(ex)
                                                       Finally
                                                           done.Set()
                                                       End Try
                                                   End Sub))
            Catch ex As Exception
                ' ループが終わったところ: 次のループを待つ
            End Try
            ' Polling goes on while the action has started or the loop is unchanged; if a new loop
            ' began before the action ran (gen 1, m_gen now 2), the outer loop posts it again to
            ' the new host.
            Do
                If done.WaitOne(100) Then
                    ' The action's own exception is rethrown first with its original stack; an
                    ' uncaught UI exception is cleared as it is rethrown, so it fails only one
                    ' call.
                    If err IsNot Nothing Then err.Throw()
                    If m_uncaught IsNot Nothing Then
                        Dim ex As Exception = m_uncaught
                        m_uncaught = Nothing
                        ExceptionDispatchInfo.Capture(ex).Throw()
                    End If
                    Return
                End If
            Loop While started OrElse gen = m_gen
        Loop
    End Sub

    ' UI スレッドで値を求める
    Public Function [Get](Of T)(ByVal f As Func(Of T)) As T
        Dim r As T = Nothing
        ' r is written on the UI thread and read only after Run has returned.
        Run(Sub() r = f())
        Return r
    End Function

    ' 表示中の、条件に合うフォームが現れたら action を実行する (モーダル ダイアログやメッセージ ボックスの操作)。
    ' UI スレッドから呼ぶ。
    Public Sub WhenShown(ByVal match As Func(Of Form, Boolean), ByVal action As Action(Of Form))
        ' A WinForms timer ticks on the UI thread's message loop, inside modal loops too, which is
        ' why this must be called from the UI thread.
        Dim tm As New Windows.Forms.Timer()
        tm.Interval = 100
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms
                                    If f.Visible AndAlso match(f) Then
                                        ' The timer is stopped and disposed before the action
                                        ' runs, so the handler fires once even if the action opens
                                        ' a nested modal loop that keeps pumping ticks.
                                        tm.Stop()
                                        tm.Dispose()
                                        ' 表示直後のイベントを済ませてから操作する。失敗したら画面を閉じて、テストの失敗にする
                                        Pump(200)
                                        Try
                                            action(f)
                                        Catch ex As Exception
                                            m_uncaught = ex
                                            ' Closing the form ends its modal loop, so a failed
                                            ' action does not leave the test hanging.
                                            f.Close()
                                        End Try
                                        Return
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub

    Public Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        WhenShown(Function(f) TypeOf f Is T, Sub(f) action(CType(f, T)))
    End Sub

    ' 次のメッセージ ボックスの文を messages に加え、result で閉じる
    Public Sub AnswerMessage(ByVal messages As List(Of String), Optional ByVal result As DialogResult = DialogResult.OK)
        ' The message box form is matched by type name rather than by type, and its text is read
        ' from a non-public field; setting DialogResult on a modal form closes it.
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm",
                  Sub(f)
                      messages.Add(MessageText(f))
                      f.DialogResult = result
                  End Sub)
    End Sub

    Public Function MessageText(ByVal f As Form) As String
        Return CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
    End Function

    ' 画面の処理を進める (UI スレッドから呼ぶ)
    Public Sub Pump(Optional ByVal ms As Integer = 200)
        ' The loop handles pending events about every 10 ms for at least ms milliseconds, so the
        ' default of 200 gives roughly 20 passes.
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ' f がアクティブ (Form.ActiveForm) になるまで待つ (UI スレッドから呼ぶ)
    Public Sub Activate(ByVal f As Form)
        ' It gives up after 10 seconds without signalling whether f became active.
        Dim until As Date = Now.AddSeconds(10)
        Do While Form.ActiveForm IsNot f AndAlso Now < until
            f.Activate()
            Pump(100)
        Loop
    End Sub

End Module
