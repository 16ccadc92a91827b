''' <summary>The Go buttons of FrmActivation: the language choice, the splash screen and the main window.</summary>
Public Class LanguageTests

    <Fact>
    Public Sub GermanAndGoSaveTheChoiceAndLeadThroughTheSplashToTheMainWindow()
        OnUi(Sub()
                 My.Forms.frmMain = Nothing
                 Dim activation As FrmActivation = ShowActivation()
                 activation.rdoGerman.Checked = True
                 activation.ChkBoxAlwaysShow.Checked = True
                 activation.btnGo.PerformClick()
                 Assert.Equal("GER", GetSetting("language"))
                 Assert.Equal("true", GetSetting("languageAlwaysShow"))
                 Assert.Equal("GER", language)
                 Assert.False(activation.Visible)
                 Assert.True(My.Forms.frmMain.Visible)
                 activation.Close()
                 Dim nextStart As FrmActivation = ShowActivation()
                 Assert.True(nextStart.rdoGerman.Checked)
                 Assert.True(nextStart.ChkBoxAlwaysShow.Checked)
                 nextStart.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub SpanishMexicoIsSaved()
        OnUi(Sub()
                 Dim activation As FrmActivation = ShowActivation()
                 activation.rdoSpaMX.Checked = True
                 activation.btnGo.PerformClick()
                 Assert.Equal("MX", GetSetting("language"))
                 Assert.Equal("MX", language)
                 activation.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub TrialGoShowsTheLanguagePanelUnlessSavedNotToAndThenGoesOnInTheSavedLanguage()
        OnUi(Sub()
                 SaveSetting("languageAlwaysShow", "true")
                 Dim shown As FrmActivation = ShowActivation()
                 shown.btnTry.PerformClick()
                 Assert.False(shown.Panel3.Visible)
                 Assert.True(shown.Panel5.Visible)
                 Assert.True(shown.Visible)
                 shown.Close()

                 SaveSetting("languageAlwaysShow", "false")
                 SaveSetting("language", "TUR")
                 language = ""
                 My.Forms.frmMain = Nothing
                 Dim skipped As FrmActivation = ShowActivation()
                 skipped.btnTry.PerformClick()
                 Assert.Equal("TUR", language)
                 Assert.False(skipped.Visible)
                 Assert.True(My.Forms.frmMain.Visible)
                 skipped.Close()
             End Sub)
    End Sub
End Class
