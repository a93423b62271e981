' Declares a COM dispatch event interface exposing only the new-window request, with its handler
' delegate and dispatch ID.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

<ComImport(), _
Guid("34A715A0-6587-11D0-924A-0020AFC7AC4D"), _
InterfaceType(ComInterfaceType.InterfaceIsIDispatch), _
TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)> _
Public Interface DWebBrowserEvents2
    <DispId(DISPID.NEWWINDOW2)> _
    Sub NewWindow2(<[In](), Out(), MarshalAs(UnmanagedType.IDispatch)> ByRef ppDisp As Object, <[In](), Out()> ByRef cancel As Boolean)
End Interface

Public Delegate Sub WebBrowserNewWindow2EventHandler(ByVal sender As Object, ByVal e As WebBrowserNewWindow2EventArgs)

Public Enum DISPID As Integer
    NEWWINDOW2 = 251
End Enum
