' A labelled title/value pair that tells its host which animation to play. Mouse entry or gaining
' focus raises ShowAnimation with the stored Animation value. Mouse exit or losing focus raises it
' with None. Title reads and writes lblTitle directly, and Gestures only writes lblValue, so the
' control keeps no copy of either text.
Partial Public Class ctlTitleValuePair
#Region "Events"
    Public Event ShowAnimation(ByVal sender As Object, ByVal e As ctlAnimation.eAnimation)
#End Region

#Region "Private Variables"
    Private myAnimation As ctlAnimation.eAnimation
#End Region

#Region "Public Properties"
    Public Property Animation() As ctlAnimation.eAnimation
        Get
            Return myAnimation
        End Get
        Set(ByVal value As ctlAnimation.eAnimation)
            myAnimation = value
        End Set
    End Property

    Public Property Title() As String
        Get
            ' Content is Nothing until a title is set, so Nothing is returned then.
            Return lblTitle.Content?.ToString()
        End Get
        Set(ByVal value As String)
            lblTitle.Content = value
        End Set
    End Property

    ''' <summary>
    ''' The text goes straight into lblValue and cannot be read back through this property.
    ''' </summary>
    Public WriteOnly Property Gestures() As String
        Set(ByVal value As String)
            lblValue.Content = value
        End Set
    End Property
#End Region

    ' Events
    Private Sub ctlTitleValuePair_MouseEnter(ByVal sender As System.Object, ByVal e As System.Windows.Input.MouseEventArgs) Handles Me.MouseEnter
        RaiseEvent ShowAnimation(Me, myAnimation)
    End Sub

    ''' <summary>
    ''' Sending None lets the host clear the animation. Mouse and focus events are handled
    ''' independently, so moving the pointer away clears the animation even while the control still
    ''' has focus.
    ''' </summary>
    Private Sub ctlTitleValuePair_MouseLeave(ByVal sender As System.Object, ByVal e As System.Windows.Input.MouseEventArgs) Handles Me.MouseLeave
        RaiseEvent ShowAnimation(Me, ctlAnimation.eAnimation.None)
    End Sub

    Private Sub ctlTitleValuePair_GotFocus(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.GotFocus
        RaiseEvent ShowAnimation(Me, myAnimation)
    End Sub

    Private Sub ctlTitleValuePair_LostFocus(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles Me.LostFocus
        RaiseEvent ShowAnimation(Me, ctlAnimation.eAnimation.None)
    End Sub
End Class
