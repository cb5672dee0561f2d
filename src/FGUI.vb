' Runs helper console programs from background workers and shows their output in logbox, inside a
' borderless window that can hide to the tray. sgfgsysproxy.exe points the system proxy at a local
' port, and each sgfgcore.exe worker starts a websocket client listening on that port; the workers
' differ only in relay server. Each worker blocks while reading the child's whole output, so text
' appears only after that output closes, and it is passed to the UI thread with Invoke.
Imports System.Diagnostics
Imports System.ComponentModel

Public Class FGUI
    Public Declare Auto Function ReleaseCapture Lib "user32.dll" () As Boolean
    Public Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As IntPtr
    Public Const WM_SYSCOMMAND As Integer = &H112
    Public Const SC_MOVE As Integer = &HF010
    Public Const HTCAPTION As Integer = &H2

    ''' <summary>
    ''' Lets the captionless form be dragged: releasing capture and sending WM_SYSCOMMAND with
    ''' SC_MOVE + HTCAPTION (&amp;HF010 + &amp;H2 = &amp;HF012) makes Windows run its own move loop
    ''' as if the title bar were held.
    ''' </summary>
    Private Sub FGUI_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        ' 判断是否按下鼠标左键
        If e.Button = MouseButtons.Left Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)
        End If
    End Sub

    ''' <summary>
    ''' Restores the window hidden by the PictureBox1 click.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Only warns; nothing here stops the proxy or exits.
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "请先停止再退出，否则将导致sysproxy错误", ToolTipIcon.Error)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Hide()
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "神龟翻滚已经最小化到托盘，双击托盘图标恢复", ToolTipIcon.Info)
    End Sub

    Private Sub cd1_Click(sender As Object, e As EventArgs) Handles cd1.Click
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "现在不是进入开发者模式的有效时机", ToolTipIcon.Info)
    End Sub

    Private Sub FGUI_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Checked hides the log; unchecked shows it.
        logbox.Visible = Not CheckBox1.Checked
    End Sub

    Private Sub sysproxyw_DoWork(sender As Object, e As DoWorkEventArgs) Handles sysproxyw.DoWork
        Dim spw As New Process
        spw.StartInfo.FileName = "sgfgsysproxy.exe"
        ' Turns the system proxy on, aimed at the port the sgfgcore.exe workers listen on.
        spw.StartInfo.Arguments = "on 127.0.0.1 1082"
        spw.StartInfo.UseShellExecute = False
        spw.StartInfo.CreateNoWindow = True
        spw.StartInfo.RedirectStandardOutput = True ' 重定向标准输出

        spw.Start()

        ' Blocks until the child closes its output, normally at exit, so WaitForExit then returns
        ' promptly.
        Dim output As String = spw.StandardOutput.ReadToEnd()

        ' Empty output is skipped so no blank line is logged.
        If Not String.IsNullOrEmpty(output) Then
            Me.Invoke(Sub() logbox.AppendText(output & vbCrLf)) ' 将输出流添加到textbox控件中
        End If

        spw.WaitForExit()
        spw.Close()
    End Sub

    Private Sub dragapultw_DoWork(sender As Object, e As DoWorkEventArgs) Handles dragapultw.DoWork
        ' Follows the same pattern as sysproxyw_DoWork; the three sgfgcore workers differ only in
        ' relay server.
        Dim prw As New Process
        prw.StartInfo.FileName = "sgfgcore.exe"
        prw.StartInfo.Arguments = "wsclient -l 127.0.0.1:1082 -i 127.0.0.1 -s wss://dragapult.relay-a.example:443 -p PASSWORD_PLACEHOLDER --http"
        prw.StartInfo.UseShellExecute = False
        prw.StartInfo.CreateNoWindow = True
        prw.StartInfo.RedirectStandardOutput = True ' 重定向标准输出

        prw.Start()

        Dim outputp As String = prw.StandardOutput.ReadToEnd()

        If Not String.IsNullOrEmpty(outputp) Then
            Me.Invoke(Sub() logbox.AppendText(outputp & vbCrLf)) ' 将输出流添加到textbox控件中
        End If

        prw.WaitForExit()
        prw.Close()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim folder = IO.Path.GetDirectoryName(GetType(FGUI).Assembly.Location)
        ' Runs fix.bat from the assembly's folder with that folder as working directory;
        ' Process.Start can return Nothing, hence the null-conditional Dispose, which releases
        ' only the handle.
        Process.Start(New ProcessStartInfo(IO.Path.Combine(folder, "fix.bat")) With {.WorkingDirectory = folder})?.Dispose()
        NewSGFGManifest.Show()
        ' Blocks the UI thread for half a second before this form closes.
        Threading.Thread.Sleep(500)
        Me.Close()
    End Sub

    Private Sub cramorantw_DoWork(sender As Object, e As DoWorkEventArgs) Handles cramorantw.DoWork
        Dim crw As New Process
        crw.StartInfo.FileName = "sgfgcore.exe"
        crw.StartInfo.Arguments = "wsclient -l 127.0.0.1:1082 -i 127.0.0.1 -s wss://cramorant.relay-b.example:443 -p PASSWORD_PLACEHOLDER --http"
        crw.StartInfo.UseShellExecute = False
        crw.StartInfo.CreateNoWindow = True
        crw.StartInfo.RedirectStandardOutput = True ' 重定向标准输出

        crw.Start()

        Dim outputcr As String = crw.StandardOutput.ReadToEnd()

        If Not String.IsNullOrEmpty(outputcr) Then
            Me.Invoke(Sub() logbox.AppendText(outputcr & vbCrLf)) ' 将输出流添加到textbox控件中
        End If

        crw.WaitForExit()
        crw.Close()
    End Sub

    Private Sub axeww_DoWork(sender As Object, e As DoWorkEventArgs) Handles axeww.DoWork
        Dim aw As New Process
        aw.StartInfo.FileName = "sgfgcore.exe"
        ' This relay uses plain ws on port 80 instead of wss on 443.
        aw.StartInfo.Arguments = "wsclient -l 127.0.0.1:1082 -i 127.0.0.1 -s ws://axew.relay-b.example:80 -p PASSWORD_PLACEHOLDER --http"
        aw.StartInfo.UseShellExecute = False
        aw.StartInfo.CreateNoWindow = True
        aw.StartInfo.RedirectStandardOutput = True ' 重定向标准输出

        aw.Start()

        Dim outputax As String = aw.StandardOutput.ReadToEnd()

        If Not String.IsNullOrEmpty(outputax) Then
            Me.Invoke(Sub() logbox.AppendText(outputax & vbCrLf)) ' 将输出流添加到textbox控件中
        End If

        aw.WaitForExit()
        aw.Close()
    End Sub

End Class
