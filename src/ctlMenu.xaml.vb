''' <summary>
''' Drives six fixed entries, ctlMenuItem1 to ctlMenuItem6, each showing a main and a sub line taken
''' from a 'main|sub' string set through Menu1 to Menu6. SelectedItem stores an eMenuItem and
''' selects only the entry with that number, so 3 highlights ctlMenuItem3, while 0 or 7 to 9 leave
''' all six unselected. The mouse and key handlers read the last character of the sender's name, so
''' ctlMenuItem4 gives item4, set SelectedItem from it and raise Click with that value. The key path
''' acts only when KeyTest accepts the key.
''' </summary>
Public Class ctlMenu

    Public Enum eMenuItem
        item0
        item1
        item2
        item3
        item4
        item5
        item6
        item7
        item8
        item9
    End Enum

    Public Event Click(ByVal sender As Object, ByVal e As eMenuItem)
    Private mySelectedItem As eMenuItem


#Region "Properties"

    Public Property SelectedItem() As Integer
        Get
            Return CType(mySelectedItem, Integer)
        End Get
        Set(ByVal Value As Integer)
            mySelectedItem = CType(Value, eMenuItem)
            SetMenuItem(mySelectedItem)
        End Set
    End Property

#End Region

#Region "Events"

    Private Function GetItem(ByVal theName As String) As eMenuItem
        Dim value As String = theName.Substring(theName.Length - 1)
        Return CType(CInt(value), ctlMenu.eMenuItem)
    End Function

    Private Sub MenuItemClicked(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs)
        Dim menuItem As eMenuItem = GetItem(sender.Name)
        SelectedItem = menuItem
        RaiseEvent Click(Me, menuItem)
    End Sub

    Private Sub MenuItemKeyUp(ByVal sender As Object, ByVal e As System.Windows.Input.KeyEventArgs)
        If KeyTest(e) = True Then
            Dim menuItem As eMenuItem = GetItem(sender.Name)
            SelectedItem = menuItem
            RaiseEvent Click(Me, menuItem)
        End If
    End Sub

#End Region

#Region "Private Methods"

    Private Sub SetMenuItem(ByVal menuItem As eMenuItem)
        ctlMenuItem1.Selected = menuItem = eMenuItem.item1
        ctlMenuItem2.Selected = menuItem = eMenuItem.item2
        ctlMenuItem3.Selected = menuItem = eMenuItem.item3
        ctlMenuItem4.Selected = menuItem = eMenuItem.item4
        ctlMenuItem5.Selected = menuItem = eMenuItem.item5
        ctlMenuItem6.Selected = menuItem = eMenuItem.item6
    End Sub

    Private Sub SplitMenuItems(ByRef source As String, ByRef Text1 As String, ByRef Text2 As String)
        Dim delimiterChars As Char() = {CType("|", Char)}
        Dim myitemList As Array = source.Split(delimiterChars, System.StringSplitOptions.RemoveEmptyEntries)
        Try
            Text1 = myitemList(0)
            Text2 = myitemList(1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetMenuItems(ByVal source As String, ByRef dest As ctlMenuItem)
        dest.Text = source
    End Sub

    Private Function GetMenuItems(ByRef dest As ctlMenuItem) As String
        Return dest.Text
    End Function

#End Region

    Public Property Menu1() As String
        Get
            Return ctlMenuItem1.Text
        End Get
        Set(ByVal Value As String)
            SetMenuItems(Value, ctlMenuItem1)
        End Set
    End Property

    Public Property Menu2() As String
        Get
            Return GetMenuItems(ctlMenuItem2)
        End Get
        Set(ByVal Value As String)
            SetMenuItems(Value, ctlMenuItem2)
        End Set

    End Property

    Public Property Menu3() As String
        Get
            Return GetMenuItems(ctlMenuItem3)
        End Get
        Set(ByVal Value As String)
            SetMenuItems(Value, ctlMenuItem3)
        End Set

    End Property

    Public Property Menu4() As String
        Get
            Return GetMenuItems(ctlMenuItem4)
        End Get
        Set(ByVal Value As String)
            SetMenuItems(Value, ctlMenuItem4)
        End Set

    End Property

    Public Property Menu5() As String
        Get
            Return GetMenuItems(ctlMenuItem5)
        End Get
        Set(ByVal Value As String)
            SetMenuItems(Value, ctlMenuItem5)
        End Set

    End Property

    Public Property Menu6() As String
        Get
            Return GetMenuItems(ctlMenuItem6)
        End Get
        Set(ByVal Value As String)
            SetMenuItems(Value, ctlMenuItem6)
        End Set

    End Property

End Class
