' Code-behind for a WPF view whose header menu chooses the page shown in a transition box and
' whose title button asks the host to go home. Menu clicks arrive as integers, are cast to the
' menu enum and stored through MenuItem, which swaps the content and writes the selection back to
' the header menu.
Imports System.Windows
Imports System.Windows.Controls

Public Class AppDevice2

    Public Event ViewPairing(ByVal sender As Object, ByVal e As MainWindow.eDevice)
    Public Event GoHome(ByVal sender As Object)

#Region " Menu Control Events & Properties"

    Private myMenuItem As ctlMenu.eMenuItem
    Private Sub ctlHeaderMenu1_Click(ByVal sender As Object, ByVal e As Integer) Handles ctlHeaderMenu1.Click
        MenuItem = CType(e, ctlMenu.eMenuItem)
    End Sub

    Private Property MenuItem As ctlMenu.eMenuItem
        Get
            Return myMenuItem
        End Get
        Set(value As ctlMenu.eMenuItem)
            myMenuItem = value
            'Select Case the menu item selected
            Select Case myMenuItem
                Case ctlMenu.eMenuItem.item1
                    TransitionBoxPage.Content = pageGesturePad1
            End Select
            ' Runs for every value, including ones the Select Case does not handle, so the
            ' header's SelectedItem always matches the stored item.
            ctlHeaderMenu1.SelectedItem = CInt(myMenuItem)
        End Set
    End Property

#End Region

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        myMenuItem = ctlMenu.eMenuItem.item1
    End Sub

    Private Sub btnTitle_Click(sender As Object, e As RoutedEventArgs) Handles btnTitle.Click
        RaiseEvent GoHome(Me)
    End Sub

End Class
