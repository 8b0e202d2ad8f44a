' A WPF user control that shows one of two canvases, download or mouse control panel, chosen by
' its Connection value. Clicks from either inner control or either button all become one Click
' event, with this control as sender. Setting Connection stores the value and then switches canvas
' visibility, so hosts set it before the control is shown.
Imports System.Windows

Partial Public Class ctlPairing
#Region "Events"
    Public Event Click(ByVal sender As Object)
#End Region

#Region "Enums"
    Public Enum eConnection
        Orbit
        Bluetooth
        UserManual
        Download
        MouseControlPanel
    End Enum
#End Region

#Region "Private Variables"
    Private myConnection As eConnection
#End Region

#Region "Public Variables"
    Public Property Connection() As eConnection
        Get
            Return myConnection
        End Get
        Set(ByVal value As eConnection)
            myConnection = value
            ' Only Download and MouseControlPanel change the canvases. Orbit, Bluetooth and
            ' UserManual are stored, but whichever canvas was last made visible stays as it is.
            Select Case myConnection
                Case eConnection.Download
                    Me.canvasDownload.Visibility = Visibility.Visible
                    Me.canvasCPanel.Visibility = Visibility.Hidden

                Case eConnection.MouseControlPanel
                    Me.canvasDownload.Visibility = Visibility.Hidden
                    Me.canvasCPanel.Visibility = Visibility.Visible
            End Select
        End Set
    End Property
#End Region

    ''' <summary>
    ''' All four handlers raise Click with this control as sender, so a listener cannot tell which
    ''' inner element was used and reads Connection instead.
    ''' </summary>
    Private Sub ctlDownload1_Click(ByVal sender As Object) Handles ctlDownload1.Click
        RaiseEvent Click(Me)
    End Sub

    Private Sub ctlCPanel1_Click(ByVal sender As Object) Handles ctlCPanel1.Click
        RaiseEvent Click(Me)
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnDownload.Click
        RaiseEvent Click(Me)
    End Sub

    Private Sub btnCPanel_Click(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs) Handles btnCPanel.Click
        RaiseEvent Click(Me)
    End Sub

End Class
