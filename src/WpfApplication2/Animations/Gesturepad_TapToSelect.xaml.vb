Imports System.Windows.Controls

Namespace WpfApplication2.Animations
Partial Public Class Gesturepad_TapToSelect
    Inherits UserControl

    ''' <summary>
    ''' The storyboard begins on Loaded, so construction alone plays nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
End Namespace
