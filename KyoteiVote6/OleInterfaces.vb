' The OLE interfaces WebBrowserController implements (IOleClientSite) and casts the browser to (IOleObject).
<System.Runtime.InteropServices.ComImport()>
<System.Runtime.InteropServices.ComVisible(True)>
<System.Runtime.InteropServices.Guid("00000118-0000-0000-C000-000000000046")>
<System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)>
Public Interface IOleClientSite
    Sub SaveObject()
    Sub GetMoniker(ByVal dwAssign As Integer, ByVal dwWhichMoniker As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByRef ppmk As Object)
    Sub GetContainer(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)> ByRef ppContainer As Object)
    Sub ShowObject()
    Sub OnShowWindow(ByVal fShow As Boolean)
    Sub RequestNewObjectLayout()
End Interface

<System.Runtime.InteropServices.ComImport()>
<System.Runtime.InteropServices.Guid("00000112-0000-0000-C000-000000000046")>
<System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)>
Public Interface IOleObject
    ' SetClientSite is the first method of IOleObject's table: the only one the program calls.
    Sub SetClientSite(ByVal pClientSite As IOleClientSite)
End Interface
