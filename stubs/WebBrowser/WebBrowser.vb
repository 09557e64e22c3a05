' Stand-in for the browser engine that Mono's System.Windows.Forms.WebBrowser lacks on Debian (its
' ReadyState never leaves Uninitialized). In the global namespace, so the program's New WebBrowser
' binds to it: it fetches the page over HTTP, through the machine's proxy settings, and holds its text.
Imports System.Windows.Forms

Public Class WebBrowser
    Inherits System.ComponentModel.Component
    Private _readyState As WebBrowserReadyState = WebBrowserReadyState.Uninitialized
    Private _documentText As String = ""

    ''' <summary>Loading until the page has arrived (or failed), then Complete.</summary>
    Public ReadOnly Property ReadyState() As WebBrowserReadyState
        Get
            Return _readyState
        End Get
    End Property

    Public ReadOnly Property DocumentText() As String
        Get
            Return _documentText
        End Get
    End Property

    Public Sub Navigate(ByVal url As String)
        _documentText = ""
        If url = "about:blank" Then
            _readyState = WebBrowserReadyState.Complete
            Return
        End If
        _readyState = WebBrowserReadyState.Loading
        Dim client As New Net.WebClient()
        AddHandler client.DownloadStringCompleted,
            Sub(sender, e)
                ' A page that cannot be had shows its error, as a browser's error page does.
                _documentText = If(e.Error Is Nothing, e.Result, e.Error.Message)
                _readyState = WebBrowserReadyState.Complete
            End Sub
        client.DownloadStringAsync(New Uri(url))
    End Sub
End Class
