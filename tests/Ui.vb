Imports System.Threading
Imports Microsoft.Win32

''' <summary>
''' What the tests share. The forms run on one thread of their own, as in the program: under Mono a
''' form gets its events on the thread that made it.
''' </summary>
Module Ui
    Private ReadOnly pump As Control = StartPump()

    Private Function StartPump() As Control
        Dim made As Control = Nothing
        Dim ready As New ManualResetEventSlim
        Dim formsThread As New Thread(Sub()
                                          made = New Control
                                          made.CreateControl()
                                          ready.Set()
                                          Application.Run()
                                      End Sub) With {.IsBackground = True}
        formsThread.Start()
        ready.Wait()
        Return made
    End Function

    ''' <summary>Runs the body on the forms' thread; one still running after a minute (a message box left open) fails.</summary>
    Sub OnUi(ByVal body As Action)
        Dim running As IAsyncResult = pump.BeginInvoke(body)
        Assert.True(running.AsyncWaitHandle.WaitOne(60000), "still running after a minute")
        pump.EndInvoke(running)
    End Sub

    ''' <summary>Lets the forms handle their events until the condition holds, ten seconds at most.</summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(10)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Assert.True(condition())
    End Sub

    ''' <summary>Removes the trial's dates, as on a machine where the program never ran.</summary>
    Function ClearTrial() As RegistryKey
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\mphost2")
        For Each name As String In {"dl1", "dl2", "dl3"}
            key.DeleteValue(name, False)
        Next
        Return key
    End Function

    ''' <summary>
    ''' Records the trial's dates (Nothing: none) as FrmActivation records them, then shows the
    ''' activation window as the program does, active, since its Go handlers hide the active form.
    ''' </summary>
    Function ShowActivation(Optional ByVal lastRun As Date? = Nothing, Optional ByVal installed As Date? = Nothing) As FrmActivation
        Dim activation As New FrmActivation
        Dim encrypted = Function(value As Date) FrmActivation.Encrypt(value.ToString, activation.passPhrase, activation.saltValue,
            activation.hashAlgorithm, activation.passwordIterations, activation.initVector, activation.keySize)
        Using key As RegistryKey = ClearTrial()
            If lastRun.HasValue Then key.SetValue("dl1", encrypted(lastRun.Value))
            If installed.HasValue Then key.SetValue("dl3", encrypted(installed.Value))
        End Using
        activation.Show()
        activation.Activate()
        WaitFor(Function() Form.ActiveForm Is activation)
        Return activation
    End Function
End Module
