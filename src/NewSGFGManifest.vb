''' <summary>
''' Runs a window whose picture boxes and menu items hide it to the tray icon, close it or open
''' another form, using balloon tips as feedback. Dragging the form's surface with the left button
''' moves the window through a system move command. Clicking cd0 and then cd1 reveals hidden check
''' boxes, a label and a link that runs fix.bat from the assembly's folder. Double-clicking the tray
''' icon shows a hidden window again, unless ghost mode has hidden the icon too.
''' </summary>
Public Class NewSGFGManifest

#Region "User32引用，窗体移动必须"
    ''' <summary>
    ''' Releasing the mouse capture the form took on button-down lets the system move loop take over
    ''' the drag.
    ''' </summary>
    Public Declare Auto Function ReleaseCapture Lib "user32.dll" Alias "ReleaseCapture" () As Boolean
    Public Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As IntPtr
    Public Const WM_SYSCOMMAND As Integer = &H112
    ''' <summary>
    ''' Added to HTCAPTION in the move handler, giving &amp;HF012 as the wParam of WM_SYSCOMMAND.
    ''' </summary>
    Public Const SC_MOVE As Integer = &HF010
    Public Const HTCAPTION As Integer = 2
#End Region

    ''' <summary>
    ''' Only the form's own surface raises this, so dragging works from empty areas and not from
    ''' child controls.
    ''' </summary>
    Private Sub NewSGFGManifest_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ReleaseCapture()
            SendMessage(Me.Handle, WM_SYSCOMMAND, SC_MOVE + HTCAPTION, 0)
        End If
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Reverses the Hide used by PictureBox1. After ghost mode the icon is invisible, so this
        ' handler can no longer fire.
        MyBase.Show()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Hide()
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "神龟翻滚已经最小化到托盘，双击托盘图标恢复", ToolTipIcon.Info)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "再见~~~", ToolTipIcon.Info)
        ' Blocks the UI thread for 500 ms so the balloon can appear before Close runs. The window
        ' is unresponsive meanwhile.
        System.Threading.Thread.Sleep(500)
        Me.Close()
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 退出ToolStripMenuItem.Click
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "再见~~~", ToolTipIcon.Info)
        System.Threading.Thread.Sleep(500)
        Me.Close()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "这个功能还没做！", ToolTipIcon.Error)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "难道你这么想氪金的吗！", ToolTipIcon.Error)
    End Sub

    Private Sub NewSGFGManifest_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub 以ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 以ToolStripMenuItem.Click
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "你太暴力了，我决定离开你", ToolTipIcon.Info)
        System.Threading.Thread.Sleep(500)
        Me.Close()
    End Sub

    Private Sub DEBUG幽灵模式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DEBUG幽灵模式ToolStripMenuItem.Click
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "如果不知道怎么退出了就重启电脑吧", ToolTipIcon.Info)
        System.Threading.Thread.Sleep(500)
        Me.Hide()
        ' With both the window and the tray icon hidden, no handler here can bring the window
        ' back.
        Me.NotifyIcon1.Visible = False
    End Sub

    Private Sub DEBUG加载驱动ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DEBUG加载驱动ToolStripMenuItem.Click
        MessageBox.Show("请把WFP Demo放在神龟翻滚所在目录下，重启神龟翻滚将自动加载，只支持猎杀对决和逃离塔科夫")
        MessageBox.Show("听话，快放！")
        MessageBox.Show("啥？你没有？那干嘛瞎点DEBUG功能呢！")
    End Sub

    Private Sub cd0_Click(sender As Object, e As EventArgs) Handles cd0.Click
        cd1.Visible = True
        ' The first click only swaps cd0 for cd1, so developer mode needs two clicks in sequence.
        cd0.Visible = False
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "再次点击进入开发者模式", ToolTipIcon.Info)
    End Sub

    Private Sub cd1_Click(sender As Object, e As EventArgs) Handles cd1.Click
        cd1.Visible = False
        ' Both buttons stay hidden afterwards, so the revealed controls stay visible for the life
        ' of this form.
        cd0.Visible = False
        Me.CheckBox3.Visible = True
        Me.CheckBox2.Visible = True
        Me.CheckBox1.Visible = True
        Me.CheckBox4.Visible = True
        Me.LinkLabel1.Visible = True
        Me.Label1.Visible = True
        NotifyIcon1.ShowBalloonTip(5000, "神龟翻滚", "你现在处于开发者模式", ToolTipIcon.Info)
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' The other form is shown first, then this one closes after the same 500 ms pause.
        My.Forms.Pokemon.Show()
        System.Threading.Thread.Sleep(500)
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The assembly's folder is used rather than the current directory, so fix.bat is found
        ' wherever the program was launched from.
        Dim folder = IO.Path.GetDirectoryName(GetType(NewSGFGManifest).Assembly.Location)
        ' The working directory is set so that relative paths inside the batch file resolve to
        ' that folder. Process.Start can return Nothing, which the null-conditional Dispose allows
        ' for.
        Process.Start(New ProcessStartInfo(IO.Path.Combine(folder, "fix.bat")) With {.WorkingDirectory = folder})?.Dispose()
    End Sub
End Class
