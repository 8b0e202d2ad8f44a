Imports System.Windows.Controls
Imports System.Windows.Input

Public Class ctlGP2FingerGestures

    Public Event ShowAnimation(ByVal sender As Object, ByVal e As ctlAnimation.eAnimation)

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Re-raises a child's animation request with this panel as sender, so listeners see the panel
    ''' rather than whichever inner control asked.
    ''' </summary>
    Private Sub AnimationStart(ByVal sender As Object, ByVal e As ctlAnimation.eAnimation)
        RaiseEvent ShowAnimation(Me, e)
    End Sub

    Private Sub TitleValuePairClicked(sender As Object, e As MouseButtonEventArgs)

    End Sub

    Private Sub TitleValuePairKeyUp(sender As Object, e As KeyEventArgs)

    End Sub

End Class
