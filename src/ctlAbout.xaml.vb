Public Class ctlAbout

    Private Sub btnURL_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles btnURL.Click
        ' The address is looked up by resource key rather than written here.
        LaunchURLFromResource(Me, "urlApplication")
        e.Handled = True
    End Sub

    Private Sub btnUserGuides_Click(sender As Object, e As System.Windows.RoutedEventArgs) Handles btnUserGuides.Click
        LaunchURLFromResource(Me, "urlTP713UserGuide")
        e.Handled = True
    End Sub

End Class
