' Code-behind that does nothing but load its XAML markup.
Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations

    ''' <summary>
    ''' Interaction logic for Gesturepad_3Fingers_RightSwipe.xaml
    ''' </summary>
    Partial Public Class Gesturepad_3Fingers_RightSwipe

        ''' <summary>
        ''' Builds the element tree from the XAML before anything can use it.
        ''' </summary>
        Public Sub New()
            InitializeComponent()
        End Sub

    End Class

End Namespace
