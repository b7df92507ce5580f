Public Class LauncherForm

    Private Sub LauncherForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProviderSettingsButton.Enabled = False
        For Each provider As BrowserForm.ProviderType In [Enum].GetValues(GetType(BrowserForm.ProviderType))
            Dim providerName As String = provider.ToString()
            ' Only the "None" member is left out. Uncensored providers get a visible suffix, and
            ' LaunchButton_Click strips it off again before matching.
            If Not providerName.Equals("None") Then
                If BrowserForm.IsUncensored(providerName) Then
                    providerName += " (Uncensored)"
                End If
                ProviderComboBox.Items.Add(providerName)
            End If
        Next
        ' Preselects the first listed provider; this throws if the enum has no member other than
        ' None.
        ProviderComboBox.SelectedItem = ProviderComboBox.Items(0)
    End Sub

    Private Sub LaunchButton_Click(sender As Object, e As EventArgs) Handles LaunchButton.Click
        BrowserForm.Text = "BotBox — " + ProviderComboBox.Text
        ' Removing the suffix turns the displayed text back into the plain enum member name that
        ' MatchEnum receives.
        BrowserForm.Provider = BrowserForm.MatchEnum(ProviderComboBox.Text.Replace(" (Uncensored)", ""))
        BrowserForm.Show()
    End Sub
End Class
