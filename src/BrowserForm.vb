''' <summary>
''' Opens a chat site in WebBrowser1 chosen by Provider, which must be set before the form first
''' loads because only the Load handler navigates; None leaves the browser blank. MatchEnum maps an
''' exact, case-sensitive member name to ProviderType and gives None otherwise. IsUncensored is true
''' only for the exact string "Venice".
''' </summary>
Public Class BrowserForm

    Public Enum ProviderType
        None
        ChatGPT
        Gemini
        Venice
    End Enum

    Public Property Provider As ProviderType

    Public Shared Function IsUncensored(providerName As String) As Boolean
        Return providerName.Equals(ProviderType.Venice.ToString())
    End Function

    Public Shared Function MatchEnum(name As String) As ProviderType
        If [Enum].IsDefined(GetType(ProviderType), name) Then
            Return CType([Enum].Parse(GetType(ProviderType), name), ProviderType)
        End If
        Return ProviderType.None
    End Function

    Private Sub BrowserForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case Provider
            Case ProviderType.ChatGPT
                WebBrowser1.Navigate("https://chatgpt.com/")
            Case ProviderType.Gemini
                WebBrowser1.Navigate("https://gemini.google.com/")
            Case ProviderType.Venice
                WebBrowser1.Navigate("https://venice.ai/chat")
        End Select
    End Sub
End Class
