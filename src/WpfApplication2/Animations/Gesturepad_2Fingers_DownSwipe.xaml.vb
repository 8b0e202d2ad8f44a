Imports System.Windows.Controls

Namespace WpfApplication2.Animations
''' <summary>
''' Interaction logic for Gesturepad_2Fingers_DownSwipe.xaml
''' </summary>
Partial Public Class Gesturepad_2Fingers_DownSwipe
    Inherits UserControl

    ''' <summary>
    ''' Builds the named elements; the storyboard then starts from the XAML Loaded trigger.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
