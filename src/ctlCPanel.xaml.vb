' User control that turns any mouse-button release over itself into a Click event, passing itself
' as sender.
Partial Public Class ctlCPanel
    Inherits System.Windows.Controls.UserControl

    Public Event Click(ByVal sender As Object)


    Public Sub New()
        InitializeComponent()

    End Sub


    Private Sub ctlCPanel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles Me.MouseUp
        RaiseEvent Click(Me)
    End Sub


End Class
