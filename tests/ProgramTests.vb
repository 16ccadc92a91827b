''' <summary>
''' The built program, started as the README starts it and used as a user uses it: its windows found
''' and its keys pressed with xdotool, since Exit and the main window's close end the whole process.
''' </summary>
Public Class ProgramTests
    Implements IDisposable

    Private Const ActivationTitle As String = "^Matrix\+ TRIZ Conflict Resolution Software \(TRIAL VERSION\)$"
    Private program As Process

    Private Shared Function Xdotool(ByVal arguments As String) As String()
        Dim info As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using tool As Process = Process.Start(info)
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output.Split({ChrW(10)}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    ''' <summary>Brings the window to the front and types the keys into it.</summary>
    Private Shared Sub Press(ByVal window As String, ByVal keys As String)
        Xdotool("windowactivate --sync " & window & " key --delay 200 " & keys)
    End Sub

    ''' <summary>The shown window of this title that is not among those before, waited for up to 30 seconds.</summary>
    Private Shared Function NewWindow(ByVal title As String, ByVal before As String()) As String
        Dim until As Date = Now.AddSeconds(30)
        Do
            Dim found As String = Xdotool("search --onlyvisible --name """ & title & """").Except(before).FirstOrDefault()
            If found IsNot Nothing OrElse Now > until Then Return found
            Threading.Thread.Sleep(200)
        Loop
    End Function

    ''' <summary>Starts the program on an unused trial and returns its activation window.</summary>
    Private Function StartProgram() As String
        ClearTrial().Close()
        Dim before As String() = Xdotool("search --name """ & ActivationTitle & """")
        program = Process.Start(ProgramStart("MatrixV3.exe"))
        Return NewWindow(ActivationTitle, before)
    End Function

    ''' <summary>The program's start as the README gives it, with these arguments.</summary>
    Private Shared Function ProgramStart(ByVal arguments As String) As ProcessStartInfo
        Dim info As New ProcessStartInfo("mono", arguments) With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Return info
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not program.HasExited Then program.Kill()
    End Sub

    <Fact>
    Public Sub StartShowsTheActivationWindow()
        Assert.NotNull(StartProgram())
    End Sub

    <Fact>
    Public Sub TheUninstallSwitchAsksWindowsInstallerAndEnds()
        Dim info As ProcessStartInfo = ProgramStart("MatrixV3.exe /u={1234-ABCD}")
        info.RedirectStandardOutput = True
        program = Process.Start(info)
        Assert.True(program.WaitForExit(30000))
        Assert.Equal(0, program.ExitCode)
        Assert.Contains("/x {1234-ABCD}", program.StandardOutput.ReadToEnd())
    End Sub

    <Fact>
    Public Sub ExitAsksAndEndsTheProgramOnlyOnYes()
        Dim activation As String = StartProgram()
        ' The focus starts on Exit; in the question Yes comes first and No after it.
        Press(activation, "Return")
        Press(NewWindow("^MatrixPlus \+$", {}), "Tab Return")
        Assert.False(program.WaitForExit(3000))
        Assert.Contains(activation, Xdotool("search --onlyvisible --name """ & ActivationTitle & """"))
        Press(activation, "Return")
        Press(NewWindow("^MatrixPlus \+$", {}), "Return")
        Assert.True(program.WaitForExit(10000))
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgram()
        SaveSetting("languageAlwaysShow", "false")
        Dim before As String() = Xdotool("search --name ""^Matrix\+$""")
        ' Go on the trial panel, next after Exit, goes straight on to the splash screen.
        Press(StartProgram(), "Tab Return")
        Press(NewWindow("^Matrix\+$", before), "alt+F4")
        Assert.True(program.WaitForExit(10000))
    End Sub
End Class
