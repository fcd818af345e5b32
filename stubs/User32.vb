' Stand-in for the window functions of Windows' user32.dll (GetWindowLong, SetWindowLong,
' GetSystemMetrics), which this machine lacks. They work on the form whose handle they are given:
' the window style's size box (WS_SIZEBOX) is the form's sizable border; the fixed frame is the
' system's fixed frame border.

Public Module User32

    Private Const WS_SIZEBOX As Integer = &H40000

    ' The window style (nIndex -16, GWL_STYLE): WS_SIZEBOX when the form can be sized
    Public Function GetWindowLong(ByVal hWnd As IntPtr, ByVal nIndex As Integer) As Integer
        Dim Fenster As Form = CType(Control.FromHandle(hWnd), Form)
        Return If(Fenster.FormBorderStyle = FormBorderStyle.Sizable, WS_SIZEBOX, 0)
    End Function

    ' Sets the window style: with WS_SIZEBOX the form gets a sizable border, without it a fixed one
    Public Function SetWindowLong(ByVal hWnd As IntPtr, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
        Dim Vorher As Integer = GetWindowLong(hWnd, nIndex)
        CType(Control.FromHandle(hWnd), Form).FormBorderStyle = If((dwNewLong And WS_SIZEBOX) <> 0, FormBorderStyle.Sizable, FormBorderStyle.FixedSingle)
        Return Vorher
    End Function

    ' SM_CXFIXEDFRAME (7) and SM_CYFIXEDFRAME (8): width and height of the fixed frame
    Public Function GetSystemMetrics(ByVal nIndex As Integer) As Integer
        Return If(nIndex = 7, SystemInformation.FixedFrameBorderSize.Width, SystemInformation.FixedFrameBorderSize.Height)
    End Function

End Module
