''' <summary>
''' Repositions a window as it is activated, through a thread CBT hook whose handle is kept in
''' hHook. WinProc1 moves the activated window to the screen's top-left corner, and WinProc2 centers
''' it over Form1. Both remove the hook on the first activation, so only one window is moved. Both
''' return 0 so the activation goes on.
''' </summary>
Module Module1

    'Code to center MessageBoxes

    'Windows API stuff
    Public Declare Function UnhookWindowsHookEx Lib "user32" _
        (ByVal hHook As Integer) As Integer
    Public Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" _
        (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer
    Public Declare Function GetCurrentThreadId Lib "kernel32" () As Integer
    Public Declare Function SetWindowsHookEx Lib "user32" Alias "SetWindowsHookExA" _
        (ByVal idHook As Integer, ByVal lpfn As Integer, _
        ByVal hmod As Integer, ByVal dwThreadId As Integer) As Integer
    Public Declare Function SetWindowPos Lib "user32" _
        (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, _
        ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, _
        ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Public Declare Function GetWindowRect Lib "user32" _
        (ByVal hwnd As Integer, ByRef lpRect As RECT) As Integer

    Public Structure RECT
        Dim Left As Integer
        Dim Top As Integer
        Dim Right As Integer
        Dim Bottom As Integer
    End Structure

    Public Const GWL_HINSTANCE = (-6)
    ''' <summary>
    ''' These SetWindowPos flags are combined with Or so the window keeps its size and z-order and
    ''' is not activated.
    ''' </summary>
    Public Const SWP_NOSIZE = 1
    Public Const SWP_NOZORDER = 4
    Public Const SWP_NOACTIVATE = 16
    Public Const HCBT_ACTIVATE = 5
    Public Const WH_CBT = 5

    ''' <summary>
    ''' Shared by both hook procedures; it must hold the installed hook's handle for their
    ''' UnhookWindowsHookEx calls to remove it.
    ''' </summary>
    Public hHook As Integer

    Public Function WinProc1(ByVal lMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        If lMsg = HCBT_ACTIVATE Then
            SetWindowPos(wParam, 0, 0, 0, 0, 0, SWP_NOACTIVATE Or SWP_NOSIZE Or SWP_NOZORDER)
            UnhookWindowsHookEx(hHook)
        End If
        WinProc1 = False
    End Function

    Public Function WinProc2(ByVal lMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        'This proc will work with MessageBoxes
        Dim r As RECT, r2 As RECT, x As Integer, y As Integer
        If lMsg = HCBT_ACTIVATE Then
            GetWindowRect(Form1.Handle, r)
            GetWindowRect(wParam, r2)

            ' Computes Form1's center minus half the box's size. For example, a form from left 100
            ' to right 900 and a 300-wide box give x = 100 + 400 - 150 = 350. The divisions are
            ' floating-point, and the result is rounded when stored in an Integer.
            x = r.Left + (r.Right - r.Left) / 2 - (r2.Right - r2.Left) / 2
            y = r.Top + (r.Bottom - r.Top) / 2 - (r2.Bottom - r2.Top) / 2

            SetWindowPos(wParam, 0, x, y, 0, 0, SWP_NOACTIVATE Or SWP_NOSIZE Or SWP_NOZORDER)
            UnhookWindowsHookEx(hHook)
        End If
        WinProc2 = False
    End Function


End Module
