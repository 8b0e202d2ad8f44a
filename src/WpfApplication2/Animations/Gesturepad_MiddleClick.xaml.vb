Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations

    ''' <summary>
    ''' Interaction logic for Gesturepad_MiddleClick.xaml
    ''' </summary>
    Partial Public Class Gesturepad_MiddleClick

        ''' <summary>
        ''' InitializeComponent loads the XAML; playback then starts on Loaded, with no code here.
        ''' </summary>
        Public Sub New()
            InitializeComponent()
        End Sub

    End Class

End Namespace
