' Stands in for the Windows Forms WebBrowser (the Internet Explorer engine), which Mono can't drive: its Navigate
' sends nothing. Here Navigate asks the page from its server with an HTTP GET, in the background, as the real one does.
Namespace Global.System.Windows.Forms
    Public Class WebBrowser
        Inherits Control

        Public Sub Navigate(urlString As String)
            Call New Net.WebClient().DownloadStringAsync(New Uri(urlString))
        End Sub
    End Class
End Namespace
