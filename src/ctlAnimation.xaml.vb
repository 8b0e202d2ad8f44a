' User control that plays a pair of demo animations: a gesture in TransitionAnimation1 and its
' result in TransitionAnimation2. Callers set Animation or Device. Each setter stores its value in
' a field and then calls ShowAnimation with the stored animation. ShowAnimation maps that
' eAnimation value to a fresh pair of control instances. The constructor shows None, so both hosts
' hold the placeholder controls before either property is set.
Imports System.Resources
Imports Transitionals
Imports System.Windows.Markup

Partial Public Class ctlAnimation

    ''' <summary>
    ''' Backing field for Device, starting at gesturepad. ShowAnimation's only parameter is the
    ''' animation, so changing the device replays the current pair unchanged.
    ''' </summary>
    Private myDevice As MainWindow.eDevice = MainWindow.eDevice.gesturepad
    ''' <summary>
    ''' Backing field for Animation, starting at None. It is kept because Animation has no getter,
    ''' and the Device setter needs the current choice to redisplay it.
    ''' </summary>
    Private myAnimation As eAnimation = ctlAnimation.eAnimation.None
    ''' <summary>
    ''' Values are grouped by hundreds with gaps between them. Any integer can still be cast to this
    ''' type; for example, CType(214, eAnimation) matches no Case and shows the placeholders.
    ''' </summary>
    Enum eAnimation
        ''' <summary>
        ''' Zero is the default of an unassigned eAnimation and is what the constructor displays.
        ''' </summary>
        None = 0

        'Gesturepad
        Gesturepad_LeftHandedUse = 201
        Gesturepad_RightHandedUse = 202
        Gesturepad_TapToSelect = 203
        Gesturepad_MiddleClick = 204

        Gesturepad_1Finger_TopEdge = 210
        Gesturepad_1Finger_BottomEdge = 211
        Gesturepad_1Finger_LeftEdgeSwitch = 212
        Gesturepad_1Finger_RightEdge = 213

        Gesturepad_1Finger_LeftEdge = 220
        Gesturepad_1Finger_LeftEdge_AppCarousel = 221
        Gesturepad_1Finger_LeftEdge_WindowTransitions_Forward = 222

        Gesturepad_2Fingers_ScrollPan = 223
        Gesturepad_2Fingers_ScrollInertia = 224
        Gesturepad_2Fingers_PinchZoom = 225
        Gesturepad_2Fingers_Rotate = 226

        ''' <summary>
        ''' These three values share one gesture animation and differ only in the result shown:
        ''' ShowDesktopRestoreWindows, MaxWindows or AppSearch.
        ''' </summary>
        Gesturepad_2Fingers_UpSwipe = 230
        Gesturepad_2Fingers_UpSwipe2 = 231
        Gesturepad_2Fingers_UpSwipe3 = 232
        Gesturepad_2Fingers_DownSwipe = 240
        Gesturepad_2Fingers_RightSwipe = 241
        Gesturepad_2Fingers_LeftSwipe = 242

        Gesturepad_3Fingers_UpSwipe = 250
        Gesturepad_3Fingers_DownSwipe = 251
        Gesturepad_3Fingers_LeftSwipe = 252
        Gesturepad_3Fingers_RightSwipe = 253

        'Selection
        Selection_LeftClick = 300
        Selection_RightClick = 301
        Selection_Scroll = 302
        Selection_ScrollInertia = 303
        Selection_MiddleClick = 304

        'Edgeswipes
        EdgeSwipes_AppBar = 310
        EdgeSwipes_AppSwitching = 312
        EdgeSwipes_WindowsCharms = 313
        EdgeSwipes_RecentApps = 320
        EdgeSwipes_AppCarousel = 321

        'Window transitions
        WindowTransitions_Forward = 322
        WindowTransitions_Back = 323
        WindowTransitions_ZoomIn = 325
        WindowTransitions_Rotate = 326

        'Window Tasking
        WindowTransitions_ShowDesktopRestoreWindows = 330
        WindowTransitions_MaxWindows = 331
        WindowTransitions_AppSearch = 332
        WindowTransitions_MinWindows = 333

        '3 fingers
        WindowTransitions_WindowsStart = 351
        WindowTransitions_LockComputer = 352
        WindowTransitions_PageDown = 353
        WindowTransitions_PageUp = 354
        WindowTransitions_Settings = 355


    End Enum


    ''' <summary>
    ''' InitializeComponent must run first, because it creates TransitionAnimation1 and
    ''' TransitionAnimation2 from the XAML, and ShowAnimation writes to both.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ShowAnimation(myAnimation)
    End Sub


    ''' <summary>
    ''' Setting the device re-runs ShowAnimation with the stored animation, so both hosts get new
    ''' instances even when the animation is unchanged.
    ''' </summary>
    Public Property Device As MainWindow.eDevice
        Set(ByVal value As MainWindow.eDevice)
            myDevice = value
            ShowAnimation(myAnimation)
        End Set
        Get
            Return myDevice
        End Get
    End Property

    ''' <summary>
    ''' Write-only; every assignment, including a repeat of the current value, replaces both hosts'
    ''' content with newly constructed controls.
    ''' </summary>
    Public WriteOnly Property Animation As eAnimation
        Set(ByVal a As eAnimation)
            myAnimation = a
            ShowAnimation(myAnimation)
        End Set
    End Property

    ''' <summary>
    ''' Every branch assigns both hosts, so after the call the two panes always come from the same
    ''' case. Each call constructs new controls rather than reusing earlier ones.
    ''' </summary>
    Private Sub ShowAnimation(ByVal value As ctlAnimation.eAnimation)

        Select Case value

            ' Shows the two placeholder controls that the constructor also uses.
            Case ctlAnimation.eAnimation.None
                TransitionAnimation1.Content = New Gesturepad_None()
                TransitionAnimation2.Content = New Selection_None()

 
                '//gesturepad
            Case ctlAnimation.eAnimation.Gesturepad_LeftHandedUse
                ' Left-handed, right-handed and tap-to-select all pair with the same
                ' Selection_LeftClick result; only the gesture pane differs.
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_LeftHandedUse()
                TransitionAnimation2.Content = New WpfApplication2.Animations.Selection_LeftClick()

            Case ctlAnimation.eAnimation.Gesturepad_RightHandedUse
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_RightHandedUse()
                TransitionAnimation2.Content = New WpfApplication2.Animations.Selection_LeftClick()


            Case ctlAnimation.eAnimation.Gesturepad_MiddleClick
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_MiddleClick()
                TransitionAnimation2.Content = New WpfApplication2.Animations.Selection_MiddleClick()
                

            Case ctlAnimation.eAnimation.Gesturepad_RightHandedUse
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_RightHandedUse()
                TransitionAnimation2.Content = New WpfApplication2.Animations.Selection_LeftClick()


            Case ctlAnimation.eAnimation.Gesturepad_TapToSelect
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_TapToSelect()
                TransitionAnimation2.Content = New WpfApplication2.Animations.Selection_LeftClick()


                '//edges
            Case ctlAnimation.eAnimation.Gesturepad_1Finger_TopEdge
                ' Top and bottom edge swipes both show EdgeSwipes_AppBar; only the gesture pane
                ' tells them apart.
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_1Finger_TopEdge()
                TransitionAnimation2.Content = New WpfApplication2.Animations.EdgeSwipes_AppBar()

            Case ctlAnimation.eAnimation.Gesturepad_1Finger_BottomEdge
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_1Finger_BottomEdge()
                TransitionAnimation2.Content = New WpfApplication2.Animations.EdgeSwipes_AppBar()

            Case ctlAnimation.eAnimation.Gesturepad_1Finger_LeftEdgeSwitch
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_1Finger_LeftEdgeSwitch()
                TransitionAnimation2.Content = New WpfApplication2.Animations.EdgeSwipes_AppSwitching()

            Case ctlAnimation.eAnimation.Gesturepad_1Finger_RightEdge
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_1Finger_RightEdge()
                TransitionAnimation2.Content = New WpfApplication2.Animations.EdgeSwipes_WindowsCharms()

            Case ctlAnimation.eAnimation.Gesturepad_1Finger_LeftEdge_AppCarousel
                ' Reuses the LeftEdgeSwitch gesture animation from the case above, pairing it with
                ' AppCarousel instead of AppSwitching.
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_1Finger_LeftEdgeSwitch()
                TransitionAnimation2.Content = New WpfApplication2.Animations.EdgeSwipes_AppCarousel()

            Case ctlAnimation.eAnimation.Gesturepad_1Finger_LeftEdge_WindowTransitions_Forward
                ' Uses the Gesturepad_1Finger_LeftEdge gesture. The enum member of that name (220)
                ' has no Case of its own and falls to Case Else.
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_1Finger_LeftEdge()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_Forward()

                '//Scroll, pinch, rotate
            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_ScrollPan
                ' Scroll/pan pairs with Selection_Scroll, and the inertia variant below pairs with
                ' Selection_ScrollInertia.
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_2Fingers_Scroll()
                TransitionAnimation2.Content = New WpfApplication2.Animations.Selection_Scroll()

            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_PinchZoom
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_2Fingers_PinchZoom()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_ZoomIn()

            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_Rotate
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_2Fingers_Rotate()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_Rotate()

            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_ScrollInertia
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_2Fingers_ScrollInertia()
                TransitionAnimation2.Content = New WpfApplication2.Animations.Selection_ScrollInertia()


                '//flicks
            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_UpSwipe
                ' Gesturepad_2Fingers_UpSwipe is referenced without the Animations namespace here
                ' and in the next two cases.
                TransitionAnimation1.Content = New Gesturepad_2Fingers_UpSwipe()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_ShowDesktopRestoreWindows()

            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_UpSwipe2
                TransitionAnimation1.Content = New Gesturepad_2Fingers_UpSwipe()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_MaxWindows()

            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_UpSwipe3
                TransitionAnimation1.Content = New Gesturepad_2Fingers_UpSwipe()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_AppSearch()

            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_DownSwipe
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_2Fingers_DownSwipe()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_MinWindows()

            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_LeftSwipe
                ' A two-finger left swipe shows the same WindowsCharms result as the one-finger
                ' right-edge swipe.
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_2Fingers_LeftSwipe()
                TransitionAnimation2.Content = New WpfApplication2.Animations.EdgeSwipes_WindowsCharms()

            Case ctlAnimation.eAnimation.Gesturepad_2Fingers_RightSwipe
                ' A two-finger right swipe shows the same AppSwitching result as the one-finger
                ' left-edge switch.
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_2Fingers_RightSwipe()
                TransitionAnimation2.Content = New WpfApplication2.Animations.EdgeSwipes_AppSwitching()


                '//Three fingers
            Case ctlAnimation.eAnimation.Gesturepad_3Fingers_UpSwipe
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_3Fingers_UpSwipe()
                ' Shares the AppSearch result with Gesturepad_2Fingers_UpSwipe3; only the gesture
                ' pane differs.
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_AppSearch()

            Case ctlAnimation.eAnimation.Gesturepad_3Fingers_DownSwipe
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_3Fingers_DownSwipe()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_WindowsStart()

            Case ctlAnimation.eAnimation.Gesturepad_3Fingers_LeftSwipe
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_3Fingers_LeftSwipe()
                ' Left and right three-finger swipes map to Back and Forward. Forward is also the
                ' result for Gesturepad_1Finger_LeftEdge_WindowTransitions_Forward.
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_Back()

            Case ctlAnimation.eAnimation.Gesturepad_3Fingers_RightSwipe
                TransitionAnimation1.Content = New WpfApplication2.Animations.Gesturepad_3Fingers_RightSwipe()
                TransitionAnimation2.Content = New WpfApplication2.Animations.WindowTransitions_Forward()

            ' Reached by every 3xx member and by Gesturepad_1Finger_LeftEdge, since none has a
            ' Case. For example, Animation = eAnimation.Selection_LeftClick (300) shows the
            ' placeholders rather than the Selection_LeftClick animation.
            Case Else
                TransitionAnimation1.Content = New Gesturepad_None()
                TransitionAnimation2.Content = New Selection_None()

        End Select

    End Sub

End Class
