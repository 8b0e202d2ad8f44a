Imports System.Windows

''' <summary>
''' Interaction logic for MainWindowContent.xaml
''' </summary>
Partial Public Class MainWindowContent

    Private WithEvents ApplicationSettings1 As ApplicationSettings
    Public Event StartDragMove(ByVal sender As Object)

    ''' <summary>
    ''' DragMove throws unless the left button is held, hence the check.
    ''' </summary>
    Private Sub TitleBar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles TitleBar.MouseDown
        If e.LeftButton = Input.MouseButtonState.Pressed Then
            RaiseEvent StartDragMove(Me)
        End If
    End Sub
    Public Sub ShowSettingsWindow()
        ' A new dialog is built each time because a closed WPF window cannot be shown again.
        ApplicationSettings1 = New ApplicationSettings
        ApplicationSettings1.Owner = Application.Current.MainWindow
        ApplicationSettings1.ShowDialog()
    End Sub

End Class
