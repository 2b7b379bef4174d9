' Declares a minimal slice of the COM web browser interfaces. They are marked with TypeIdentifier
' so that they match the full interop types by GUID. Only navigation, the name and visibility are
' reachable through them.
Option Strict Off
Option Explicit On

Imports dratenex
Imports System.Runtime.InteropServices

Namespace Global.SHDocVw
	
	<ComImport(), Guid("D30C1661-CDAF-11D0-8A3E-00C04FC9E26E"), System.Reflection.DefaultMember("Name"), TypeIdentifier()> _
	Public Interface IWebBrowser2
		Inherits IWebBrowserApp
		
		''' <summary>
		''' Reserves four vtable slots so that Navigate and the later members sit at the offsets the
		''' COM interface expects; removing it would shift every call.
		''' </summary>
		Sub _VtblGap1_4()
		<DispId(104)> Sub Navigate(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal URL As String, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByRef Flags As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByRef TargetFrameName As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByRef PostData As Object, <[In](), [Optional](), MarshalAs(UnmanagedType.Struct)> ByRef Headers As Object)
		<DispId(0)> Overloads ReadOnly Property Name() As <MarshalAs(UnmanagedType.BStr)> String
		<DispId(402)> Shadows Property Visible() As Boolean
	End Interface
	
	<ComImport(), Guid("0002DF05-0000-0000-C000-000000000046"), System.Reflection.DefaultMember("Name"), TypeIdentifier()> _
	Public Interface IWebBrowserApp
		Inherits IWebBrowser
		
		<DispId(0)> Overloads ReadOnly Property Name() As <MarshalAs(UnmanagedType.BStr)> String
	End Interface
	
End Namespace
