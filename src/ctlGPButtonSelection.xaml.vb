''' <summary>
''' A button-selection panel whose download and control-panel tiles open outside targets through
''' shared helpers. ShowAnimation lets the host page change its animation.
''' </summary>
Public Class ctlGPButtonSelection
    Public Event ShowAnimation(ByVal sender As Object, ByVal e As ctlAnimation.eAnimation)

    Private Sub AnimationStart(ByVal sender As Object, ByVal e As ctlAnimation.eAnimation)
        RaiseEvent ShowAnimation(Me, e)
    End Sub




    Private Sub TitleValuePairClicked(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs)

    End Sub

    Private Sub TitleValuePairKeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Input.KeyEventArgs)

    End Sub

    Private Sub ctlDownload1_Click(sender As Object) Handles ctlDownload1.Click
        ' The address is looked up by resource key, not written here.
        LaunchURLFromResource(Me, "urlTP713Agent")
    End Sub

    Private Sub ctlCPanel1_Click(sender As Object) Handles ctlCPanel1.Click
        LaunchControlPanel()
    End Sub

End Class
