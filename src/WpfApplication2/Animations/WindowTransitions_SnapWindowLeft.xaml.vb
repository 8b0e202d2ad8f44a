Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.Windows

Namespace WpfApplication2.Animations
Partial Public Class WindowTransitions_SnapWindowLeft
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Keep this first: window1 and path2 are only set while the markup loads.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

End Class
End Namespace
