Module Module1

    'Code to center MessageBoxes

    'Windows API stuff
    Public Declare Function UnhookWindowsHookEx Lib "user32" _
        (ByVal hHook As Long) As Long
    Public Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" _
        (ByVal hwnd As Long, ByVal nIndex As Long) As Long
    Public Declare Function GetCurrentThreadId Lib "kernel32" () As Long
    Public Declare Function SetWindowsHookEx Lib "user32" Alias "SetWindowsHookExA" _
        (ByVal idHook As Long, ByVal lpfn As Long, _
        ByVal hmod As Long, ByVal dwThreadId As Long) As Long
    Public Declare Function SetWindowPos Lib "user32" _
        (ByVal hwnd As Long, ByVal hWndInsertAfter As Long, _
        ByVal x As Long, ByVal y As Long, ByVal cx As Long, _
        ByVal cy As Long, ByVal wFlags As Long) As Long
    Public Declare Function GetWindowRect Lib "user32" _
        (ByVal hwnd As Long, lpRect As RECT) As Long

    Public Structure RECT
        Dim Left As Long
        Dim Top As Long
        Dim Right As Long
        Dim Bottom As Long
    End Structure

    ''' <summary>
    ''' Win32 values for the hook and window-position calls declared above.
    ''' </summary>
    Public Const GWL_HINSTANCE = (-6)
    Public Const SWP_NOSIZE = 1
    Public Const SWP_NOZORDER = 4
    Public Const SWP_NOACTIVATE = 16
    Public Const HCBT_ACTIVATE = 5
    Public Const WH_CBT = 5

    Public hHook As Long

    ''' <summary>
    ''' CBT hook callback. On activation it moves the window to 0,0, keeping its size and z-order,
    ''' then unhooks so only the first activated window is moved.
    ''' </summary>
    Public Function WinProc1(ByVal lMsg As Long, ByVal wParam As Long, ByVal lParam As Long) As Long
        If lMsg = HCBT_ACTIVATE Then
            SetWindowPos(wParam, 0, 0, 0, 0, 0, SWP_NOACTIVATE Or SWP_NOSIZE Or SWP_NOZORDER)
            UnhookWindowsHookEx(hHook)
        End If
        ' Returning zero lets the activation go ahead.
        WinProc1 = False
    End Function

    Public Function WinProc2(ByVal lMsg As Long, ByVal wParam As Long, ByVal lParam As Long) As Long
        'This proc will work with MessageBoxes
        Dim r As RECT, r2 As RECT, x As Long, y As Long
        If lMsg = HCBT_ACTIVATE Then
            ' For HCBT_ACTIVATE, wParam is the handle of the window being activated.
            GetWindowRect(wParam, r2)

            ' Centres r2 inside r. For an 800x600 r at 0,0 and a 200x100 box, x = 400 - 100 = 300
            ' and y = 300 - 50 = 250.
            x = r.Left + (r.Right - r.Left) / 2 - (r2.Right - r2.Left) / 2
            y = r.Top + (r.Bottom - r.Top) / 2 - (r2.Bottom - r2.Top) / 2

            SetWindowPos(wParam, 0, x, y, 0, 0, SWP_NOACTIVATE Or SWP_NOSIZE Or SWP_NOZORDER)
            UnhookWindowsHookEx(hHook)
        End If
        WinProc2 = False
    End Function


End Module
