' Stand-in for IWebBrowser of the Windows web browser control's COM library (SHDocVw; no COM under
' Mono). 001's SHDocVw.vb embeds IWebBrowserApp and IWebBrowser2, which inherit it; nothing calls
' its members, so it declares none.

Imports System.Runtime.InteropServices

Namespace SHDocVw
    <ComImport(), Guid("EAB22AC1-30C1-11CF-A7EB-0000C05BAE0B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)>
    Public Interface IWebBrowser
    End Interface
End Namespace
