Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The program's jobs: the built exe started as a user starts it, and the main form the application framework creates.
''' </summary>
Public Class QuikSearchTests

    ''' <summary>
    ''' Native Xlib entry points used only by CloseWindow; Long is 64-bit here, matching the C long
    ''' in Xlib's event layout on 64-bit Linux.
    ''' </summary>
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XInternAtom Lib "libX11.so.6" (ByVal display As IntPtr, ByVal name As String, ByVal onlyIfExists As Boolean) As IntPtr
    Private Declare Function XSendEvent Lib "libX11.so.6" (ByVal display As IntPtr, ByVal window As IntPtr, ByVal propagate As Boolean, ByVal mask As IntPtr, ByVal xEvent As Long()) As Integer
    Private Declare Function XCloseDisplay Lib "libX11.so.6" (ByVal display As IntPtr) As Integer

    ''' <summary>Starts the built exe under mono and waits for its main window; returns the window's X id, or 0.</summary>
    Private Shared Function StartProgram(ByRef program As Process) As Long
        ' The assembly that defines the main form is the built exe, so its path is what a user
        ' would launch.
        Dim exe As String = GetType(QuikSearchMainForm).Assembly.Location
        ' The path is wrapped in quotes so a folder name with spaces stays one argument to mono.
        program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        ' Polls for up to 30 seconds, stopping early if the program exits before any window
        ' appears.
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do While Date.Now < deadline AndAlso Not program.HasExited
            ' The anchored pattern matches only a window whose title is exactly the program's
            ' name; xdotool prints one matching id per line.
            Dim search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --name ""^QuikSearch America$""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim found As String = search.StandardOutput.ReadToEnd().Trim()
            search.WaitForExit()
            ' With several matches, only the first id is used.
            If found <> "" Then Return CLng(found.Split(ControlChars.Lf)(0))
            Threading.Thread.Sleep(500)
        Loop
        Return 0
    End Function

    ''' <summary>Asks the window to close as a window manager does: a WM_DELETE_WINDOW message.</summary>
    Private Shared Sub CloseWindow(ByVal window As Long)
        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
        ' Twenty-four longs fill a whole XEvent; 0 is the event type, 4 the window, 5 the message
        ' type, 6 the data format, 7 the first data word.
        Dim xEvent(23) As Long
        xEvent(0) = 33 'ClientMessage
        xEvent(4) = window
        xEvent(5) = XInternAtom(display, "WM_PROTOCOLS", False).ToInt64()
        xEvent(6) = 32 'format
        xEvent(7) = XInternAtom(display, "WM_DELETE_WINDOW", False).ToInt64()
        ' A zero mask with no propagation delivers the event to the client that created the
        ' window, which is the program itself.
        XSendEvent(display, New IntPtr(window), False, IntPtr.Zero, xEvent)
        XCloseDisplay(display)
    End Sub

    <Fact>
    Public Sub StartShowsTheQuikSearchAmericaWindow()
        Dim program As Process = Nothing
        Dim window As Long = StartProgram(program)
        Try
            Assert.NotEqual(0L, window)
            Assert.False(program.HasExited)
        Finally
            ' Runs even when an assertion fails, so no started program is left running.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ClosingTheWindowEndsTheProgram()
        Dim program As Process = Nothing
        Dim window As Long = StartProgram(program)
        Assert.NotEqual(0L, window)
        CloseWindow(window)
        Dim ended As Boolean = program.WaitForExit(20000)
        ' Kills before asserting, so a hung program does not outlive the test.
        If Not ended Then program.Kill()
        Assert.True(ended)
        Assert.Equal(0, program.ExitCode)
    End Sub

    <Fact>
    Public Sub TabsHoldOneDockedBrowserEach()
        Using form As New QuikSearchMainForm()
            ' Searches only the form's direct children.
            Dim tabs As TabControl = CType(form.Controls.Find("QuikSearchTabs", False)(0), TabControl)
            Dim titles As String() = {"Google", "Yahoo", "AltaVista", "Ask Jeeves", "MSN Search", "Lycos", "AOL Search", "Dogpile", "About QuikSearch", "About This Version"}
            Assert.Equal(titles, tabs.TabPages.Cast(Of TabPage)().Select(Function(tab) tab.Text).ToArray())
            ' Covers the first nine tabs; the last about tab is checked only for its title.
            For index As Integer = 0 To 8
                Dim browser As WebBrowser = Assert.IsType(Of WebBrowser)(Assert.Single(tabs.TabPages(index).Controls))
                Assert.Equal(DockStyle.Fill, browser.Dock)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutThisVersionShowsNameMakerVersionAndDate()
        Using form As New QuikSearchMainForm()
            Dim label As Control = form.Controls.Find("AboutVersion1", True)(0)
            ' Blank entries are dropped, so empty lines in the label do not count.
            Dim lines As String() = label.Text.Split({ControlChars.CrLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal({"QuikSearch America", "By SampleSoft.example", "This Version: 1.0", "Published: June 2006"}, lines)
        End Using
    End Sub
End Class
