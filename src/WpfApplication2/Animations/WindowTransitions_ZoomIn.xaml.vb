Imports System.Windows.Controls
Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations
Partial Public Class WindowTransitions_ZoomIn
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Keep this first: photo and photo_outline are only assigned while this call runs.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

End Class
End Namespace
