Imports System.Windows.Controls

Namespace WpfApplication2.Animations
''' <summary>
''' Interaction logic for Gesturepad_2Fingers_PinchZoom.xaml
''' </summary>
Partial Public Class Gesturepad_2Fingers_PinchZoom
    Inherits UserControl

    ''' <summary>
    ''' Must precede any use of touch_L or touch_R; animation starts on Loaded.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
