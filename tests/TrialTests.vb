Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The trial check that FrmActivation's Load runs at every start.</summary>
Public Class TrialTests

    <Fact>
    Public Sub FirstStartRecordsTheDatesAndGivesTenDays()
        OnUi(Sub()
                 Dim activation As FrmActivation = ShowActivation()
                 Assert.Equal("You still have 10 days to use trial version software", activation.Label1.Text)
                 Assert.True(activation.btnTry.Enabled)
                 Using key As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\mphost2")
                     Assert.NotNull(key.GetValue("dl1"))
                     Assert.NotNull(key.GetValue("dl3"))
                 End Using
                 activation.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub LaterStartsCountDownFromTheInstallDate()
        OnUi(Sub()
                 Dim activation As FrmActivation = ShowActivation(installed:=Now.AddDays(-3))
                 Assert.EndsWith("still have 7 days to use trial version software", activation.Label1.Text)
                 Assert.True(activation.btnTry.Enabled)
                 activation.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub PastTenDaysTheTrialIsExpiredAndGoDisabled()
        OnUi(Sub()
                 Dim activation As FrmActivation = ShowActivation(installed:=Now.AddDays(-12))
                 Assert.Equal("Your trial version period expired for 3 days", activation.Label1.Text)
                 Assert.False(activation.btnTry.Enabled)
                 activation.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub AClockSetBackIsToldAndGoDisabled()
        OnUi(Sub()
                 Dim activation As FrmActivation = ShowActivation(lastRun:=Now.AddDays(2), installed:=Now.AddDays(-1))
                 Assert.Equal("You had modify windows date. Please change back to original windows date. Thanks.", activation.Label1.Text)
                 Assert.False(activation.btnTry.Enabled)
                 activation.Close()
             End Sub)
    End Sub
End Class
