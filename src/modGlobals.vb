Imports System.Windows
Imports System.Windows.Input

''' <summary>
''' Values and helpers shared by the windows and controls.
''' </summary>
Module modGlobals

    ''' <summary>
    ''' The main window's last Left (X) and Top (Y). The settings window opens there.
    ''' </summary>
    Public gMainWindowLocation As Point
    ''' <summary>
    ''' The main window's last Width (X) and Height (Y). The settings window takes the same size.
    ''' </summary>
    Public gMainWindowSize As Point

    ''' <summary>
    ''' Opens, in the user's browser, the address held by the string resource found from element by key.
    ''' </summary>
    Public Sub LaunchURLFromResource(ByVal element As FrameworkElement, ByVal key As String)
        Process.Start(CStr(element.FindResource(key)))
    End Sub

    ''' <summary>
    ''' Opens Windows' mouse control panel.
    ''' </summary>
    Public Sub LaunchControlPanel()
        Process.Start("control.exe", "main.cpl")
    End Sub

    ''' <summary>
    ''' True for the keys that activate a control (Enter and Space), so the keyboard can raise the
    ''' same Click as the mouse.
    ''' </summary>
    Public Function KeyTest(ByVal e As KeyEventArgs) As Boolean
        Return e.Key = Key.Enter OrElse e.Key = Key.Space
    End Function

End Module
