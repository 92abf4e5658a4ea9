<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public ToolTip1 As System.Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnutopstart = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBrowse = New System.Windows.Forms.ToolStripMenuItem()
        Me.customMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.recawlShowMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnustart = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuexit = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbowtMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactMenuitem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyEntryMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.music = New System.Windows.Forms.TextBox()
        Me.musicCheck = New System.Windows.Forms.CheckBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.browse = New System.Windows.Forms.TextBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.localregval = New System.Windows.Forms.TextBox()
        Me.loadinTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lodeTxt = New System.Windows.Forms.TextBox()
        Me.paidbox = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.reeplayCheckBox = New System.Windows.Forms.CheckBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ipaddrssTextBox = New System.Windows.Forms.TextBox()
        Me.datusedTextBox = New System.Windows.Forms.TextBox()
        Me.dattdyTextBox = New System.Windows.Forms.TextBox()
        Me.WebDateBrowser = New System.Windows.Forms.WebBrowser()
        Me.wnvrsn = New System.Windows.Forms.TextBox()
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.Color.Gray
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnutopstart, Me.HelpToolStripMenuItem})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1152, 24)
        Me.MainMenu1.TabIndex = 7
        '
        'mnutopstart
        '
        Me.mnutopstart.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBrowse, Me.customMenuItem, Me.recawlShowMenuItem, Me.mnustart, Me.mnuexit})
        Me.mnutopstart.Name = "mnutopstart"
        Me.mnutopstart.Size = New System.Drawing.Size(43, 20)
        Me.mnutopstart.Text = "Start"
        '
        'mnuBrowse
        '
        Me.mnuBrowse.Name = "mnuBrowse"
        Me.mnuBrowse.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.mnuBrowse.Size = New System.Drawing.Size(153, 22)
        Me.mnuBrowse.Text = "Browse"
        '
        'customMenuItem
        '
        Me.customMenuItem.Name = "customMenuItem"
        Me.customMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.customMenuItem.Text = "Custom Show"
        Me.customMenuItem.Visible = False
        '
        'recawlShowMenuItem
        '
        Me.recawlShowMenuItem.Name = "recawlShowMenuItem"
        Me.recawlShowMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.recawlShowMenuItem.Text = "Show Recall"
        Me.recawlShowMenuItem.Visible = False
        '
        'mnustart
        '
        Me.mnustart.Name = "mnustart"
        Me.mnustart.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnustart.Size = New System.Drawing.Size(153, 22)
        Me.mnustart.Text = "Start"
        '
        'mnuexit
        '
        Me.mnuexit.Name = "mnuexit"
        Me.mnuexit.Size = New System.Drawing.Size(153, 22)
        Me.mnuexit.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbowtMenuItem, Me.ContactMenuitem, Me.HelpToolStripMenuItem1, Me.KeyEntryMenuItem, Me.OrderNowToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AbowtMenuItem
        '
        Me.AbowtMenuItem.Name = "AbowtMenuItem"
        Me.AbowtMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.AbowtMenuItem.Text = "About"
        '
        'ContactMenuitem
        '
        Me.ContactMenuitem.Name = "ContactMenuitem"
        Me.ContactMenuitem.Size = New System.Drawing.Size(132, 22)
        Me.ContactMenuitem.Text = "Contact Us"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(132, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'KeyEntryMenuItem
        '
        Me.KeyEntryMenuItem.Name = "KeyEntryMenuItem"
        Me.KeyEntryMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.KeyEntryMenuItem.Text = "Key Entry"
        '
        'OrderNowToolStripMenuItem
        '
        Me.OrderNowToolStripMenuItem.Name = "OrderNowToolStripMenuItem"
        Me.OrderNowToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.OrderNowToolStripMenuItem.Text = "Order Now"
        '
        'music
        '
        Me.music.AcceptsReturn = True
        Me.music.BackColor = System.Drawing.SystemColors.Window
        Me.music.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.music.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.music.ForeColor = System.Drawing.SystemColors.WindowText
        Me.music.Location = New System.Drawing.Point(536, 32)
        Me.music.MaxLength = 0
        Me.music.Name = "music"
        Me.music.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.music.Size = New System.Drawing.Size(249, 20)
        Me.music.TabIndex = 6
        Me.music.Visible = False
        '
        'musicCheck
        '
        Me.musicCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.musicCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.musicCheck.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.musicCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.musicCheck.Location = New System.Drawing.Point(636, 11)
        Me.musicCheck.Name = "musicCheck"
        Me.musicCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.musicCheck.Size = New System.Drawing.Size(13, 13)
        Me.musicCheck.TabIndex = 5
        Me.musicCheck.UseVisualStyleBackColor = False
        '
        'Check1
        '
        Me.Check1.BackColor = System.Drawing.SystemColors.Control
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(536, 480)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(17, 17)
        Me.Check1.TabIndex = 3
        Me.Check1.Text = "Check1"
        Me.Check1.UseVisualStyleBackColor = False
        Me.Check1.Visible = False
        '
        'browse
        '
        Me.browse.AcceptsReturn = True
        Me.browse.BackColor = System.Drawing.SystemColors.Window
        Me.browse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.browse.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.browse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.browse.Location = New System.Drawing.Point(1, 24)
        Me.browse.MaxLength = 0
        Me.browse.Name = "browse"
        Me.browse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.browse.Size = New System.Drawing.Size(337, 21)
        Me.browse.TabIndex = 2
        Me.browse.Visible = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 7.25!, System.Drawing.FontStyle.Bold)
        Me.Text1.ForeColor = System.Drawing.Color.Blue
        Me.Text1.Location = New System.Drawing.Point(358, 4)
        Me.Text1.MaxLength = 3
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(27, 19)
        Me.Text1.TabIndex = 1
        Me.Text1.Text = "6"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(491, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(130, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Play background music "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(140, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(212, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Number of seconds to diplay each photo"
        '
        'localregval
        '
        Me.localregval.Location = New System.Drawing.Point(536, 166)
        Me.localregval.Name = "localregval"
        Me.localregval.Size = New System.Drawing.Size(85, 20)
        Me.localregval.TabIndex = 105
        Me.localregval.Visible = False
        '
        'loadinTimer
        '
        Me.loadinTimer.Enabled = True
        Me.loadinTimer.Interval = 1000
        '
        'lodeTxt
        '
        Me.lodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lodeTxt.Location = New System.Drawing.Point(797, 215)
        Me.lodeTxt.Name = "lodeTxt"
        Me.lodeTxt.Size = New System.Drawing.Size(25, 20)
        Me.lodeTxt.TabIndex = 121
        Me.lodeTxt.Text = "0"
        Me.lodeTxt.Visible = False
        '
        'paidbox
        '
        Me.paidbox.AutoSize = True
        Me.paidbox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.paidbox.Location = New System.Drawing.Point(716, 217)
        Me.paidbox.Name = "paidbox"
        Me.paidbox.Size = New System.Drawing.Size(46, 18)
        Me.paidbox.TabIndex = 122
        Me.paidbox.Text = "paid"
        Me.paidbox.UseVisualStyleBackColor = True
        Me.paidbox.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'txtTime
        '
        Me.txtTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTime.Location = New System.Drawing.Point(109, 4)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(25, 20)
        Me.txtTime.TabIndex = 123
        Me.txtTime.Text = "0"
        Me.txtTime.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(73, 63)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(480, 452)
        Me.ListBox1.TabIndex = 124
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 14
        Me.ListBox2.Location = New System.Drawing.Point(695, 63)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(280, 424)
        Me.ListBox2.TabIndex = 125
        Me.ListBox2.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(757, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(106, 14)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "Replay Music List"
        '
        'reeplayCheckBox
        '
        Me.reeplayCheckBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.reeplayCheckBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.reeplayCheckBox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reeplayCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.reeplayCheckBox.Location = New System.Drawing.Point(867, 9)
        Me.reeplayCheckBox.Name = "reeplayCheckBox"
        Me.reeplayCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.reeplayCheckBox.Size = New System.Drawing.Size(13, 13)
        Me.reeplayCheckBox.TabIndex = 127
        Me.reeplayCheckBox.UseVisualStyleBackColor = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 14
        Me.ListBox3.Location = New System.Drawing.Point(219, 556)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(280, 102)
        Me.ListBox3.TabIndex = 128
        Me.ListBox3.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 14
        Me.ListBox4.Location = New System.Drawing.Point(542, 539)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(280, 102)
        Me.ListBox4.TabIndex = 129
        Me.ListBox4.Visible = False
        '
        'ipaddrssTextBox
        '
        Me.ipaddrssTextBox.Location = New System.Drawing.Point(594, 355)
        Me.ipaddrssTextBox.Name = "ipaddrssTextBox"
        Me.ipaddrssTextBox.Size = New System.Drawing.Size(192, 20)
        Me.ipaddrssTextBox.TabIndex = 156
        Me.ipaddrssTextBox.Visible = False
        '
        'datusedTextBox
        '
        Me.datusedTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.datusedTextBox.Location = New System.Drawing.Point(566, 232)
        Me.datusedTextBox.Name = "datusedTextBox"
        Me.datusedTextBox.Size = New System.Drawing.Size(123, 20)
        Me.datusedTextBox.TabIndex = 164
        Me.datusedTextBox.Visible = False
        '
        'dattdyTextBox
        '
        Me.dattdyTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dattdyTextBox.Location = New System.Drawing.Point(566, 203)
        Me.dattdyTextBox.Name = "dattdyTextBox"
        Me.dattdyTextBox.Size = New System.Drawing.Size(123, 20)
        Me.dattdyTextBox.TabIndex = 163
        Me.dattdyTextBox.Visible = False
        '
        'WebDateBrowser
        '
        Me.WebDateBrowser.IsWebBrowserContextMenuEnabled = False
        Me.WebDateBrowser.Location = New System.Drawing.Point(978, 498)
        Me.WebDateBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebDateBrowser.Name = "WebDateBrowser"
        Me.WebDateBrowser.Size = New System.Drawing.Size(184, 73)
        Me.WebDateBrowser.TabIndex = 171
        Me.WebDateBrowser.TabStop = False
        Me.WebDateBrowser.Url = New System.Uri("http://www.vendor.example/dateonly.html", System.UriKind.Absolute)
        Me.WebDateBrowser.Visible = False
        Me.WebDateBrowser.WebBrowserShortcutsEnabled = False
        '
        'wnvrsn
        '
        Me.wnvrsn.Location = New System.Drawing.Point(582, 420)
        Me.wnvrsn.Name = "wnvrsn"
        Me.wnvrsn.Size = New System.Drawing.Size(39, 20)
        Me.wnvrsn.TabIndex = 187
        Me.wnvrsn.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1152, 731)
        Me.Controls.Add(Me.wnvrsn)
        Me.Controls.Add(Me.WebDateBrowser)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.datusedTextBox)
        Me.Controls.Add(Me.dattdyTextBox)
        Me.Controls.Add(Me.ipaddrssTextBox)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.reeplayCheckBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.paidbox)
        Me.Controls.Add(Me.lodeTxt)
        Me.Controls.Add(Me.localregval)
        Me.Controls.Add(Me.music)
        Me.Controls.Add(Me.musicCheck)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.browse)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.ListBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Blue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 49)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LORVAVEX One"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents localregval As System.Windows.Forms.TextBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactMenuitem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyEntryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrderNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents loadinTimer As System.Windows.Forms.Timer
    Friend WithEvents lodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents paidbox As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents reeplayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents customMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents recawlShowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ipaddrssTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AbowtMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents datusedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dattdyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebDateBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents wnvrsn As System.Windows.Forms.TextBox
    Public WithEvents mnuBrowse As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnustart As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuexit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnutopstart As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents music As System.Windows.Forms.TextBox
    Public WithEvents musicCheck As System.Windows.Forms.CheckBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents browse As System.Windows.Forms.TextBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
