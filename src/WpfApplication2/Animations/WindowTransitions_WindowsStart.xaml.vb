Imports System.Windows.Controls
Imports System.Windows.Media.Animation

Namespace WpfApplication2.Animations
Partial Public Class WindowTransitions_WindowsStart
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Any repeated InitializeComponent call returns early, so grid0 to grid3 are bound once.
    ''' </summary>
    Public Sub New()
    
      ' This call is required by the designer.
        InitializeComponent()
    
    End Sub

End Class
End Namespace
