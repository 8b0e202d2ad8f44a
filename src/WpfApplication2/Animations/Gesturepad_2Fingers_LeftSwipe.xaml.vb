Imports System.Windows.Controls

Namespace WpfApplication2.Animations
''' <summary>
''' Interaction logic for Gesturepad_2Fingers_LeftSwipe.xaml
''' </summary>
Partial Public Class Gesturepad_2Fingers_LeftSwipe
    Inherits UserControl

    ''' <summary>
    ''' Must run before touching named elements; playback starts on Loaded, not here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
