' Gesture-pad control that forwards each child animation request as ShowAnimation with itself as
' sender, so a host handles only this control.
Imports System.Windows.Controls
Imports System.Windows.Input

Public Class ctlGP3FingerGestures

    Public Event ShowAnimation(ByVal sender As Object, ByVal e As ctlAnimation.eAnimation)

    Private Sub AnimationStart(ByVal sender As Object, ByVal e As ctlAnimation.eAnimation)
        RaiseEvent ShowAnimation(Me, e)
    End Sub

    Private Sub TitleValuePairClicked(sender As Object, e As MouseButtonEventArgs)

    End Sub

    Private Sub TitleValuePairKeyUp(sender As Object, e As KeyEventArgs)

    End Sub

End Class
