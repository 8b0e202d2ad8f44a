Imports System.Windows.Controls

Namespace WpfApplication2.Animations
''' <summary>
''' Interaction logic for Gesturepad_2Fingers_RightSwipe.xaml
''' </summary>
Partial Public Class Gesturepad_2Fingers_RightSwipe
    Inherits UserControl

    ''' <summary>
    ''' Loads the markup; no code starts playback, the Loaded trigger does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
