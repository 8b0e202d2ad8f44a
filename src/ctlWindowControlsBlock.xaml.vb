' Caption buttons that turn each child click into an event on this block, leaving the actual
' window actions to whoever handles them.
Imports System.Windows
Imports System.Windows.Controls

Public Class ctlWindowControlsBlock

    Public Event WindowClose(ByVal sender As Object)
    Public Event WindowMin(ByVal sender As Object)
    Public Event WindowMax(ByVal sender As Object)
    Public Event ShowSettings(ByVal sender As Object)

    ''' <summary>
    ''' Write-only; True disables the maximise button and False enables it again.
    ''' </summary>
    WriteOnly Property Maximised As Boolean
        Set(value As Boolean)
            ctlWindowMax1.IsEnabled = Not value
        End Set
    End Property

    Private Sub ctlWindowClose1_Click(sender As Object) Handles ctlWindowClose1.Click
        RaiseEvent WindowClose(Me)
    End Sub

    Private Sub ctlWindowMin1_Click(sender As Object) Handles ctlWindowMin1.Click
        RaiseEvent WindowMin(Me)
    End Sub

    Private Sub ctlWindowSettings1_Click(sender As Object) Handles ctlWindowSettings1.Click
        RaiseEvent ShowSettings(Me)
    End Sub

    Private Sub ctlWindowMax1_Click(sender As Object) Handles ctlWindowMax1.Click
        ' Disabled before notifying; nothing in this class sets it back to False.
        Maximised = True
        RaiseEvent WindowMax(Me)
    End Sub

End Class
