Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.Windows


Namespace WpfApplication2.Animations
Partial Public Class WindowTransitions_Settings
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Loads the XAML markup; named parts like display_area stay Nothing before this call.
    ''' </summary>
    Public Sub New()
      ' This call is required by the designer.
        InitializeComponent()

    End Sub
End Class
End Namespace
