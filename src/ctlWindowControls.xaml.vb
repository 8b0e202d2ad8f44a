' A window-chrome button that shows one of four glyphs (close, maximize, minimize, settings),
' picked by windowControlType. It recolours that glyph from named brush resources on mouse enter,
' press and leave, and fades itself while disabled. It raises Click on mouse release, or on a key
' release that KeyTest accepts. Assigning windowControlType calls ShowControls, so the visible
' glyph always follows the last type set. The three colouring handlers share the same per-type
' targets, so a new type needs a case in each.
Imports System.Windows
Imports System.Windows.Shapes

Partial Public Class ctlWindowControls
#Region "Events"
    Public Event Click(ByVal sender As Object)
#End Region

#Region "Enums"
    Public Enum ewindowControlType
        windowClose
        windowMax
        windowMin
        windowSettings
    End Enum
#End Region

#Region "Private Variables"
    ''' <summary>
    ''' Defaults to windowClose, the first enum member. ShowControls runs only from the setter, so
    ''' until the property is assigned, glyph visibility is whatever the markup sets.
    ''' </summary>
    Private _windowControlType As ewindowControlType
#End Region

#Region "Public Properties"
    Public Property windowControlType() As ewindowControlType
        Get
            Return _windowControlType
        End Get
        Set(ByVal value As ewindowControlType)
            _windowControlType = value
            ShowControls()
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Exactly one comparison is True, so one glyph is shown and three are hidden. For windowMin,
    ''' only windowMin becomes Visible.
    ''' </summary>
    Private Sub ShowControls()
        Me.windowClose.Visibility = BooleanToVisibility(_windowControlType = ewindowControlType.windowClose)
        Me.windowMax.Visibility = BooleanToVisibility(_windowControlType = ewindowControlType.windowMax)
        Me.windowMin.Visibility = BooleanToVisibility(_windowControlType = ewindowControlType.windowMin)
        Me.windowSettings.Visibility = BooleanToVisibility(_windowControlType = ewindowControlType.windowSettings)
    End Sub

    Private Function BooleanToVisibility(ByVal Value1 As Boolean) As Visibility
        If Value1 Then
            Return System.Windows.Visibility.Visible
        End If
        ' Hidden rather than Collapsed keeps the unselected glyphs in layout, so they still
        ' reserve their space.
        Return System.Windows.Visibility.Hidden
    End Function

    ''' <summary>
    ''' Disabled controls drop to 0.2 opacity for a faded look, and re-enabling restores full
    ''' opacity.
    ''' </summary>
    Private Sub ctlWindowControls_IsEnabledChanged(ByVal sender As Object, ByVal e As System.Windows.DependencyPropertyChangedEventArgs) Handles Me.IsEnabledChanged
        If Me.IsEnabled Then
            Me.Opacity = 1
        Else
            Me.Opacity = 0.2
        End If
    End Sub

    ''' <summary>
    ''' Any mouse button released over the control raises Click, with the control itself as sender.
    ''' </summary>
    Private Sub ctlWindowControls_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles Me.MouseUp
        RaiseEvent Click(Me)
    End Sub

    ''' <summary>
    ''' The brush is set by resource reference, so a redefined "solidDefaultBlue" resource is picked
    ''' up. Close is drawn as two lines, so both get the stroke, and settings is a Path, so its Fill
    ''' changes instead of a stroke.
    ''' </summary>
    Private Sub ctlWindowControls_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Input.MouseEventArgs) Handles Me.MouseDown
        Select Case _windowControlType
            Case ewindowControlType.windowClose
                Me.line1.SetResourceReference(Line.StrokeProperty, "solidDefaultBlue")
                Me.line2.SetResourceReference(Line.StrokeProperty, "solidDefaultBlue")
            Case ewindowControlType.windowMax
                Me.windowMax.SetResourceReference(Rectangle.StrokeProperty, "solidDefaultBlue")
            Case ewindowControlType.windowMin
                Me.windowMin.SetResourceReference(Line.StrokeProperty, "solidDefaultBlue")
            Case ewindowControlType.windowSettings
                Me.windowSettingsPath.SetResourceReference(Path.FillProperty, "solidDefaultBlue")
        End Select
    End Sub

    ''' <summary>
    ''' Hover brush, applied to the same per-type targets as on mouse press.
    ''' </summary>
    Private Sub ctlWindowControls_MouseEnter(ByVal sender As System.Object, ByVal e As System.Windows.Input.MouseEventArgs) Handles Me.MouseEnter
        Select Case _windowControlType
            Case ewindowControlType.windowClose
                Me.line1.SetResourceReference(Line.StrokeProperty, "solidWindowControlsHover")
                Me.line2.SetResourceReference(Line.StrokeProperty, "solidWindowControlsHover")
            Case ewindowControlType.windowMax
                Me.windowMax.SetResourceReference(Rectangle.StrokeProperty, "solidWindowControlsHover")
            Case ewindowControlType.windowMin
                Me.windowMin.SetResourceReference(Line.StrokeProperty, "solidWindowControlsHover")
            Case ewindowControlType.windowSettings
                Me.windowSettingsPath.SetResourceReference(Path.FillProperty, "solidWindowControlsHover")
        End Select
    End Sub

    ''' <summary>
    ''' MouseUp does not reset the brush, so after a click the pressed colour stays until the
    ''' pointer leaves and this handler restores the normal brush.
    ''' </summary>
    Private Sub ctlWindowControls_MouseLeave(ByVal sender As System.Object, ByVal e As System.Windows.Input.MouseEventArgs) Handles Me.MouseLeave
        Select Case _windowControlType
            Case ewindowControlType.windowClose
                Me.line1.SetResourceReference(Line.StrokeProperty, "solidWindowControlsNormal")
                Me.line2.SetResourceReference(Line.StrokeProperty, "solidWindowControlsNormal")
            Case ewindowControlType.windowMax
                Me.windowMax.SetResourceReference(Rectangle.StrokeProperty, "solidWindowControlsNormal")
            Case ewindowControlType.windowMin
                Me.windowMin.SetResourceReference(Line.StrokeProperty, "solidWindowControlsNormal")
            Case ewindowControlType.windowSettings
                Me.windowSettingsPath.SetResourceReference(Path.FillProperty, "solidWindowControlsNormal")
        End Select
    End Sub

    ''' <summary>
    ''' Keyboard activation fires on key release, only for keys KeyTest accepts, and raises the same
    ''' Click as the mouse.
    ''' </summary>
    Private Sub ctlWindowControls_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Input.KeyEventArgs) Handles Me.KeyUp
        If KeyTest(e) Then
            RaiseEvent Click(Me)
        End If
    End Sub

End Class
