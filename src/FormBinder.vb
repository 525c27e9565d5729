''' <summary>
''' Watches the clipboard for the form it is bound to and pushes each new text to the form's
''' refresh handler, as a StatusEventArgs whose message is the text. Text already on the
''' clipboard when the watch starts is not pushed. The watch ends when the form is disposed.
''' </summary>
Public Class FormBinder

    Private ReadOnly boundForm As Form
    Private WithEvents watchTimer As New System.Windows.Forms.Timer
    Private refreshHandler As GarvetecEventHandler
    Private lastText As String

    Public Sub New(ByVal form As Form)
        boundForm = form
        watchTimer.Interval = 500
        AddHandler boundForm.Disposed, AddressOf BoundForm_Disposed
    End Sub

    ''' <summary>
    ''' Sets the handler that receives the pushed text and starts the watch.
    ''' </summary>
    Public Sub SetRefreshHandler(ByVal handler As GarvetecEventHandler)
        refreshHandler = handler
        watchTimer.Start()
    End Sub

    Private Sub watchTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles watchTimer.Tick
        Dim text As String
        Try
            text = Clipboard.GetText()
        Catch ex As System.Runtime.InteropServices.ExternalException
            ' Another program holds the clipboard; the next tick looks again.
            Exit Sub
        End Try
        If lastText Is Nothing Then
            lastText = text
        ElseIf text <> lastText Then
            ' Kept before the push, so a later tick during a long import sees this text as old.
            lastText = text
            If text <> String.Empty Then
                Refresh(text)
            End If
        End If
    End Sub

    Private Sub Refresh(ByVal text As String)
        refreshHandler(boundForm, New StatusEventArgs(text))
    End Sub

    Private Sub BoundForm_Disposed(ByVal sender As Object, ByVal e As EventArgs)
        watchTimer.Dispose()
    End Sub
End Class
