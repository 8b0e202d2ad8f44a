''' <summary>
''' Builds a row of header tabs from a pipe-delimited string and marks at most one of them selected
''' by its 1-based number. Setting Values splits on '|', drops empty parts and adds one tab per
''' part, named ctlHeaderItem1, ctlHeaderItem2 and so on with matching Index, so "A||B" yields two
''' tabs. Tabs become focusable and wired to the click and key handlers only when there are two or
''' more. A click or accepted key sets SelectedItem, which marks only the tab whose Index matches (0
''' or NoSelection marks none) and then raises Click; NoHilight reaches existing tabs at once.
''' </summary>
Public Class ctlHeaderMenu

    Private mySelectedItem As Integer
    Private myitemList As Array
    Private _ItemCount As Integer
    Private _NoHilight As Boolean = False
    Private _NoSelection As Boolean = False

    Public Event Click(ByVal sender As Object, ByVal e As Integer)

    Public WriteOnly Property Values() As String
        Set(ByVal value As String)
            Dim delimiterChars As Char() = {CType("|", Char)}
            Dim ShowFirst As Boolean = False

            myitemList = value.Split(delimiterChars, System.StringSplitOptions.RemoveEmptyEntries)
            _ItemCount = myitemList.Length
            StackPanel1.Children.Clear()

            Try
                ShowFirst = myitemList.Length > 1

                Dim y As Integer
                For y = 0 To myitemList.Length - 1
                    ShowItem(y, ShowFirst)
                Next
            Catch ex As Exception
            End Try

        End Set

    End Property
    Public Property SelectedItem() As Integer
        Get
            Return mySelectedItem
        End Get
        Set(ByVal value As Integer)
            mySelectedItem = value
            SetMenuItem(mySelectedItem)
        End Set
    End Property

    Public Property NoSelection() As Boolean
        Get
            Return _NoSelection
        End Get
        Set(ByVal value As Boolean)
            _NoSelection = value
        End Set
    End Property

    Public Property NoHilight() As Boolean
        Get
            Return _NoHilight
        End Get
        Set(ByVal value As Boolean)
            _NoHilight = value

            For i As Integer = 0 To _ItemCount - 1
                Dim theItem As ctlHeaderItem = StackPanel1.Children(i)
                theItem.NoHilight = _NoHilight
            Next
        End Set
    End Property


    Private Sub MenuItemClick(ByVal sender As Object, ByVal index As Integer)
        SelectedItem = index
        RaiseEvent Click(Me, mySelectedItem)
    End Sub

    Private Sub MenuItemKeyUp(ByVal sender As Object, ByVal e As System.Windows.Input.KeyEventArgs)
        If KeyTest(e) = True Then
            Dim menuItem As Integer = GetItem(sender.Name)
            SelectedItem = menuItem
            RaiseEvent Click(Me, mySelectedItem)
        End If
    End Sub

    Private Sub SetMenuItem(ByVal menuItem As Integer)
        For i As Integer = 0 To _ItemCount - 1
            Dim theItem As ctlHeaderItem = StackPanel1.Children(i)
            theItem.NoHilight = _NoHilight
            If NoSelection = True Then
                theItem.Selected = False
            Else
                theItem.Selected = menuItem = i + 1
            End If
        Next
    End Sub


    Private Function GetItem(ByVal theName As String) As Integer
        Dim value As String = theName.Substring(theName.Length - 1)
        Return CInt(value)
    End Function

    Private Sub ShowItem(ByVal item As Integer, ByVal AllowFocus As Boolean)

        Dim itemName As String = "ctlHeaderItem" & (item + 1).ToString
        Dim theItem As New ctlHeaderItem(item + 1)
        theItem.Name = itemName
        theItem.Text = myitemList(item)
        theItem.Width = theItem.TextWidth + 40
        theItem.NoHilight = _NoHilight
        theItem.IsTabStop = AllowFocus
        theItem.Focusable = AllowFocus

        If AllowFocus = True Then
            AddHandler theItem.Click, AddressOf MenuItemClick
            AddHandler theItem.KeyUp, AddressOf MenuItemKeyUp
        End If

        StackPanel1.Children.Add(theItem)

    End Sub

End Class
