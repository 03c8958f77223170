Imports System.Runtime.InteropServices
Partial Public Class App1
    Inherits System.Windows.Forms.Form

#Region " PInvoke: Findwindow, ect..."

    ''' <summary>
    ''' Auto binds to the Unicode entry point on current Windows. Returns zero when no match is
    ''' found. A zero parent searches the desktop's top-level windows, and a zero second handle
    ''' starts from the first child. Nothing for either string matches any class or title. LPTStr
    ''' passes each string by value, so Nothing goes out as a null pointer.
    ''' </summary>
    Private Declare Auto Function FindWindowEx Lib "user32" (ByVal hWnd1 As Integer,
      ByVal Hwnd As Integer, <MarshalAs(UnmanagedType.LPTStr)> ByVal lpsz1 As String,
      <MarshalAs(UnmanagedType.LPTStr)> ByVal lpsz2 As String) As Integer

    ''' <summary>
    ''' Blocks until the target window has processed the message.
    ''' </summary>
    Private Declare Function SendMessage Lib "USER32.DLL" (ByVal hWnd As IntPtr,
       ByVal Wmsg As Integer, ByVal wParam As Integer,
       ByVal lParam As IntPtr) As Integer

    ''' <summary>
    ''' Auto binds to the Unicode entry point on current Windows. Returns nonzero if the window was
    ''' visible before the call.
    ''' </summary>
    Private Declare Auto Function ShowWindow Lib "user32" (ByVal hWnd As Integer,
      ByVal nCmdShow As Integer) As Integer

#End Region

End Class
