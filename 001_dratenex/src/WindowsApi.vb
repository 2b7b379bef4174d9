' Wraps the Win32 FlashWindowEx call so a window can flash its title bar, its taskbar button or
' both. FlashWindow fills a FLASHWINFO structure from its arguments and sets cbSize last from the
' marshalled size. It then passes the structure to FlashWindowEx, and it returns False for a zero
' handle or any exception.
Imports System.Runtime.InteropServices
Public Class WindowsApi
    <StructLayout(LayoutKind.Sequential)>
    Public Structure FLASHWINFO
        Public cbSize As UInt32
        Public hwnd As IntPtr
        Public dwFlags As FlashWindowFlags
        Public uCount As UInt32
        Public dwTimeout As UInt32
    End Structure
    Public Enum FlashWindowFlags As UInt32
        FLASHW_STOP = 0
        FLASHW_CAPTION = 1
        FLASHW_TRAY = 2
        FLASHW_ALL = 3
        FLASHW_TIMER = 4
        FLASHW_TIMERNOFG = 12
    End Enum
    Public Shared Function FlashWindow(ByRef handle As IntPtr, FlashTitleBar As Boolean, FlashTray As Boolean, FlashCount As Integer) As Boolean
        If handle = Nothing Then Return False
        Try
            Dim pfwi As New FLASHWINFO
            With pfwi
                .hwnd = handle
                ' With neither flag set, dwFlags stays 0, which is FLASHW_STOP.
                If FlashTitleBar Then .dwFlags = .dwFlags Or FlashWindowFlags.FLASHW_CAPTION
                If FlashTray Then .dwFlags = .dwFlags Or FlashWindowFlags.FLASHW_TRAY
                .uCount = FlashCount
                ' A count of 0 adds FLASHW_TIMERNOFG, so the window keeps flashing until it comes
                ' to the foreground.
                If FlashCount = 0 Then .dwFlags = .dwFlags Or FlashWindowFlags.FLASHW_TIMERNOFG
                .dwTimeout = 0
                .cbSize = Runtime.InteropServices.Marshal.SizeOf(pfwi)
            End With
            Return FlashWindowEx(pfwi)
        Catch
            Return False
        End Try
    End Function
    Private Declare Function FlashWindowEx Lib "User32" (ByRef fwInfo As FLASHWINFO) As Boolean
End Class
