Imports System.Windows.Controls
Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations
Partial Public Class WindowTransitions_ShowDesktopRestoreWindows
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Named canvases such as desktop and app are assigned only during this call.
    ''' </summary>
    Public Sub New()
    
      ' This call is required by the designer.
        InitializeComponent()
    
    End Sub

End Class
End Namespace
