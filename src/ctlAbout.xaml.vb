Public Class ctlAbout

    ''' <summary>
    ''' The labels show the title, version and copyright of the program's own assembly.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Dim info = CType(Application.Current, Application).Info
        lblTitle.Content = info.Title
        lblVersion.Content = "Version " & info.Version.ToString
        lblCopyright.Content = info.Copyright
    End Sub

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
