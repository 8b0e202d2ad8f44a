Imports System.Windows.Controls

Namespace WpfApplication2.Animations
Partial Public Class EdgeSwipes_RecentApps
    Inherits UserControl

    ''' <summary>
    ''' Its XAML has no Loaded trigger, so this control stays static.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
End Namespace
