' Win32 imports for fetching a window's system menu and appending items or separators to it,
' together with the flag values those calls take.
Imports System.Runtime.InteropServices
Module modSystem_menu_strip
    ''' <summary>
    ''' Flags combine with Or; MF_STRING is zero and adds no bits.
    ''' </summary>
    <Flags()>
    Public Enum MenuFlags
        MF_STRING = &H0
        MF_BYPOSITION = &H400
        MF_SEPARATOR = &H800
        MF_REMOVE = &H1000
    End Enum

    <DllImport("user32.dll")>
    Public Function GetSystemMenu(ByVal hWnd As IntPtr,
    Optional ByVal bRevert As Boolean = False) As IntPtr
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto)>
    Public Function AppendMenu(ByVal hMenu As IntPtr,
        ByVal uFlags As MenuFlags, ByVal uIDNewItem As Integer, ByVal lpNewItem As String) As Boolean
    End Function

End Module
