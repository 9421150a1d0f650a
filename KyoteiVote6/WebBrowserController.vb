Imports System.Windows.Forms

''' <summary>
''' Hosts the WebBrowser's ActiveX control as its OLE client site, so the browser can ask this
''' object for IDocHostShowUI and pass its help windows and message boxes (such as script alert and
''' confirm dialogs) to the .NET events below. ComVisible lets COM query the object for those
''' interfaces.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
Public Class WebBrowserController
    Inherits Control
    Implements IOleClientSite
    Implements IDocHostShowUI

    ''' <summary>
    ''' The browser passed to the constructor. It is only used there.
    ''' </summary>
    Private _WebBrowser As WebBrowser

    ''' <summary>
    ''' The browser's ActiveX instance must already exist, for example after its handle is created.
    ''' If it does not, the cast yields Nothing and the SetClientSite call throws.
    ''' </summary>
    Public Sub New(ByVal WebBrowser As WebBrowser)
        _WebBrowser = WebBrowser

        ' Registering Me as the client site is what makes the browser call the two IDocHostShowUI
        ' methods below. Without it, neither event is ever raised.
        CType(_WebBrowser.ActiveXInstance, IOleObject).SetClientSite(Me)
    End Sub

    Public Event ShowHelp As ShowHelpEventHandler
    Public Event ShowMessage As ShowMessageEventHandler

    ''' <summary>
    ''' Wraps the browser's request in ShowHelpEventArgs, converting the native tagPOINT to a Point,
    ''' and lets subscribers decide. If nobody subscribes, RaiseEvent does nothing and Handled stays
    ''' False.
    ''' </summary>
    Private Function IDocHostShowUI_ShowHelp(ByVal hwnd As IntPtr, ByVal pszHelpFile As String, ByVal uCommand As UInteger, ByVal dwData As UInteger, ByVal ptMouse As tagPOINT, ByVal pDispatchObjectHit As Object) As Integer Implements IDocHostShowUI.ShowHelp
        Dim e As ShowHelpEventArgs = New ShowHelpEventArgs(hwnd, pszHelpFile, uCommand, dwData, New Point(ptMouse.x, ptMouse.y), pDispatchObjectHit)

        RaiseEvent ShowHelp(Me, e)

        pDispatchObjectHit = e.DispatchObjectHit

        ' Returning 0 (S_OK) tells the browser the host has shown the help, so it shows none of
        ' its own. Returning 1 (S_FALSE) lets the browser show its default help.
        If (e.Handled) Then
            Return &H0
        Else
            Return &H1
        End If
    End Function

    ''' <summary>
    ''' Follows the same pattern for message boxes. The args start with the incoming lpResult, so a
    ''' handler that leaves Result alone passes the value back unchanged.
    ''' </summary>
    Private Function IDocHostShowUI_ShowMessage(ByVal hwnd As IntPtr, ByVal lpstrText As String, ByVal lpstrCaption As String, ByVal dwType As MsgBoxStyle, ByVal lpstrHelpFile As String, ByVal dwHelpContext As UInteger, ByRef lpResult As Integer) As Integer Implements IDocHostShowUI.ShowMessage
        Dim e As ShowMessageEventArgs = New ShowMessageEventArgs(hwnd, lpstrText, lpstrCaption, dwType, lpstrHelpFile, dwHelpContext, lpResult)

        RaiseEvent ShowMessage(Me, e)

        ' lpResult is ByRef and marshalled In/Out. The Result a handler sets, for example the
        ' button the user picked, therefore reaches the browser.
        lpResult = e.Result

        ' Returning 0 suppresses the browser's own dialog. Returning 1, which happens whenever no
        ' handler sets Handled, lets the browser show the message itself.
        If (e.Handled) Then
            Return &H0
        Else
            Return &H1
        End If
    End Function

    ' Empty methods for IOleClientSite interface
    Public Sub GetContainer(ByRef ppContainer As Object) Implements IOleClientSite.GetContainer
    End Sub

    ''' <summary>
    ''' Left empty, so ppmk stays Nothing.
    ''' </summary>
    Public Sub GetMoniker(ByVal dwAssign As Integer, ByVal dwWhichMoniker As Integer, ByRef ppmk As Object) Implements IOleClientSite.GetMoniker
    End Sub

    Public Sub OnShowWindow(ByVal fShow As Boolean) Implements IOleClientSite.OnShowWindow
    End Sub

    Public Sub RequestNewObjectLayout() Implements IOleClientSite.RequestNewObjectLayout
    End Sub

    Public Sub SaveObject() Implements IOleClientSite.SaveObject
    End Sub

    Public Sub ShowObject() Implements IOleClientSite.ShowObject
    End Sub

    ''' <summary>
    ''' Passed to ShowHelp subscribers. Only Handled and DispatchObjectHit have public setters, so
    ''' the other values stay read-only copies of the browser's arguments.
    ''' </summary>
    Public Class ShowHelpEventArgs

        ''' <summary>
        ''' False by default, so the browser shows its own help unless a handler opts in.
        ''' </summary>
        Private _handled As Boolean = False
        Private _hwnd As IntPtr
        Private _pszHelpFile As String
        Private _uCommand As UInteger
        Private _dwData As UInteger
        ''' <summary>
        ''' Position taken from the caller's tagPOINT fields x and y.
        ''' </summary>
        Private _ptMouse As Point
        Private _pDispatchObjectHit As Object

        Public Property Handled As Boolean
            Get
                Return _handled
            End Get
            Set(ByVal value As Boolean)
                _handled = value
            End Set
        End Property

        Public Property Handle As IntPtr
            Get
                Return _hwnd
            End Get
            Private Set(value As IntPtr)
                _hwnd = value
            End Set
        End Property

        Public Property HelpFile As String
            Get
                Return _pszHelpFile
            End Get
            Private Set(value As String)
                _pszHelpFile = value
            End Set
        End Property

        Public Property Command As UInteger
            Get
                Return _uCommand
            End Get
            Private Set(value As UInteger)
                _uCommand = value
            End Set
        End Property

        Public Property Data As UInteger
            Get
                Return _dwData
            End Get
            Private Set(value As UInteger)
                _dwData = value
            End Set
        End Property

        Public Property Mouse As Point
            Get
                Return _ptMouse
            End Get
            Private Set(value As Point)
                _ptMouse = value
            End Set
        End Property

        Public Property DispatchObjectHit As Object
            Get
                Return _pDispatchObjectHit
            End Get
            Set(value As Object)
                _pDispatchObjectHit = value
            End Set
        End Property

        Public Sub New(ByVal hwnd As IntPtr, ByVal pszHelpFile As String, ByVal uCommand As UInteger, ByVal dwData As UInteger, ByVal ptMouse As Point, ByVal pDispatchObjectHit As Object)
            Me.Handle = hwnd
            Me.HelpFile = pszHelpFile
            Me.Command = uCommand
            Me.Data = dwData
            Me.Mouse = ptMouse
            Me.DispatchObjectHit = pDispatchObjectHit
        End Sub

    End Class

    ''' <summary>
    ''' Passed to ShowMessage subscribers. Only Handled and Result can be changed; every other value
    ''' is a read-only copy of the browser's arguments.
    ''' </summary>
    Public Class ShowMessageEventArgs

        ''' <summary>
        ''' False by default, so the browser's own message box appears unless a handler sets it.
        ''' </summary>
        Private _handled As Boolean = False
        Private _hwnd As IntPtr
        Private _lpstrText As String
        Private _lpstrCaption As String
        Private _dwType As MsgBoxStyle
        Private _lpstrHelpFile As String
        Private _dwHelpContext As UInteger
        ''' <summary>
        ''' Seeded from the caller's lpResult and copied back to it after the event.
        ''' </summary>
        Private _lpResult As Integer

        Public Property Handled As Boolean
            Get
                Return _handled
            End Get
            Set(ByVal value As Boolean)
                _handled = value
            End Set
        End Property

        Public Property Handle As IntPtr
            Get
                Return _hwnd
            End Get
            Private Set(value As IntPtr)
                _hwnd = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return _lpstrText
            End Get
            Private Set(value As String)
                _lpstrText = value
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _lpstrCaption
            End Get
            Private Set(value As String)
                _lpstrCaption = value
            End Set
        End Property

        ''' <summary>
        ''' The style flags from dwType, which the interface marshals as a 32-bit unsigned value.
        ''' </summary>
        Public Property Type As MsgBoxStyle
            Get
                Return _dwType
            End Get
            Private Set(value As MsgBoxStyle)
                _dwType = value
            End Set
        End Property

        Public Property HelpFile As String
            Get
                Return _lpstrHelpFile
            End Get
            Private Set(value As String)
                _lpstrHelpFile = value
            End Set
        End Property

        Public Property HelpContext As UInteger
            Get
                Return _dwHelpContext
            End Get
            Private Set(value As UInteger)
                _dwHelpContext = value
            End Set
        End Property

        ''' <summary>
        ''' Publicly settable, because this is the value handed back to the browser as the dialog's
        ''' result.
        ''' </summary>
        Public Property Result As Integer
            Get
                Return _lpResult
            End Get
            Set(value As Integer)
                _lpResult = value
            End Set
        End Property

        ''' <summary>
        ''' lpResult is ByRef here but is only read.
        ''' </summary>
        Public Sub New(ByVal hwnd As IntPtr, ByVal lpstrText As String, ByVal lpstrCaption As String, ByVal dwType As MsgBoxStyle, ByVal lpstrHelpFile As String, ByVal dwHelpContext As UInteger, ByRef lpResult As Integer)
            Me.Handle = hwnd
            Me.Text = lpstrText
            Me.Caption = lpstrCaption
            Me.Type = dwType
            Me.HelpFile = lpstrHelpFile
            Me.HelpContext = dwHelpContext
            Me.Result = lpResult
        End Sub

    End Class

    ''' <summary>
    ''' These nested delegates give the two events their strongly typed argument classes.
    ''' </summary>
    Public Delegate Sub ShowHelpEventHandler(ByVal sender As Object, ByVal e As ShowHelpEventArgs)
    Public Delegate Sub ShowMessageEventHandler(ByVal sender As Object, ByVal e As ShowMessageEventArgs)

End Class

''' <summary>
''' Managed declaration of the MSHTML IDocHostShowUI COM interface. The Guid must match the
''' interface's IID. Because the interface derives from IUnknown, methods are bound by vtable
''' position, so ShowMessage must stay declared before ShowHelp.
''' </summary>
<System.Runtime.InteropServices.ComImport()> _
 <System.Runtime.InteropServices.ComVisible(True)> _
 <System.Runtime.InteropServices.Guid("C4D244B0-D43E-11CF-893B-00AA00BDCE1A")> _
 <System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)> _
