' Shows the settings content in a window placed and sized from the shared gMainWindowLocation and
' gMainWindowSize, and closes that window on Escape or on the content's Close event.
Imports System.Windows.Input
Public Class ApplicationSettings

    '//Load Window in last used location
    Private Sub ApplicationSettings_Initialized(sender As Object, e As System.EventArgs) Handles Me.Initialized
        '// Set the size/position of the window
        Left = gMainWindowLocation.X
        Top = gMainWindowLocation.Y
        Me.Width = gMainWindowSize.X
        Me.Height = gMainWindowSize.Y
    End Sub

    Private Sub ApplicationSettings_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.Key
            Case Key.Escape
                ' Escape is marked handled so no other handler acts on it.
                e.Handled = True
                Me.Close()
        End Select
    End Sub

    Private Sub ApplicationSettingsContent1_Close(sender As Object) Handles ApplicationSettingsContent1.Close
        Me.Close()
    End Sub
End Class
