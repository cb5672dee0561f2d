<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewSGFGManifest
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewSGFGManifest))
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.苟ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.利ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.国ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.家ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.生ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.死ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.以ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DEBUG幽灵模式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DEBUG加载驱动ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.cd0 = New System.Windows.Forms.PictureBox()
        Me.cd1 = New System.Windows.Forms.PictureBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cd0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "神龟翻滚"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.退出ToolStripMenuItem, Me.苟ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(101, 48)
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        '苟ToolStripMenuItem
        '
        Me.苟ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.利ToolStripMenuItem})
        Me.苟ToolStripMenuItem.Name = "苟ToolStripMenuItem"
        Me.苟ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.苟ToolStripMenuItem.Text = "苟"
        '
        '利ToolStripMenuItem
        '
        Me.利ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.国ToolStripMenuItem})
        Me.利ToolStripMenuItem.Name = "利ToolStripMenuItem"
        Me.利ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.利ToolStripMenuItem.Text = "利"
        '
        '国ToolStripMenuItem
        '
        Me.国ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.家ToolStripMenuItem})
        Me.国ToolStripMenuItem.Name = "国ToolStripMenuItem"
        Me.国ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.国ToolStripMenuItem.Text = "国"
        '
        '家ToolStripMenuItem
        '
        Me.家ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.生ToolStripMenuItem})
        Me.家ToolStripMenuItem.Name = "家ToolStripMenuItem"
        Me.家ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.家ToolStripMenuItem.Text = "家"
        '
        '生ToolStripMenuItem
        '
        Me.生ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.死ToolStripMenuItem})
        Me.生ToolStripMenuItem.Name = "生ToolStripMenuItem"
        Me.生ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.生ToolStripMenuItem.Text = "生"
        '
        '死ToolStripMenuItem
        '
        Me.死ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.以ToolStripMenuItem, Me.DEBUG幽灵模式ToolStripMenuItem, Me.DEBUG加载驱动ToolStripMenuItem})
        Me.死ToolStripMenuItem.Name = "死ToolStripMenuItem"
        Me.死ToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.死ToolStripMenuItem.Text = "死"
        '
        '以ToolStripMenuItem
        '
        Me.以ToolStripMenuItem.Name = "以ToolStripMenuItem"
        Me.以ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.以ToolStripMenuItem.Text = "以"
        '
        'DEBUG幽灵模式ToolStripMenuItem
        '
        Me.DEBUG幽灵模式ToolStripMenuItem.Name = "DEBUG幽灵模式ToolStripMenuItem"
        Me.DEBUG幽灵模式ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.DEBUG幽灵模式ToolStripMenuItem.Text = "[DEBUG]幽灵模式"
        '
        'DEBUG加载驱动ToolStripMenuItem
        '
        Me.DEBUG加载驱动ToolStripMenuItem.Name = "DEBUG加载驱动ToolStripMenuItem"
        Me.DEBUG加载驱动ToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.DEBUG加载驱动ToolStripMenuItem.Text = "[DEBUG]加载驱动"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(640, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 41)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(673, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 26)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(3, 377)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(107, 52)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(587, 1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(56, 41)
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(116, 408)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(193, 21)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "Run As CommandLine Mode"
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Location = New System.Drawing.Point(116, 389)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(71, 21)
        Me.CheckBox2.TabIndex = 6
        Me.CheckBox2.Text = "Invoker"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox3.Location = New System.Drawing.Point(116, 369)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(125, 21)
        Me.CheckBox3.TabIndex = 7
        Me.CheckBox3.Text = "Disable SysProxy"
        Me.CheckBox3.UseVisualStyleBackColor = False
        Me.CheckBox3.Visible = False
        '
        'cd0
        '
        Me.cd0.BackColor = System.Drawing.Color.Transparent
        Me.cd0.Location = New System.Drawing.Point(591, 377)
        Me.cd0.Name = "cd0"
        Me.cd0.Size = New System.Drawing.Size(107, 52)
        Me.cd0.TabIndex = 8
        Me.cd0.TabStop = False
        '
        'cd1
        '
        Me.cd1.BackColor = System.Drawing.Color.Transparent
        Me.cd1.Location = New System.Drawing.Point(591, 377)
        Me.cd1.Name = "cd1"
        Me.cd1.Size = New System.Drawing.Size(107, 52)
        Me.cd1.TabIndex = 9
        Me.cd1.TabStop = False
        Me.cd1.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox4.Location = New System.Drawing.Point(184, 389)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(61, 21)
        Me.CheckBox4.TabIndex = 10
        Me.CheckBox4.Text = "Ghost"
        Me.CheckBox4.UseVisualStyleBackColor = False
        Me.CheckBox4.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(315, 408)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(184, 17)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Reset Sysproxy and LSP Socks"
        Me.LinkLabel1.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(297, 226)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(107, 52)
        Me.PictureBox5.TabIndex = 12
        Me.PictureBox5.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Tomato
        Me.Label1.Location = New System.Drawing.Point(343, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(355, 62)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "DEBUG MODE"
        Me.Label1.Visible = False
        '
        'NewSGFGManifest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.sgfgmain2020
        Me.ClientSize = New System.Drawing.Size(700, 430)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.cd1)
        Me.Controls.Add(Me.cd0)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "NewSGFGManifest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "神龟翻滚"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cd0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 退出ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents 苟ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 利ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 国ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 家ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 生ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 死ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 以ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DEBUG幽灵模式ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DEBUG加载驱动ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents cd0 As PictureBox
    Friend WithEvents cd1 As PictureBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Label1 As Label
End Class
