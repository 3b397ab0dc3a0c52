Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Threading
Imports ComputerBuddy.My.MyProject

' Starts the program once, as its own start does, with a microphone the tests speak into.
<SetUpFixture>
Public Class Program
    Shared ReadOnly microphone As New StandardInput()
    Shared speaker As IO.StringWriter

    <SetUp>
    Public Sub Start()
        Console.SetIn(microphone)
        ' Under load Mono's Windows Forms at times fails to open the display once libgdiplus has
        ' opened and closed it; a connection held for the run avoids that.
        XOpenDisplay(Nothing)
        Dim application As New ComputerBuddy.My.MyApplication()
        Call application.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(application, Nothing)
        Forms.frmEngine.Show()
        Pump()
    End Sub

    ' Lets the forms handle what is waiting, timers included.
    Public Shared Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    Public Shared Sub Say(ByVal utterance As String)
        microphone.Heard.Add(utterance)
        Pump()
    End Sub

    ' What the program speaks from here on.
    Public Shared Sub Listen()
        speaker = New IO.StringWriter()
        Console.SetOut(speaker)
    End Sub

    Public Shared Function Spoken() As String()
        Return speaker.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Public Shared Function Saved(ByVal fileName As String) As String
        Return IO.File.ReadAllText(Forms.frmEngine.MyPath & fileName)
    End Function

    ' Raises a control's event as a user would, e.g. Raise(label, "OnClick").
    Public Shared Sub Raise(ByVal control As Control, ByVal onEvent As String, Optional ByVal e As EventArgs = Nothing)
        Call control.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {If(e, EventArgs.Empty)})
        Pump(50)
    End Sub

    Public Shared Function Mouse(Optional ByVal button As MouseButtons = MouseButtons.None) As MouseEventArgs
        Return New MouseEventArgs(button, 1, 0, 0, 0)
    End Function

    Public Shared Sub Tray(ByVal button As MouseButtons)
        Call GetType(ComputerBuddy.frmEngine).GetMethod("NotifyIcon2_MouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.frmEngine, {Forms.frmEngine.NotifyIcon2, Mouse(button)})
        Pump(50)
    End Sub

    ' A text box in a window of its own that has the keyboard, as the desktop gives it to the
    ' window last clicked: the desktop's active window is set as a window manager sets it.
    Public Shared Function FocusedTextBox() As TextBox
        Dim box As New TextBox()
        Dim window As New Form()
        window.Controls.Add(box)
        window.Show()
        Dim display = XOpenDisplay(Nothing)
        XChangeProperty(display, XDefaultRootWindow(display), XInternAtom(display, "_NET_ACTIVE_WINDOW", False), New IntPtr(33), 32, 0, {window.Handle}, 1)
        XCloseDisplay(display)
        box.Focus()
        Pump()
        Return box
    End Function

    <DllImport("libX11.so.6")> Shared Function XOpenDisplay(ByVal name As String) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Shared Function XDefaultRootWindow(ByVal display As IntPtr) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Shared Function XInternAtom(ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Shared Function XChangeProperty(ByVal display As IntPtr, ByVal window As IntPtr, ByVal [property] As IntPtr, ByVal type As IntPtr, ByVal format As Integer, ByVal mode As Integer, ByVal data As IntPtr(), ByVal elements As Integer) As Integer
    End Function
    <DllImport("libX11.so.6")> Shared Function XCloseDisplay(ByVal display As IntPtr) As Integer
    End Function

    Class StandardInput
        Inherits IO.TextReader
        Public ReadOnly Heard As New BlockingCollection(Of String)

        Public Overrides Function ReadLine() As String
            Return Heard.Take()
        End Function
    End Class
End Class

' Each test starts with nothing spoken yet and the panel's hide timer stopped.
Public MustInherit Class ProgramTest
    <SetUp>
    Public Sub Quiet()
        Program.Listen()
        Forms.frmEngine.Timer3.Enabled = False
    End Sub
End Class
