''' <summary>
''' Tests drive the Form1 window by setting its text boxes, clicking its buttons and tiles, and
''' checking the label, the colours and the processes started. Each test gets a freshly shown Form1
''' on an STA thread, which is disposed afterwards, so no state carries between tests. Hover and
''' tile clicks call the protected On... methods through reflection. Clear and exit use real pointer
''' clicks sent by xdotool. ProgramTests runs DraveRa.exe under mono as its own process and finds
''' its window with xwininfo.
''' </summary>
<TestFixture, Apartment(System.Threading.ApartmentState.STA)>
Public Class Form1Tests

    Private Window As DraveRa.Form1

    <SetUp>
    Public Sub ShowForm()
        Window = New DraveRa.Form1()
        Window.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        Window.Dispose()
    End Sub

    ' Raises one of the protected On... event methods that the pointer or a click would call.
    Private Shared Sub Raise(target As Control, method As String, e As EventArgs)
        ' GetMethod looks on Control, where these protected methods are declared, and Invoke
        ' dispatches virtually, so Form1's handlers for the matching events run.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Private Sub Calculate(first As String, second As String)
        Window.Controls("TextBox1").Text = first
        Window.Controls("TextBox2").Text = second
        ' The controls are looked up by name, so a renamed control makes this lookup return
        ' Nothing and the call fail.
        CType(Window.Controls("Button1"), Button).PerformClick()
    End Sub

    <Test>
    Public Sub StartShowsIconAndFiveTiles()
        Assert.That(Window.Text, [Is].EqualTo("ELRADEX Psk"))
        Assert.That(Window.Icon, [Is].Not.Null)
        For tile = 5 To 9
            Assert.That(CType(Window.Controls("PictureBox" & tile), PictureBox).Image, [Is].Not.Null)
        Next
    End Sub

    <Test>
    Public Sub PercentShowsFirstOverSecondTimesHundred()
        ' 25 / 200 × 100 gives 12.5.
        Calculate("25", "200")
        Assert.That(Window.Controls("Label1").Text, [Is].EqualTo("12.5"))
    End Sub

    <Test>
    Public Sub PercentOfTextThatIsNoNumberShowsErrorBox()
        Dim titles As New List(Of String)
        ' PerformClick blocks while the modal error box runs its own message loop, and that loop
        ' still delivers this timer's Tick. Each tick records the title of every open form other
        ' than Window and closes it, which lets PerformClick return.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(open) open IsNot Window).ToList()
                    titles.Add(box.Text)
                    box.Close()
                Next
            End Sub
        closer.Start()
        ' The text boxes of a fresh form hold no number, so this click should raise exactly one
        ' box titled "Error" and leave the label empty.
        CType(Window.Controls("Button1"), Button).PerformClick()
        closer.Dispose()
        Assert.That(titles, [Is].EqualTo({"Error"}))
        Assert.That(Window.Controls("Label1").Text, [Is].Empty)
    End Sub

    <Test>
    Public Sub ClearEmptiesBothBoxesAndResult()
        Calculate("25", "200")
        ' Clicked with the pointer where it shows, as Mono may stack PictureBox2 above it.
        Dim centre = Window.Controls("Button2").PointToScreen(New Point(50, 10))
        Run("xdotool", "mousemove " & centre.X & " " & centre.Y & " click 1")
        Dim deadline = Date.Now.AddSeconds(10)
        ' The click arrives as an X event, so DoEvents pumps messages until the label clears or 10
        ' seconds pass.
        While Window.Controls("Label1").Text <> "" AndAlso Date.Now < deadline
            Application.DoEvents()
        End While
        Assert.That({Window.Controls("TextBox1").Text, Window.Controls("TextBox2").Text, Window.Controls("Label1").Text}, [Is].All.Empty)
    End Sub

    <Test>
    Public Sub ButtonsChangeColourUnderPointerAndBack()
        ' Each tuple holds a button name, then the fore and back colours expected while the
        ' pointer is over it; after it leaves, every button should show black on fuchsia.
        For Each hover In {Tuple.Create("Button1", Color.White, Color.Fuchsia), Tuple.Create("Button2", Color.White, Color.Fuchsia), Tuple.Create("Button3", Color.Red, Color.White)}
            Dim button = Window.Controls(hover.Item1)
            Raise(button, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
            Assert.That({button.ForeColor, button.BackColor}, [Is].EqualTo({hover.Item2, hover.Item3}), hover.Item1)
            Raise(button, "OnMouseLeave", EventArgs.Empty)
            Assert.That({button.ForeColor, button.BackColor}, [Is].EqualTo({Color.Black, Color.Fuchsia}), hover.Item1)
        Next
    End Sub

    <Test>
    Public Sub TilesOpenTheirAddressesThroughExplorer()
        Dim log = IO.Path.GetTempFileName()
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", "stubs"))
        Environment.SetEnvironmentVariable("EXPLORER_LOG", log)
        ' Putting the stubs folder first on PATH and naming a log in EXPLORER_LOG lets an explorer
        ' found there record each address opened.
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        For tile = 5 To 9
            Raise(Window.Controls("PictureBox" & tile), "OnClick", EventArgs.Empty)
        Next
        Dim deadline = Date.Now.AddSeconds(10)
        ' Processes start asynchronously, so the log is polled every 100 ms until it holds five
        ' lines, one per tile, or 10 seconds pass.
        While IO.File.ReadAllLines(log).Length < 5 AndAlso Date.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Assert.That(IO.File.ReadAllLines(log), [Is].EquivalentTo({
            "http://www.facebook.com/sample.profile",
            "https://twitter.com/sample_profile",
            "https://soundcloud.com/sample-profile",
            "https://plus.google.com/u/0/000000000000000000000/posts",
            "http://www.youtube.com/channel/SAMPLE_CHANNEL_ID?feature=guide"}))
    End Sub

    Friend Shared Function Run(command As String, arguments As String) As String
        Dim info As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using started = Process.Start(info)
            ' Output is read to the end before WaitForExit, so a child that fills the pipe cannot
            ' block both processes.
            Dim output = started.StandardOutput.ReadToEnd()
            started.WaitForExit()
            Return output
        End Using
    End Function

End Class

' End ends the whole process, so the program runs on its own, with no other Form1 open, and Button3 is
' clicked in its window.
<TestFixture>
Public Class ProgramTests

    <Test>
    Public Sub ExitEndsTheProgram()
        ' The path is quoted so that mono receives it as one argument even if it contains spaces.
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "DraveRa.exe") & """") With {.UseShellExecute = False})
        Dim window As String = Nothing
        Dim deadline = Date.Now.AddSeconds(30)
        While window Is Nothing AndAlso Date.Now < deadline
            Threading.Thread.Sleep(200)
            ' xwininfo prints one line per window. The first token of the line that contains
            ' Button3's quoted text is that window's id.
            window = Form1Tests.Run("xwininfo", "-root -tree").Split({vbLf}, StringSplitOptions.None).Where(Function(line) line.Contains("""الخروج""")).Select(Function(line) line.Trim().Split(" "c)(0)).FirstOrDefault()
        End While
        Assert.That(window, [Is].Not.Null, "no window shows Button3")
        ' The window may be listed before it takes the pointer: click again until the program ends.
        Do
            Form1Tests.Run("xdotool", "mousemove --window " & window & " 10 10 click 1")
        Loop Until program.WaitForExit(1000) OrElse Date.Now > deadline
        Assert.That(program.HasExited, [Is].True)
        Assert.That(program.ExitCode, [Is].EqualTo(0))
    End Sub

End Class
