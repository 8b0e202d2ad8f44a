Partial Public Class Selection_None
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Blank screen view, paired with Gesturepad_None in ctlAnimation.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
