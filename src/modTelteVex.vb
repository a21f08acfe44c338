''' <summary>
''' Hides or shows parts of the Windows shell through user32 calls: the taskbar window found by its
''' class name, the first Button child inside it, and the Progman window that holds the desktop
''' icons. Each public sub looks its window up afresh on every call, so no handle is kept between
''' calls. Each takes a flag where True shows and False hides.
''' </summary>
Module modTelteVex
    'window constants
    Private Const SWP_HIDEWINDOW As Integer = &H80
    Private Const SWP_SHOWWINDOW As Integer = &H40

    Private Declare Function ShowWindow Lib "user32" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer

    Private Declare Function FindWindow Lib "user32" _
       Alias "FindWindowA" (ByVal lpClassName As String, _
       ByVal lpWindowName As String) As Integer

    Private Declare Function FindWindowEx Lib "user32" Alias "FindWindowExA" (ByVal hWnd1 As Integer, ByVal hWnd2 As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal lpsz1 As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpsz2 As String) As Integer
    Private Declare Function SetWindowPos Lib "user32" _
               (ByVal hwnd As Integer, _
                ByVal hWndInsertAfter As Integer, _
                ByVal X As Integer, _
                ByVal Y As Integer, _
                ByVal cx As Integer, _
                ByVal cy As Integer, _
                ByVal wFlags As Integer) As Integer
    'show or hide the start button
    Public Sub StartButton(ByRef show As Boolean)
        Dim handle As Integer
        Dim hTrayWnd As Integer
        hTrayWnd = FindWindow("Shell_TrayWnd", "")
        ' Searches the children of the taskbar window for the first window of class Button, which
        ' is treated here as the Start button.
        handle = FindWindowEx(hTrayWnd, 0, "Button", vbNullString)

        If show = True Then
            ' 5 and 0 are the standard ShowWindow commands to show and to hide a window.
            ShowWindow(handle, 5)

        Else
            ShowWindow(handle, 0)

        End If

    End Sub
    'show or hide the windows taskbar
    Public Sub taskbar(ByRef show As Boolean)

        Dim lhWnd As Integer
        lhWnd = FindWindow("Shell_traywnd", "")


        If show = True Then

            ' Insert-after 0 places the taskbar at the top of the Z order; only the flag differs
            ' between showing and hiding.
            SetWindowPos(lhWnd, _
            0, 0, 0, 0, 0, _
           SWP_SHOWWINDOW)
        Else
            SetWindowPos(lhWnd, _
             0, 0, 0, 0, 0, _
            SWP_HIDEWINDOW)


        End If
    End Sub
    'function to turn desktop icons on and off
    Public Sub deskicon(ByRef show As Boolean)

        Dim handle As Integer
        ' Parent 0 makes FindWindowEx search top-level windows, here for the Progman class.
        handle = FindWindowEx(0, 0, "Progman", vbNullString)

        If show = True Then
            ShowWindow(handle, 5)
        Else
            ShowWindow(handle, 0)
        End If


    End Sub
End Module
