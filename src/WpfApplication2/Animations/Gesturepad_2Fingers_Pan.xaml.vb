Imports System.Windows.Controls

Namespace WpfApplication2.Animations
''' <summary>
''' Interaction logic for Gesturepad_2Fingers_Pan.xaml
''' </summary>
Partial Public Class Gesturepad_2Fingers_Pan
    Inherits UserControl

    ''' <summary>
    ''' Loads the XAML tree; the Loaded event trigger begins the storyboard.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
