' Code-behind limited to loading its XAML-defined content.
Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations

    ''' <summary>
    ''' Interaction logic for Gesturepad_3Fingers_UpSwipe.xaml
    ''' </summary>
    Partial Public Class Gesturepad_3Fingers_UpSwipe

        ''' <summary>
        ''' Named elements from the markup stay null until InitializeComponent runs.
        ''' </summary>
        Public Sub New()
            InitializeComponent()
        End Sub

    End Class

End Namespace
