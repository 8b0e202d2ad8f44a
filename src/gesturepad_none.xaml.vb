Imports System.Windows.Controls

Partial Public Class Gesturepad_None
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Blank pad view shown for None and for values without a Case.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
