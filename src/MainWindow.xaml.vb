' Runs the main window's custom chrome. The content's title bar starts a window drag, and a grip
' element lets the user resize the width by dragging. A window-controls control raises close,
' maximise, minimise and settings events, which are handled here. Resizing clamps the width
' between 640 and 1280, and maximising only sets the width to 1280. Every move or resize writes
' the position or size to shared variables, and the controls' Maximised flag tracks whether the
' width has reached 1280.
Imports System.Windows
Imports System.Windows.Input

Partial Public Class MainWindow

    Private Const kAppWindowWidth As Double = 1280
    Private Const kAppWindowWidthMinimum As Double = 640
    Private Const kAppWindowWidthMax As Double = 1280
    Private Const kWindowsControlMaxWidth As Double = 160
    Private Const kWindowsControlMinWidth As Double = 120
    Private Const kAppWindowWidthMetroSnap As Double = 700
    Private Const kAppWindowHeight As Double = 720

    Private isResizing As Boolean = False
    Private startPt As Point

    Public Enum eApp As Integer
        home = 0
        device1 = 1
        device2 = 2
        device3 = 3
        device4 = 4
    End Enum

    Public Enum eDevice As Integer
        [null] = 0
        gesturepad = 2
    End Enum

    ''' <summary>
    ''' The content raises this only while the left button is down, which DragMove requires.
    ''' </summary>
    Private Sub MainWindowContent1_StartDragMove(sender As Object) Handles MainWindowContent1.StartDragMove
        DragMove()
    End Sub

    ''' <summary>
    ''' Ends the whole application, not only this window.
    ''' </summary>
    Private Sub ShutDown()
        Application.Current.Shutdown()
    End Sub

    Public Sub New()
        InitializeComponent()
        AddHandler LocationChanged, AddressOf MainWindow_LocationChanged
        AddHandler SizeChanged, AddressOf MainWindow_SizeChanged
    End Sub

    ''' <summary>
    ''' Adds the horizontal delta to the current width and clamps the result. For example, 1200 +
    ''' 150 = 1350 becomes 1280, and 700 - 100 = 600 becomes 640. Because the test is strictly
    ''' greater, a result of exactly 640 also takes the minimum branch.
    ''' </summary>
    Private Sub WindowResize(width As Double, height As Double)
        If Me.Width + width > kAppWindowWidthMinimum Then
            If Me.Width + width <= kAppWindowWidthMax Then
                Me.Width = Me.Width + width
            Else
                Me.Width = kAppWindowWidthMax
            End If
        Else
            Me.Width = kAppWindowWidthMinimum
        End If
    End Sub

    Private Sub grip_MouseDown(sender As Object, e As MouseButtonEventArgs) Handles grip.MouseDown
        If e.LeftButton = MouseButtonState.Pressed Then
            ' Capture keeps MouseMove and MouseUp coming to the grip while the pointer strays
            ' outside it during the drag.
            Mouse.Capture(grip)
            startPt = e.GetPosition(grip)
            isResizing = True
        End If
    End Sub

    Private Sub grip_MouseMove(sender As Object, e As MouseEventArgs) Handles grip.MouseMove
        If isResizing Then
            Dim currentPt As Point = e.GetPosition(grip)
            ' The offset is measured from the press point, in grip coordinates, and only its X
            ' part changes the window.
            WindowResize(currentPt.X - startPt.X, currentPt.Y - startPt.Y)
        End If
    End Sub

    Private Sub grip_MouseUp(sender As Object, e As MouseButtonEventArgs) Handles grip.MouseUp
        If isResizing Then
            Dim currentPt As Point = e.GetPosition(grip)
            ' A last resize step is applied before the flag is cleared and capture is released, so
            ' later moves over the grip no longer resize.
            WindowResize(currentPt.X - startPt.X, currentPt.Y - startPt.Y)
            isResizing = False
            grip.ReleaseMouseCapture()
        End If
    End Sub

    Private Sub MainWindow_LocationChanged(sender As Object, e As EventArgs)
        gMainWindowLocation = New Point(Left, Top)
    End Sub

    ''' <summary>
    ''' Keeps the size for the settings window, and enables the maximise button again once the
    ''' width is below its maximum.
    ''' </summary>
    Private Sub MainWindow_SizeChanged(sender As Object, e As SizeChangedEventArgs)
        gMainWindowSize = New Point(Width, Height)
        ' A width of 1280 passes True, and any narrower width, such as 900, passes False.
        Maximised(Width >= kAppWindowWidthMax)
    End Sub

    Public Sub Maximised(value As Boolean)
        Me.ctlWindowControls.Maximised = value
    End Sub

    Private Sub ctlWindowControls_ShowSettings(sender As Object) Handles ctlWindowControls.ShowSettings
        MainWindowContent1.ShowSettingsWindow()
    End Sub

    Private Sub ctlWindowControls_WindowClose(sender As Object) Handles ctlWindowControls.WindowClose
        ShutDown()
    End Sub

    Private Sub ctlWindowControls_WindowMax(sender As Object) Handles ctlWindowControls.WindowMax
        ' Only the width changes, and the SizeChanged handler then marks the controls as
        ' maximised.
        Me.Width = kAppWindowWidthMax
    End Sub

    Private Sub ctlWindowControls_WindowMin(sender As Object) Handles ctlWindowControls.WindowMin
        WindowState = WindowState.Minimized
        If WindowState = WindowState.Normal Then
            Me.Visibility = Visibility.Visible
            Me.Focus()
        End If
    End Sub

End Class
