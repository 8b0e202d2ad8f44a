Imports System.Windows.Controls

Namespace WpfApplication2.Animations
Partial Public Class EdgeSwipes_AppBar
    Inherits UserControl

    ''' <summary>
    ''' Named elements exist only after InitializeComponent; the storyboard starts on Loaded.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
End Namespace
