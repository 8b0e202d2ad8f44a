' Code-behind whose only logic is loading its XAML markup.
Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations

    ''' <summary>
    ''' Interaction logic for Gesturepad_3Fingers_LeftSwipe.xaml
    ''' </summary>
    Partial Public Class Gesturepad_3Fingers_LeftSwipe

        ''' <summary>
        ''' Loads the XAML, so named elements exist only after this call.
        ''' </summary>
        Public Sub New()
            InitializeComponent()
        End Sub

    End Class

End Namespace
