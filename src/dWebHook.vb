' Posts a message as a form field to the WebHook URL and shows success or failure in Main's
' dialog. WebHook must be set before SendMessage.
Imports System.Collections.Specialized
Imports System.Net
Imports Guna.UI2.WinForms
Public Class dWebHook
    Implements IDisposable

    Private ReadOnly client As WebClient
    Private Shared values As New NameValueCollection
    Public Property WebHook As String
    Public Sub New()
        client = New WebClient
    End Sub
    Public Sub SendMessage(ByVal msgSend As String)
        values.Add(a.d.뻫(), msgSend)
        Try
            ' UploadValues sends a form-encoded POST synchronously, so the caller waits; any
            ' exception shows the failure dialog instead.
            client.UploadValues(WebHook, values)
            Main.Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Main.Guna2MessageDialog1.Show(a.d.뽃())
        Catch ex As Exception
            Main.Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Main.Guna2MessageDialog1.Show(a.d.뼖())
        End Try
        ' Removed after either outcome, because values is Shared and would otherwise carry this
        ' message into the next call.
        values.Remove(a.d.뻫())
    End Sub
    Public Sub Dispose()
        client.Dispose()
    End Sub
    ''' <summary>
    ''' The explicit interface method disposes the same client as the public Dispose.
    ''' </summary>
    Private Sub IDisposable_Dispose() Implements IDisposable.Dispose
        client.Dispose()
    End Sub
End Class
