Imports System.Windows.Controls

Namespace WpfApplication2.Animations
Partial Public Class Gesturepad_RightHandedUse
    Inherits UserControl

    ''' <summary>
    ''' Animation starts from the XAML trigger when Loaded fires, not at construction.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
End Namespace
