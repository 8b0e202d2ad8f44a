' A two-line menu entry whose Text holds both lines as 'main|sub'; an empty Text hides the entry.
' Selected switches both label styles and the grid style between their selected and normal
' resources. A mouse-up selects the entry but raises no event, so deselecting other entries is
' left to the container.
Imports System.Windows

Public Class ctlMenuItem

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub SplitMenuItems(ByRef source As String, ByRef Text1 As String, ByRef Text2 As String)
        Dim delimiterChars As Char() = {CType("|", Char)}
        Dim myitemList As Array = source.Split(delimiterChars, System.StringSplitOptions.RemoveEmptyEntries)
        ' Cleared first, so a value with no second part, such as "Home", leaves the sub line empty
        ' instead of keeping the old text.
        Text2 = ""
        Try
            Text1 = myitemList(0)
            Text2 = myitemList(1)
        Catch ex As Exception
        End Try
    End Sub

    Public Property Text() As String
        Get
            ' Rejoins the two labels, so "Home|Start" reads back unchanged and a one-part value
            ' "Home" reads back as "Home|".
            Return (lblContent1.Content & "|" & lblContent2.Content)
        End Get
        Set(ByVal value As String)
            If value = "" Then
                ' Hidden rather than Collapsed, so the entry keeps its layout space, and the
                ' labels keep their earlier text.
                Me.Visibility = Windows.Visibility.Hidden
            Else
                Me.Visibility = Windows.Visibility.Visible
                ' The labels' Content properties are passed ByRef, and VB copies the split parts
                ' back into them after the call, so the parts land in the labels.
                SplitMenuItems(value, lblContent1.Content, lblContent2.Content)
            End If
        End Set
    End Property

    Public Property Text1() As String
        Get
            Return lblContent1.Content.ToString
        End Get
        Set(ByVal value As String)
            lblContent1.Content = value
        End Set
    End Property


    Public Property Text2() As String
        Get
            Return lblContent2.Content.ToString
        End Get
        Set(ByVal value As String)
            lblContent2.Content = value
        End Set
    End Property

    Private mySelected As Boolean
    Public Property Selected() As Boolean
        Get
            Return mySelected
        End Get
        Set(ByVal value As Boolean)
            mySelected = value
            If mySelected = True Then
                SetTextColor("Selected")
                gridMain.SetResourceReference(StyleProperty, "MenuItemGridSelected")
            Else
                SetTextColor("")
                gridMain.SetResourceReference(StyleProperty, "GridAnimationStyle")
            End If
        End Set
    End Property

    Private Sub SetTextColor(ByVal theColor As String)
        lblContent1.SetResourceReference(FrameworkElement.StyleProperty, "MenuItem" & theColor)
        lblContent2.SetResourceReference(FrameworkElement.StyleProperty, "MenuItemSub" & theColor)
    End Sub

    Private Sub ctlMenuItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles Me.MouseUp
        Selected = True
    End Sub


End Class
