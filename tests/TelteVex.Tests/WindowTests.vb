''' <summary>
''' Toggles each of Form1's three check boxes and checks, through user32, that the matching shell
''' window hides when checked and shows when cleared.
''' </summary>
Public Class WindowTests
    Private Declare Function FindWindowEx Lib "user32" Alias "FindWindowExA" (ByVal parent As Integer, ByVal after As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal cls As String, <MarshalAs(UnmanagedType.LPStr)> ByVal caption As String) As Integer
    Private Declare Function IsWindowVisible Lib "user32" (ByVal hwnd As Integer) As Boolean

    <Fact>
    Sub EachCheckBoxHidesItsWindowAndShowsItAgain()
        ' The taskbar is the top-level Shell_TrayWnd window; the Start button is looked up as its
        ' Button child, and the desktop icons as the Progman window.
        Dim tray As Integer = FindWindowEx(0, 0, "Shell_TrayWnd", Nothing)
        Using main As New TelteVex.Form1
            main.Show()
            For Each pair In {Tuple.Create(main.chkStart, FindWindowEx(tray, 0, "Button", Nothing)),
                              Tuple.Create(main.chkTaskbar, tray),
                              Tuple.Create(main.chkIcons, FindWindowEx(0, 0, "Progman", Nothing))}
                ' A zero handle means the window was not found, so the test fails here instead of
                ' on a misleading visibility check.
                Assert.NotEqual(0, pair.Item2)
                pair.Item1.Checked = True
                Assert.False(IsWindowVisible(pair.Item2), pair.Item1.Text)
                ' Clearing the box restores the window, so the next pair and later tests find the
                ' shell visible.
                pair.Item1.Checked = False
                Assert.True(IsWindowVisible(pair.Item2), pair.Item1.Text)
            Next
        End Using
    End Sub
End Class
