Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' Closing the window ends the whole program (End), so this test starts the program in a process
''' of its own and closes its window the way a window manager does (WM_DELETE_WINDOW).
''' </summary>
Public Class CloseTests
    <StructLayout(LayoutKind.Sequential, Size:=192)>
    Private Structure XClientMessageEvent
        Public Type As Integer
        Public Serial As IntPtr
        Public SendEvent As Integer
        Public Display As IntPtr
        Public Window As IntPtr
        Public MessageType As IntPtr
        Public Format As Integer
        Public Data0 As IntPtr
    End Structure

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
    Private Declare Function XDefaultRootWindow Lib "libX11.so.6" (display As IntPtr) As IntPtr
    Private Declare Function XQueryTree Lib "libX11.so.6" (display As IntPtr, window As IntPtr, ByRef root As IntPtr, ByRef parent As IntPtr, ByRef children As IntPtr, ByRef count As Integer) As Integer
    Private Declare Function XFetchName Lib "libX11.so.6" (display As IntPtr, window As IntPtr, ByRef name As IntPtr) As Integer
    Private Declare Function XInternAtom Lib "libX11.so.6" (display As IntPtr, name As String, onlyIfExists As Boolean) As IntPtr
    Private Declare Function XSendEvent Lib "libX11.so.6" (display As IntPtr, window As IntPtr, propagate As Boolean, mask As IntPtr, ByRef e As XClientMessageEvent) As Integer
    Private Declare Function XFlush Lib "libX11.so.6" (display As IntPtr) As Integer
    Private Delegate Function XErrorHandler(display As IntPtr, e As IntPtr) As Integer
    Private Declare Function XSetErrorHandler Lib "libX11.so.6" (handler As XErrorHandler) As IntPtr
    ' A window can go (the splash closing) between listing it and reading its name: X errors are
    ' ignored instead of ending the test run.
    Private Shared ReadOnly IgnoreErrors As XErrorHandler = Function(display, e) 0

    ''' <summary>The program's main windows on the display; the test run's own program has one too.</summary>
    Private Function MainWindows(display As IntPtr) As List(Of IntPtr)
        Dim root, parent, children As IntPtr, count As Integer, name As IntPtr
        Dim found As New List(Of IntPtr)
        XQueryTree(display, XDefaultRootWindow(display), root, parent, children, count)
        For i = 0 To count - 1
            Dim window = Marshal.ReadIntPtr(children, i * IntPtr.Size)
            If XFetchName(display, window, name) <> 0 AndAlso Marshal.PtrToStringAnsi(name).StartsWith("BRIDGframe CHBDC") Then found.Add(window)
        Next
        Return found
    End Function

    <Fact>
    Public Sub ClosingTheWindowEndsTheProgram()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        XSetErrorHandler(IgnoreErrors)
        Dim display = XOpenDisplay(IntPtr.Zero)
        Dim before = MainWindows(display)
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(folder, "BRIDGframe.exe") & """") With {.WorkingDirectory = folder, .UseShellExecute = False})
        Dim window As IntPtr
        For tries = 1 To 100
            Threading.Thread.Sleep(200)
            window = MainWindows(display).Except(before).FirstOrDefault()
            If window <> IntPtr.Zero Then Exit For
        Next
        Assert.NotEqual(IntPtr.Zero, window)
        Assert.False(program.HasExited)
        Dim close As New XClientMessageEvent With {.Type = 33, .Window = window, .Format = 32,
            .MessageType = XInternAtom(display, "WM_PROTOCOLS", False), .Data0 = XInternAtom(display, "WM_DELETE_WINDOW", False)}
        XSendEvent(display, window, False, IntPtr.Zero, close)
        XFlush(display)
        Assert.True(program.WaitForExit(20000))
    End Sub
End Class
