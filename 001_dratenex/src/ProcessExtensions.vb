' Declares user32 entry points for changing a window's show state and bringing a window to the
' foreground, both given its handle.
Imports System.Runtime.InteropServices
 
Public Module ProcessExtensions
 
    <DllImport("user32", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
    Public Function ShowWindow(ByVal handle As IntPtr, ByVal nCmdShow As Integer) As Integer
    End Function

    <DllImport("User32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Public Function SetForegroundWindow(ByVal Hwnd As IntPtr) As Integer
    End Function
End Module
