' A clickable header tab that shows a text label with an underline highlight and carries a 1-based
' Index, defaulting to 1, which it reports when clicked. Setting Selected swaps the label style
' between the HeaderItemSelected and HeaderItem resources and shows or hides the underline. A
' mouse-up selects the tab and raises Click with its Index. The tab never clears other tabs'
' selection, so a container has to reset Selected on each of them.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media

Public Class ctlHeaderItem
    Inherits UserControl

    Public Event Click(ByVal sender As Object, ByVal index As Integer)
    Private _Index As Integer = 1
    Private _NoHilight As Boolean = False
    Public Property NoHilight() As Boolean
        Get
            Return _NoHilight
        End Get
        Set(ByVal value As Boolean)
            _NoHilight = value
        End Set
    End Property
    Public Property Index() As Integer
        Get
            Return _Index
        End Get
        Set(ByVal value As Integer)
            _Index = value
        End Set
    End Property
    Public Property Text() As String
        Get
            Return lblContent.Content.ToString
        End Get
        Set(ByVal value As String)
            lblContent.Content = value
            lineHeaderHilight.Width = TextWidth + 2
        End Set
    End Property

    Public ReadOnly Property TextWidth() As Integer
        Get
            ' Measures the label's current content in its font family and size under en-US
            ' culture, and narrows the Double width to Integer on return.
            Dim theText = New FormattedText(lblContent.Content.ToString, System.Globalization.CultureInfo.GetCultureInfo("en-us"), FlowDirection.LeftToRight, New Typeface(lblContent.FontFamily.ToString), lblContent.FontSize, System.Windows.Media.Brushes.Black)
            Return theText.Width
        End Get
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
                ' Selecting shows the underline whatever NoHilight says; NoHilight only affects
                ' Hover.
                lineHeaderHilight.Visibility = Windows.Visibility.Visible
            Else
                SetTextColor("")
                lineHeaderHilight.Visibility = Windows.Visibility.Hidden
            End If
        End Set
    End Property

    Private Sub SetTextColor(ByVal theColor As String)
        lblContent.SetResourceReference(FrameworkElement.StyleProperty, "HeaderItem" & theColor)
    End Sub

    Private Sub Hover(ByVal theWay As Boolean)
        If NoHilight = False Then
            If theWay = True Then
                lineHeaderHilight.Visibility = Windows.Visibility.Visible
            Else
                ' When the pointer leaves, a selected tab keeps its underline and an unselected
                ' one hides it.
                If Selected = True Then
                    lineHeaderHilight.Visibility = Windows.Visibility.Visible
                Else
                    lineHeaderHilight.Visibility = Windows.Visibility.Hidden
                End If
            End If
        End If
    End Sub

    Public Sub New(ByVal lindex As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        Index = lindex
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Sub New()

        InitializeComponent()
    End Sub

    Private Sub ctlHeaderItem_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles Me.MouseUp
        Selected = True
        RaiseEvent Click(Me, Index)
    End Sub

End Class
