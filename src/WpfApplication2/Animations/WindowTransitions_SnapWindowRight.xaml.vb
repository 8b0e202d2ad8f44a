Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.Windows
Namespace WpfApplication2.Animations
Partial Public Class WindowTransitions_SnapWindowRight
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Fields like window1 and startmenu are Nothing until this call loads the markup.
    ''' </summary>
    Public Sub New()

      ' This call is required by the designer.
        InitializeComponent()

    End Sub

End Class
End Namespace
