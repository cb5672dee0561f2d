<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FGUI
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FGUI))
        NotifyIcon1 = New NotifyIcon(components)
        ContextMenuStrip1 = New ContextMenuStrip(components)
        请先停止再退出否则将导致sysproxy错误ToolStripMenuItem = New ToolStripMenuItem()
        PictureBox2 = New PictureBox()
        PictureBox1 = New PictureBox()
        cd1 = New PictureBox()
        logbox = New TextBox()
        CheckBox1 = New CheckBox()
        sysproxyw = New ComponentModel.BackgroundWorker()
        dragapultw = New ComponentModel.BackgroundWorker()
        PictureBox3 = New PictureBox()
        cramorantw = New ComponentModel.BackgroundWorker()
        axeww = New ComponentModel.BackgroundWorker()
        ContextMenuStrip1.SuspendLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(cd1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' NotifyIcon1
        ' 
        NotifyIcon1.ContextMenuStrip = ContextMenuStrip1
        NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), Icon)
        NotifyIcon1.Text = "神龟翻滚"
        NotifyIcon1.Visible = True
        ' 
        ' ContextMenuStrip1
        ' 
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {请先停止再退出否则将导致sysproxy错误ToolStripMenuItem})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New Size(308, 26)
        ' 
        ' 请先停止再退出否则将导致sysproxy错误ToolStripMenuItem
        ' 
        请先停止再退出否则将导致sysproxy错误ToolStripMenuItem.Enabled = False
        请先停止再退出否则将导致sysproxy错误ToolStripMenuItem.Name = "请先停止再退出否则将导致sysproxy错误ToolStripMenuItem"
        请先停止再退出否则将导致sysproxy错误ToolStripMenuItem.Size = New Size(307, 22)
        请先停止再退出否则将导致sysproxy错误ToolStripMenuItem.Text = "请先停止再退出，否则将导致sysproxy错误"
        ' 
        ' PictureBox2
        ' 
        PictureBox2.BackColor = Color.Transparent
        PictureBox2.Location = New Point(675, 2)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(25, 26)
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        ' 
        ' PictureBox1
        ' 
        PictureBox1.BackColor = Color.Transparent
        PictureBox1.Location = New Point(644, 2)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(25, 26)
        PictureBox1.TabIndex = 3
        PictureBox1.TabStop = False
        ' 
        ' cd1
        ' 
        cd1.BackColor = Color.Transparent
        cd1.Location = New Point(593, 377)
        cd1.Name = "cd1"
        cd1.Size = New Size(107, 52)
        cd1.TabIndex = 10
        cd1.TabStop = False
        ' 
        ' logbox
        ' 
        logbox.BackColor = SystemColors.Info
        logbox.Location = New Point(12, 395)
        logbox.Name = "logbox"
        logbox.ReadOnly = True
        logbox.Size = New Size(575, 23)
        logbox.TabIndex = 11
        logbox.Text = "Waiting for logs append..."
        ' 
        ' CheckBox1
        ' 
        CheckBox1.AutoSize = True
        CheckBox1.BackColor = Color.Transparent
        CheckBox1.Location = New Point(598, 359)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New Size(102, 21)
        CheckBox1.TabIndex = 12
        CheckBox1.Text = "Hide Logbox"
        CheckBox1.UseVisualStyleBackColor = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.BackColor = Color.Transparent
        PictureBox3.Location = New Point(297, 230)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(107, 52)
        PictureBox3.TabIndex = 13
        PictureBox3.TabStop = False
        ' 
        ' FGUI
        ' 
        AutoScaleDimensions = New SizeF(7F, 17F)
        AutoScaleMode = AutoScaleMode.Font
        BackgroundImage = My.Resources.Resources.sgfg2
        ClientSize = New Size(700, 430)
        Controls.Add(PictureBox3)
        Controls.Add(CheckBox1)
        Controls.Add(logbox)
        Controls.Add(cd1)
        Controls.Add(PictureBox1)
        Controls.Add(PictureBox2)
        Font = New Font("微软雅黑", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(134))
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Margin = New Padding(3, 4, 3, 4)
        Name = "FGUI"
        StartPosition = FormStartPosition.CenterScreen
        Text = "神龟翻滚"
        ContextMenuStrip1.ResumeLayout(False)
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(cd1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 请先停止再退出否则将导致sysproxy错误ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents cd1 As PictureBox
    Friend WithEvents logbox As TextBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents sysproxyw As ComponentModel.BackgroundWorker
    Friend WithEvents dragapultw As ComponentModel.BackgroundWorker
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents cramorantw As ComponentModel.BackgroundWorker
    Friend WithEvents axeww As ComponentModel.BackgroundWorker

End Class
