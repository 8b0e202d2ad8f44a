Imports System.Windows.Controls

Namespace WpfApplication2.Animations
Partial Public Class EdgeSwipes_AppSwitching
    Inherits UserControl

    ''' <summary>
    ''' No trigger is declared in its XAML, so loading starts no animation.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
End Namespace
