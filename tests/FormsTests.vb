Imports NewSGFG_RespawnBeta.My

''' <summary>
''' Drives the forms through their own controls and handlers, as the program joins them. The
''' tools run from the output folder with stubs/ on PATH, as the README's commands set up.
''' </summary>
Public Class FormsTests
    Implements IDisposable

    Private Const StateFile As String = "sgfgsysproxy.state"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts in the test assembly's
    ''' folder with no state file left over. File.Delete does nothing when the file is absent.
    ''' </summary>
    Public Sub New()
        Environment.CurrentDirectory = Path.GetDirectoryName(GetType(FormsTests).Assembly.Location)
        File.Delete(StateFile)
    End Sub

    ''' <summary>
    ''' Setting a My.Forms default instance to Nothing makes the next access build a new form, so
    ''' forms shown, hidden or disposed by one test do not reach the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.FGUI = Nothing
        MyProject.Forms.NewSGFGManifest = Nothing
        MyProject.Forms.Pokemon = Nothing
    End Sub

    ''' <summary>
    ''' Calls a protected On* method by name, which raises the event as if the control fired it.
    ''' DoEvents then pumps queued messages so that the handlers' follow-up work lands before the
    ''' caller asserts. An unknown name makes GetMethod return Nothing, and the call then fails.
    ''' </summary>
    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
        Application.DoEvents()
    End Sub

    Private Shared Sub Click(target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' With UseShellExecute off, the file is started directly and found through PATH. The caller
    ''' decides whether to wait on the returned process.
    ''' </summary>
    Private Shared Function Run(file As String, arguments As String) As Process
        Return Process.Start(New ProcessStartInfo(file, arguments) With {.UseShellExecute = False})
    End Function

    ''' <summary>
    ''' Polls every 20 ms for up to 10 seconds while pumping messages. The closing Assert checks the
    ''' condition once more, so a timeout fails the test instead of passing silently.
    ''' </summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(condition())
    End Sub

    <Fact>
    Public Sub StartOpensTheStartScreenAndRunsUntilAllFormsClose()
        ' Builds the application object without running it. Its protected members are reached by
        ' reflection: the form creation method, then MainForm and ShutdownStyle.
        Dim app As New MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim start = Assert.IsType(Of NewSGFGManifest)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
        Assert.NotNull(start.BackgroundImage)
        Assert.NotNull(start.NotifyIcon1.Icon)
        ' With AfterAllFormsClose, the process outlives the start screen while another form it
        ' opened is still open.
        Assert.Equal(ApplicationServices.ShutdownMode.AfterAllFormsClose, app.GetType().GetProperty("ShutdownStyle", flags).GetValue(app))
    End Sub

    <Fact>
    Public Sub StartPictureOpensTheChooserAndClosesTheStartScreen()
        Dim start = MyProject.Forms.NewSGFGManifest
        start.Show()
        Click(start.PictureBox5)
        Assert.True(start.IsDisposed)
        Dim chooser = MyProject.Forms.Pokemon
        Assert.True(chooser.Visible)
        Assert.NotNull(chooser.PictureBox1.Image)
        Assert.NotNull(chooser.PictureBox2.Image)
        Assert.NotNull(chooser.PictureBox3.Image)
    End Sub

    <Fact>
    Public Sub LabelsSetTheTipLine()
        Dim chooser = MyProject.Forms.Pokemon
        chooser.Show()
        ' Each pair holds a label and a fragment that must appear in the tip line after the click.
        ' Contains lets the tip carry more text than the fragment.
        For Each tipFor In {(chooser.Label3, "多龙巴鲁托"), (chooser.Label8, "古月鸟"), (chooser.Label14, "牙牙"),
                            (chooser.Label9, "看地图"), (chooser.Label16, "TLS和AES"), (chooser.Label11, "Phishing Filter"),
                            (chooser.Label12, "Blade Shield")}
            Click(tipFor.Item1)
            Assert.Contains(tipFor.Item2, chooser.tip.Text)
        Next
    End Sub

    <Fact>
    Public Sub HideToTrayAndDoubleClickTheIconBack()
        Dim start = MyProject.Forms.NewSGFGManifest
        Dim running = MyProject.Forms.FGUI
        ' The same hide-then-restore path is checked on both forms. CType gives the tuples a
        ' common Form type. The double click is a left-button MouseEventArgs with a click count of
        ' 2.
        For Each form In {(CType(start, Form), start.PictureBox1, start.NotifyIcon1), (running, running.PictureBox1, running.NotifyIcon1)}
            form.Item1.Show()
            Click(form.Item2)
            Assert.False(form.Item1.Visible)
            Raise(form.Item3, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
            Assert.True(form.Item1.Visible)
        Next
    End Sub

    <Fact>
    Public Sub ExitPictureAndTrayMenuCloseTheStartScreen()
        ' Each exit route gets its own start screen, because the default instance is rebuilt once
        ' the previous one is disposed.
        For Each choose As Action(Of NewSGFGManifest) In {Sub(start As NewSGFGManifest) Click(start.PictureBox2),
                                                         Sub(start As NewSGFGManifest) start.退出ToolStripMenuItem.PerformClick(),
                                                         Sub(start As NewSGFGManifest) start.以ToolStripMenuItem.PerformClick()}
            Dim form = MyProject.Forms.NewSGFGManifest
            form.Show()
            choose(form)
            Assert.True(form.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Cd0ThenCd1EntersDeveloperMode()
        Dim start = MyProject.Forms.NewSGFGManifest
        start.Show()
        ' Two steps: cd0 only reveals cd1, while the link stays hidden. cd1 then hides both and
        ' shows the developer controls. The control name is used as the assertion message.
        Click(start.cd0)
        Assert.True(start.cd1.Visible)
        Assert.False(start.LinkLabel1.Visible)
        Click(start.cd1)
        Assert.False(start.cd0.Visible)
        Assert.False(start.cd1.Visible)
        For Each shown As Control In {start.CheckBox1, start.CheckBox2, start.CheckBox3, start.CheckBox4, start.LinkLabel1, start.Label1}
            Assert.True(shown.Visible, shown.Name)
        Next
    End Sub

    <Fact>
    Public Sub GhostModeHidesTheWindowAndTheTrayIcon()
        Dim start = MyProject.Forms.NewSGFGManifest
        start.Show()
        start.DEBUG幽灵模式ToolStripMenuItem.PerformClick()
        Assert.False(start.Visible)
        Assert.False(start.NotifyIcon1.Visible)
    End Sub

    <Fact>
    Public Sub HideLogboxHidesAndShowsTheLogBox()
        Dim running = MyProject.Forms.FGUI
        running.Show()
        ' Setting Checked raises CheckedChanged itself, so no reflection is needed here.
        running.CheckBox1.Checked = True
        Assert.False(running.logbox.Visible)
        running.CheckBox1.Checked = False
        Assert.True(running.logbox.Visible)
    End Sub

    <Fact>
    Public Sub DraggingTheBackgroundMovesTheWindow()
        Dim start = MyProject.Forms.NewSGFGManifest
        start.Show()
        ' Waits until the shown form reports a location other than 0,0, so the pointer offsets are
        ' taken from its real position.
        WaitFor(Function() start.Location <> Point.Empty)
        Dim before = start.Location
        ' Presses button 1 at client point 50,150. WaitForExit makes sure the button is down
        ' before the move is scheduled.
        Run("xdotool", $"mousemove {before.X + 50} {before.Y + 150} mousedown 1").WaitForExit()
        ' Not awaited: after half a second, the shell moves the pointer 30 right and 20 down, then
        ' releases the button.
        Run("sh", "-c ""sleep 0.5; xdotool mousemove_relative 30 20; sleep 0.3; xdotool mouseup 1""")
        Raise(start, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 50, 150, 0))
        ' The window must end up shifted by exactly the pointer's motion, for example from
        ' (100,100) to (130,120).
        WaitFor(Function() start.Location = before + New Size(30, 20))
    End Sub

    Private Shared Function Connect(picture As String) As FGUI
        Dim chooser = MyProject.Forms.Pokemon
        chooser.Show()
        ' Designer controls declared WithEvents are non-public properties, so the picture is
        ' looked up by name through GetProperty.
        Click(CType(chooser.GetType().GetProperty(picture, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(chooser), Control))
        Assert.True(chooser.IsDisposed)
        Return MyProject.Forms.FGUI
    End Function

    <Theory>
    <InlineData("PictureBox1", "wss://dragapult.relay-a.example:443")>
    <InlineData("PictureBox2", "wss://cramorant.relay-b.example:443")>
    <InlineData("PictureBox3", "ws://axew.relay-b.example:80")>
    Public Sub NodePictureSetsTheSystemProxyAndStartsTheCore(picture As String, server As String)
        Dim running = Connect(picture)
        Assert.True(running.Visible)
        WaitFor(Function() running.logbox.Text.Contains("system proxy on, 127.0.0.1:1082") AndAlso running.logbox.Text.Contains("through " & server))
        ' The server address is logged, but no credential text may appear in the log.
        Assert.DoesNotContain("PASSWORD", running.logbox.Text)
        Assert.Equal("127.0.0.1:1082", File.ReadAllText(StateFile).Trim())
    End Sub

    <Fact>
    Public Sub StopTurnsTheSystemProxyOffAndReturnsToTheStartScreen()
        Dim running = Connect("PictureBox1")
        ' Waits for the state file to exist and the sysproxyw worker to be idle, so that stopping
        ' does not overlap the proxy being switched on.
        WaitFor(Function() File.Exists(StateFile) AndAlso Not running.sysproxyw.IsBusy)
        Click(running.PictureBox3)
        Assert.True(running.IsDisposed)
        Assert.True(MyProject.Forms.NewSGFGManifest.Visible)
        WaitFor(Function() Not File.Exists(StateFile))
        ' Reconnecting through another node after a stop must log the new server and turn the
        ' proxy back on.
        Dim again = Connect("PictureBox2")
        WaitFor(Function() again.logbox.Text.Contains("through wss://cramorant") AndAlso File.Exists(StateFile))
    End Sub

    <Fact>
    Public Sub ResetLinkTurnsTheSystemProxyOff()
        ' Writes the state file first so that the reset link has a proxy to turn off.
        File.WriteAllText(StateFile, "127.0.0.1:1082")
        Dim start = MyProject.Forms.NewSGFGManifest
        start.Show()
        ' The event is raised directly with the link label's first link, so it works whether or
        ' not the label is visible.
        Raise(start.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(start.LinkLabel1.Links(0)))
        WaitFor(Function() Not File.Exists(StateFile))
    End Sub
End Class
