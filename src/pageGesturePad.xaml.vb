''' <summary>
''' A gesture-pad page that swaps a content host between four panels chosen from a menu. A shared
''' animation control shows whatever animation any of those panels requests. The three
''' finger-gesture panels are built in code on first load and kept, so switching back to one reuses
''' the same instance. The button-selection panel comes from XAML. The last menu choice is held in
''' myMenuItem.
''' </summary>
Class pageGesturePad

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach to each panel's ShowAnimation when these
    ''' fields are assigned.
    ''' </summary>
    Private WithEvents ctlGP1FingerGestures1 As ctlGP1FingerGestures
    Private WithEvents ctlGP2FingerGestures1 As ctlGP2FingerGestures
    Private WithEvents ctlGP3FingerGestures1 As ctlGP3FingerGestures

    ''' <summary>
    ''' Loaded can fire again if this page is re-added to the visual tree, so these controls are
    ''' created only the first time. The button-selection page is not created here because the
    ''' XAML declares it as the initial content.
    ''' </summary>
    Private Sub pageGesturePad_Loaded(sender As Object, e As System.Windows.RoutedEventArgs) Handles MyBase.Loaded
        If ctlGP1FingerGestures1 IsNot Nothing Then Exit Sub
        ctlGP1FingerGestures1 = New ctlGP1FingerGestures
        ctlGP2FingerGestures1 = New ctlGP2FingerGestures
        ctlGP3FingerGestures1 = New ctlGP3FingerGestures

        myMenuItem = ctlMenu.eMenuItem.item1
    End Sub

    ''' <summary>
    ''' Starts at the first item, matching the initial content.
    ''' </summary>
    Private myMenuItem As ctlMenu.eMenuItem = ctlMenu.eMenuItem.item1
    Private Sub ctlMenu1_Click(sender As Object, e As ctlMenu.eMenuItem) Handles ctlMenu1.Click
        myMenuItem = e
        ShowPage(myMenuItem)
    End Sub

    Private Sub ShowPage(e As ctlMenu.eMenuItem)
        ' A value outside these four cases leaves the current content unchanged.
        Select Case e
            Case ctlMenu.eMenuItem.item1
                TransitionBoxPage.Content = ctlGPButtonSelection1
            Case ctlMenu.eMenuItem.item2
                TransitionBoxPage.Content = ctlGP1FingerGestures1

            Case ctlMenu.eMenuItem.item3
                TransitionBoxPage.Content = ctlGP2FingerGestures1

            Case ctlMenu.eMenuItem.item4
                TransitionBoxPage.Content = ctlGP3FingerGestures1


        End Select
    End Sub

    ''' <summary>
    ''' All four handlers pass the value through unchanged, so the latest request from any panel is
    ''' what plays.
    ''' </summary>
    Private Sub ctlGPButtonSelection_ShowAnimation(sender As Object, e As ctlAnimation.eAnimation) Handles ctlGPButtonSelection1.ShowAnimation
        ctlAnimation1.Animation = e
    End Sub
    Private Sub ctlGP1FingerGestures1_ShowAnimation(sender As Object, e As ctlAnimation.eAnimation) Handles ctlGP1FingerGestures1.ShowAnimation
        ctlAnimation1.Animation = e
    End Sub

    Private Sub ctlGP2FingerGestures1_ShowAnimation(sender As Object, e As ctlAnimation.eAnimation) Handles ctlGP2FingerGestures1.ShowAnimation
        ctlAnimation1.Animation = e
    End Sub

    Private Sub ctlGP3FingerGestures1_ShowAnimation(sender As Object, e As ctlAnimation.eAnimation) Handles ctlGP3FingerGestures1.ShowAnimation
        ctlAnimation1.Animation = e
    End Sub

End Class
