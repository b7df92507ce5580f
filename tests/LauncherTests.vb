''' <summary>
''' Drives the default LauncherForm and BrowserForm instances from My.Forms. The launcher must list
''' every provider's display label except None, select the first and leave the settings button
''' disabled. Picking the Venice label and clicking Launch must show the browser titled with that
''' label and its Provider set to Venice. The launcher is closed in Finally even when an assertion
''' fails. MatchEnum returns None for a display label.
''' </summary>
Public Class LauncherTests

    <Fact>
    Public Sub ListsEveryProviderButNoneAndSelectsTheFirst()
        Dim launcher = Global.BotBox.My.MyProject.Forms.LauncherForm
        launcher.Show()
        Try
            Assert.Equal({"ChatGPT", "Gemini", "Venice (Uncensored)"}, launcher.ProviderComboBox.Items.Cast(Of String)())
            Assert.Equal(0, launcher.ProviderComboBox.SelectedIndex)
            Assert.False(launcher.ProviderSettingsButton.Enabled)
        Finally
            launcher.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LaunchOpensTheBrowserOnTheChosenProvider()
        Dim launcher = Global.BotBox.My.MyProject.Forms.LauncherForm
        launcher.Show()
        Try
            launcher.ProviderComboBox.SelectedItem = "Venice (Uncensored)"
            launcher.LaunchButton.PerformClick()
            Dim browser = Global.BotBox.My.MyProject.Forms.BrowserForm
            Assert.True(browser.Visible)
            Assert.Equal("BotBox — Venice (Uncensored)", browser.Text)
            Assert.Equal(BrowserForm.ProviderType.Venice, browser.Provider)
            browser.Close()
        Finally
            launcher.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MatchEnumGivesNoneForANameNoMemberHas()
        Assert.Equal(BrowserForm.ProviderType.None, BrowserForm.MatchEnum("Venice (Uncensored)"))
    End Sub
End Class
