' Stand-in for the WebKit browser control (WebKit.WebKitBrowser), which no package registry serves
' and which needs a native Windows engine. It renders no page: it keeps the back/forward history,
' completes each navigation on the message loop as a page load does, and paints the loaded address
' as plain text. It runs no page script, so it never raises NewWindowRequest itself.

Public Class NewWindowRequestEventArgs
    Inherits EventArgs

    Public ReadOnly Property Url As String

    Public Sub New(url As String)
        Me.Url = url
    End Sub
End Class

Public Class WebKitBrowser
    Inherits Control

    Private ReadOnly history As New List(Of Uri)
    Private position As Integer = -1
    Private pending As Action

    Public Property Url As Uri

    Public Event Navigated As WebBrowserNavigatedEventHandler
    Public Event NewWindowRequest As EventHandler(Of NewWindowRequestEventArgs)

    ''' <summary>
    ''' Loads an absolute address as a new history entry, dropping the forward part; anything else
    ''' loads nothing.
    ''' </summary>
    Public Sub Navigate(url As String)
        Dim target As Uri = Nothing
        If Uri.TryCreate(url, UriKind.Absolute, target) Then Load(target, -1)
    End Sub

    Public Sub GoBack()
        If position > 0 Then Load(history(position - 1), position - 1)
    End Sub

    Public Sub GoForward()
        If position < history.Count - 1 Then Load(history(position + 1), position + 1)
    End Sub

    Public Sub Reload()
        If position >= 0 Then Load(history(position), position)
    End Sub

    ''' <summary>
    ''' Drops the load that has not completed yet.
    ''' </summary>
    Public Sub [Stop]()
        pending = Nothing
    End Sub

    ''' <summary>
    ''' Completes on the message loop unless a newer load or Stop comes first. An index of -1 adds
    ''' a new entry after the current one.
    ''' </summary>
    Private Sub Load(target As Uri, index As Integer)
        Dim complete As Action = Nothing
        complete = Sub()
                       If pending IsNot complete Then Return
                       pending = Nothing
                       If index < 0 Then
                           history.RemoveRange(position + 1, history.Count - position - 1)
                           history.Add(target)
                           index = position + 1
                       End If
                       position = index
                       Url = target
                       Invalidate()
                       RaiseEvent Navigated(Me, New WebBrowserNavigatedEventArgs(target))
                   End Sub
        pending = complete
        BeginInvoke(complete)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        If Url IsNot Nothing Then TextRenderer.DrawText(e.Graphics, Url.AbsoluteUri, Font, New Drawing.Point(8, 8), ForeColor)
    End Sub
End Class
