<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Player1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Player1))
        Me.media1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.crrntindxTextBox = New System.Windows.Forms.TextBox()
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.loadinTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lodeTxt = New System.Windows.Forms.TextBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HideLIstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnimizeMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.media1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'media1
        '
        Me.media1.Enabled = True
        Me.media1.Location = New System.Drawing.Point(0, 0)
        Me.media1.Name = "media1"
        Me.media1.OcxState = CType(resources.GetObject("media1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.media1.Size = New System.Drawing.Size(1260, 652)
        Me.media1.TabIndex = 0
        Me.media1.UseWaitCursor = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.InfoText
        Me.ListBox1.ForeColor = System.Drawing.Color.Blue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(690, 84)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(144, 82)
        Me.ListBox1.TabIndex = 2
        Me.ListBox1.Visible = False
        '
        'crrntindxTextBox
        '
        Me.crrntindxTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.crrntindxTextBox.Location = New System.Drawing.Point(67, 37)
        Me.crrntindxTextBox.Name = "crrntindxTextBox"
        Me.crrntindxTextBox.Size = New System.Drawing.Size(25, 20)
        Me.crrntindxTextBox.TabIndex = 167
        Me.crrntindxTextBox.Text = "0"
        Me.crrntindxTextBox.Visible = False
        '
        'txtTime
        '
        Me.txtTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTime.Location = New System.Drawing.Point(116, 22)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(25, 20)
        Me.txtTime.TabIndex = 168
        Me.txtTime.Text = "0"
        Me.txtTime.Visible = False
        '
        'loadinTimer
        '
        Me.loadinTimer.Enabled = True
        Me.loadinTimer.Interval = 1000
        '
        'lodeTxt
        '
        Me.lodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lodeTxt.Location = New System.Drawing.Point(399, 274)
        Me.lodeTxt.Name = "lodeTxt"
        Me.lodeTxt.Size = New System.Drawing.Size(25, 20)
        Me.lodeTxt.TabIndex = 169
        Me.lodeTxt.Text = "0"
        Me.lodeTxt.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.InfoText
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox2.ForeColor = System.Drawing.Color.Blue
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(1157, 0)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.ScrollAlwaysVisible = True
        Me.ListBox2.Size = New System.Drawing.Size(101, 130)
        Me.ListBox2.TabIndex = 170
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideLIstToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(121, 26)
        '
        'HideLIstToolStripMenuItem
        '
        Me.HideLIstToolStripMenuItem.Name = "HideLIstToolStripMenuItem"
        Me.HideLIstToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.HideLIstToolStripMenuItem.Text = "Hide LIst"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(98, 651)
        Me.MenuStrip1.TabIndex = 171
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnimizeMenuItem1, Me.ExitToolStripMenuItem1})
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(85, 19)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'mnimizeMenuItem1
        '
        Me.mnimizeMenuItem1.Name = "mnimizeMenuItem1"
        Me.mnimizeMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.mnimizeMenuItem1.Text = "Minimize"
        '
        'Player1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1257, 651)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.lodeTxt)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.crrntindxTextBox)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.media1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Player1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Playback Music"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.media1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents media1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents crrntindxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents loadinTimer As System.Windows.Forms.Timer
    Friend WithEvents lodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HideLIstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnimizeMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
