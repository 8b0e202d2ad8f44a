Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations

    ''' <summary>
    ''' Interaction logic for Gesturepad_LeftHandedUse.xaml
    ''' </summary>
    Partial Public Class Gesturepad_LeftHandedUse

        ''' <summary>
        ''' InitializeComponent creates the hand canvas and the storyboard that starts on Loaded.
        ''' </summary>
        Public Sub New()
            InitializeComponent()
        End Sub

    End Class

End Namespace
