' Plain stand-in for the web page renderer behind WebBrowser (Mono's has no engine here): it keeps
' the address it was sent to and shows the page's text.
Namespace Global.System.Windows.Forms
    Public Class WebBrowser
        Inherits TextBox

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            BackColor = Drawing.Color.White
        End Sub

        Public Property Url As Uri

        Public Sub Navigate(ByVal urlString As String)
            Url = New Uri(urlString)
            Text = Global.System.Text.RegularExpressions.Regex.Replace(Global.System.IO.File.ReadAllText(urlString), "<[^>]*>", "").Trim
        End Sub
    End Class
End Namespace
