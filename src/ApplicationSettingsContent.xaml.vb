' Header menu clicks set Page, which fills the transition control; the close button or a mouse-up
' on the background raises Close so the owning window can close.
Imports Transitionals.Transitions
Public Class ApplicationSettingsContent

    Public Event Close(ByVal sender As Object)

    Private myPage As Integer
    Public Property Page As Integer
        Get
            Return myPage
        End Get
        Set(ByVal value As Integer)
            myPage = value
            ' Any value, repeated or not, loads a fresh ctlAbout.
            TransitionMain.Content = New ctlAbout
        End Set
    End Property

    Private Sub ctlWindowClose1_Click(sender As Object) Handles ctlWindowClose1.Click
        RaiseEvent Close(Me)
    End Sub

    Private Sub RectangleBackground_MouseUp(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles RectangleBackground.MouseUp
        RaiseEvent Close(Me)
    End Sub

    Private Sub ctlHeaderMenu1_Click(sender As Object, e As Integer) Handles ctlHeaderMenu1.Click
        Page = e
    End Sub
End Class
