Imports System.Windows.Controls

Namespace WpfApplication2.Animations
Partial Public Class EdgeSwipes_AppCarousel
    Inherits UserControl

    ''' <summary>
    ''' Its XAML declares no Loaded trigger, so nothing plays on load.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
End Namespace