Public Interface IDocHostShowUI
    ''' <summary>
    ''' PreserveSig keeps the HRESULT as the Integer return value. A return of 1 therefore reaches
    ''' the browser as S_FALSE instead of being turned into an exception.
    ''' </summary>
    <System.Runtime.InteropServices.PreserveSig()> _
    Function ShowMessage(ByVal hwnd As IntPtr, _
                         <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal lpstrText As String, _
                         <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal lpstrCaption As String, _
                         <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U4)> ByVal dwType As MsgBoxStyle, _
                         <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal lpstrHelpFile As String, _
                         <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U4)> ByVal dwHelpContext As UInteger, _
                         <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.Out()> ByRef lpResult As Integer) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)> Integer

    ''' <summary>
    ''' ptMouse arrives as a struct by value, and pDispatchObjectHit is marshalled as an IDispatch
    ''' object.
    ''' </summary>
    <System.Runtime.InteropServices.PreserveSig()> _
    Function ShowHelp(ByVal hwnd As IntPtr, _
                      <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pszHelpFile As String, _
                      <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U4)> ByVal uCommand As UInteger, _
                      <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U4)> ByVal dwData As UInteger, _
                      <System.Runtime.InteropServices.[In](), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)> ByVal ptMouse As tagPOINT, _
                      <System.Runtime.InteropServices.Out(), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> ByVal pDispatchObjectHit As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)> Integer

End Interface
