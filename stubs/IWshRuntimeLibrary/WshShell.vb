' Stand-in for the Windows Script Host COM interop (IWshRuntimeLibrary), which has no COM server
' under Mono. dratenex only reads a shortcut's target: WshShellClass.CreateShortcut(path).TargetPath.
' TargetPath is read from the .lnk file's LinkInfo (Shell Link binary format, MS-SHLLINK): the
' local base path or the network share name, followed by the common path suffix. A file that is
' missing or holds no LinkInfo gives an empty TargetPath.
Imports System.IO
Imports System.Text

Namespace IWshRuntimeLibrary

    Public Interface IWshShortcut
        ReadOnly Property FullName As String
        ReadOnly Property TargetPath As String
    End Interface

    Public Class WshShellClass
        Public Function CreateShortcut(pathLink As String) As Object
            Return New WshShortcut(pathLink)
        End Function
    End Class

    Friend Class WshShortcut
        Implements IWshShortcut

        Private ReadOnly path As String
        Private ReadOnly target As String

        Public Sub New(pathLink As String)
            path = pathLink
            target = If(File.Exists(pathLink), ReadTarget(File.ReadAllBytes(pathLink)), "")
        End Sub

        Public ReadOnly Property FullName As String Implements IWshShortcut.FullName
            Get
                Return path
            End Get
        End Property

        Public ReadOnly Property TargetPath As String Implements IWshShortcut.TargetPath
            Get
                Return target
            End Get
        End Property

        Private Const ShellLinkHeaderSize As Integer = &H4C
        Private Const HasLinkTargetIDList As Integer = &H1
        Private Const HasLinkInfo As Integer = &H2
        Private Const VolumeIDAndLocalBasePath As Integer = &H1
        Private Const CommonNetworkRelativeLinkAndPathSuffix As Integer = &H2

        Private Shared Function ReadTarget(data As Byte()) As String
            If data.Length < ShellLinkHeaderSize OrElse BitConverter.ToInt32(data, 0) <> ShellLinkHeaderSize Then Return ""
            Dim linkFlags As Integer = BitConverter.ToInt32(data, &H14)
            Dim position As Integer = ShellLinkHeaderSize
            If (linkFlags And HasLinkTargetIDList) <> 0 Then position += 2 + BitConverter.ToUInt16(data, position)
            If (linkFlags And HasLinkInfo) = 0 OrElse position + 28 > data.Length Then Return ""

            Dim info As Integer = position
            Dim headerSize As Integer = BitConverter.ToInt32(data, info + 4)
            Dim infoFlags As Integer = BitConverter.ToInt32(data, info + 8)
            Dim unicode As Boolean = headerSize >= &H24
            Dim suffix As String = If(unicode, ReadUnicode(data, info + BitConverter.ToInt32(data, info + 32)), ReadAnsi(data, info + BitConverter.ToInt32(data, info + 24)))

            If (infoFlags And VolumeIDAndLocalBasePath) <> 0 Then
                Dim basePath As String = If(unicode, ReadUnicode(data, info + BitConverter.ToInt32(data, info + 28)), ReadAnsi(data, info + BitConverter.ToInt32(data, info + 16)))
                Return basePath & suffix
            End If
            If (infoFlags And CommonNetworkRelativeLinkAndPathSuffix) <> 0 Then
                Dim network As Integer = info + BitConverter.ToInt32(data, info + 20)
                Dim netName As String = ReadAnsi(data, network + BitConverter.ToInt32(data, network + 8))
                Return If(suffix = "", netName, netName & "\" & suffix)
            End If
            Return ""
        End Function

        Private Shared Function ReadAnsi(data As Byte(), start As Integer) As String
            Dim finish As Integer = Array.IndexOf(data, CByte(0), start)
            Return Encoding.Default.GetString(data, start, finish - start)
        End Function

        Private Shared Function ReadUnicode(data As Byte(), start As Integer) As String
            Dim finish As Integer = start
            While data(finish) <> 0 OrElse data(finish + 1) <> 0
                finish += 2
            End While
            Return Encoding.Unicode.GetString(data, start, finish - start)
        End Function
    End Class

End Namespace
