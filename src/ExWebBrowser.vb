Imports System.Runtime.InteropServices

''' <summary>
''' WebBrowser that also raises the browser's NewWindow2 event, so that a page's pop-up can be
''' handed to another pane (Main.vb) through Application and RegisterAsBrowser.
''' </summary>
Public Class ExWebBrowser
    Inherits WebBrowser

    Private cookie As AxHost.ConnectionPointCookie
    Private sink As ExWebBrowserEventSink

    Public Event NewWindow2 As WebBrowserNewWindow2EventHandler

    Public Sub New()
    End Sub

    ''' <summary>
    ''' ブラウザのイベント（DWebBrowserEvents2）に接続する
    ''' </summary>
    Protected Overrides Sub CreateSink()
        MyBase.CreateSink()
        sink = New ExWebBrowserEventSink(Me)
        cookie = New AxHost.ConnectionPointCookie(Me.ActiveXInstance, sink, GetType(DWebBrowserEvents2))
    End Sub

    Protected Overrides Sub DetachSink()
        If cookie IsNot Nothing Then
            cookie.Disconnect()
            cookie = Nothing
        End If
        MyBase.DetachSink()
    End Sub

    Protected Overridable Sub OnNewWindow2(ByVal e As WebBrowserNewWindow2EventArgs)
        RaiseEvent NewWindow2(Me, e)
    End Sub

    ''' <summary>
    ''' The browser object itself, which NewWindow2 takes back as the window for a pop-up.
    ''' </summary>
    Public ReadOnly Property Application() As Object
        Get
            Return Me.ActiveXInstance.Application
        End Get
    End Property

    Public Property RegisterAsBrowser() As Boolean
        Get
            Return Me.ActiveXInstance.RegisterAsBrowser
        End Get
        Set(ByVal value As Boolean)
            Me.ActiveXInstance.RegisterAsBrowser = value
        End Set
    End Property

    <ClassInterface(ClassInterfaceType.None)> _
    Private Class ExWebBrowserEventSink
        Inherits StandardOleMarshalObject
        Implements DWebBrowserEvents2

        Private browser As ExWebBrowser

        Public Sub New(ByVal browser As ExWebBrowser)
            Me.browser = browser
        End Sub

        ''' <summary>
        ''' What the handler sets in e goes back to the browser through the ByRef arguments.
        ''' </summary>
        Public Sub NewWindow2(ByRef ppDisp As Object, ByRef cancel As Boolean) Implements DWebBrowserEvents2.NewWindow2
            Dim e As New WebBrowserNewWindow2EventArgs(ppDisp, cancel)
            browser.OnNewWindow2(e)
            ppDisp = e.ppDisp
            cancel = e.Cancel
        End Sub
    End Class
End Class

Public Class WebBrowserNewWindow2EventArgs
    Inherits System.ComponentModel.CancelEventArgs

    Public Property ppDisp As Object

    Public Sub New(ByVal ppDisp As Object, ByVal cancel As Boolean)
        MyBase.New(cancel)
        Me.ppDisp = ppDisp
    End Sub
End Class
