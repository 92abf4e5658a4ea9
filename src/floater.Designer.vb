<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class floater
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
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents browse As System.Windows.Forms.TextBox
    Public WithEvents nameoftfil As System.Windows.Forms.TextBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents txtime As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents bwsefldrImage As System.Windows.Forms.PictureBox
    Public WithEvents xitImage As System.Windows.Forms.PictureBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents playImage As System.Windows.Forms.PictureBox
    Public WithEvents plusImage As System.Windows.Forms.PictureBox
    Public WithEvents minusImage As System.Windows.Forms.PictureBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(floater))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.xitImage = New System.Windows.Forms.PictureBox()
        Me.browse = New System.Windows.Forms.TextBox()
        Me.nameoftfil = New System.Windows.Forms.TextBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.txtime = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bwsefldrImage = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.playImage = New System.Windows.Forms.PictureBox()
        Me.plusImage = New System.Windows.Forms.PictureBox()
        Me.minusImage = New System.Windows.Forms.PictureBox()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.usersfles = New System.Windows.Forms.ListBox()
        Me.indexcnt = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.fwdButton = New System.Windows.Forms.Button()
        Me.bakButton = New System.Windows.Forms.Button()
        Me.clozingCheckBox = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lodinTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lodeTxt = New System.Windows.Forms.TextBox()
        Me.hiddnCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.xitImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bwsefldrImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plusImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minusImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.xitImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.xitImage.Image = CType(resources.GetObject("xitImage.Image"), System.Drawing.Image)
        Me.xitImage.Location = New System.Drawing.Point(-7, 11)
        Me.xitImage.Name = "xitImage"
        Me.xitImage.Size = New System.Drawing.Size(41, 43)
        Me.xitImage.TabIndex = 9
        Me.xitImage.TabStop = False
        Me.ToolTip1.SetToolTip(Me.xitImage, "Exit Slideshow")
        Me.browse.AcceptsReturn = True
        Me.browse.BackColor = System.Drawing.SystemColors.Window
        Me.browse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.browse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.browse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.browse.Location = New System.Drawing.Point(306, -16)
        Me.browse.MaxLength = 0
        Me.browse.Name = "browse"
        Me.browse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.browse.Size = New System.Drawing.Size(66, 20)
        Me.browse.TabIndex = 6
        Me.browse.Visible = False
        Me.nameoftfil.AcceptsReturn = True
        Me.nameoftfil.BackColor = System.Drawing.SystemColors.Window
        Me.nameoftfil.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nameoftfil.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nameoftfil.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameoftfil.ForeColor = System.Drawing.Color.FromArgb(128, 0, 128)
        Me.nameoftfil.Location = New System.Drawing.Point(112, -1)
        Me.nameoftfil.MaxLength = 0
        Me.nameoftfil.Name = "nameoftfil"
        Me.nameoftfil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nameoftfil.Size = New System.Drawing.Size(129, 13)
        Me.nameoftfil.TabIndex = 4
        Me.Check1.BackColor = System.Drawing.SystemColors.Control
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(12, 19)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(63, 17)
        Me.Check1.TabIndex = 2
        Me.Check1.Text = "Check1"
        Me.Check1.UseVisualStyleBackColor = False
        Me.Check1.Visible = False
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Text1.ForeColor = System.Drawing.Color.FromArgb(64, 0, 64)
        Me.Text1.Location = New System.Drawing.Point(218, 28)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(18, 22)
        Me.Text1.TabIndex = 1
        Me.Text1.Text = "0"
        Me.txtime.AcceptsReturn = True
        Me.txtime.BackColor = System.Drawing.SystemColors.Window
        Me.txtime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtime.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtime.Location = New System.Drawing.Point(388, 1)
        Me.txtime.MaxLength = 0
        Me.txtime.Name = "txtime"
        Me.txtime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtime.Size = New System.Drawing.Size(17, 23)
        Me.txtime.TabIndex = 0
        Me.txtime.Text = "0"
        Me.txtime.Visible = False
        Me.Label1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(128, 0, 128)
        Me.Label1.Location = New System.Drawing.Point(440, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Seconds"
        Me.bwsefldrImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.bwsefldrImage.Image = CType(resources.GetObject("bwsefldrImage.Image"), System.Drawing.Image)
        Me.bwsefldrImage.Location = New System.Drawing.Point(39, 24)
        Me.bwsefldrImage.Name = "bwsefldrImage"
        Me.bwsefldrImage.Size = New System.Drawing.Size(33, 24)
        Me.bwsefldrImage.TabIndex = 8
        Me.bwsefldrImage.TabStop = False
        Me.Label2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(128, 0, 128)
        Me.Label2.Location = New System.Drawing.Point(136, -11)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Manual "
        Me.Label2.Visible = False
        Me.playImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.playImage.Image = CType(resources.GetObject("playImage.Image"), System.Drawing.Image)
        Me.playImage.Location = New System.Drawing.Point(124, 13)
        Me.playImage.Name = "playImage"
        Me.playImage.Size = New System.Drawing.Size(40, 40)
        Me.playImage.TabIndex = 14
        Me.playImage.TabStop = False
        Me.plusImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.plusImage.Image = CType(resources.GetObject("plusImage.Image"), System.Drawing.Image)
        Me.plusImage.Location = New System.Drawing.Point(217, 11)
        Me.plusImage.Name = "plusImage"
        Me.plusImage.Size = New System.Drawing.Size(20, 20)
        Me.plusImage.TabIndex = 15
        Me.plusImage.TabStop = False
        Me.minusImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.minusImage.Image = CType(resources.GetObject("minusImage.Image"), System.Drawing.Image)
        Me.minusImage.Location = New System.Drawing.Point(238, 11)
        Me.minusImage.Name = "minusImage"
        Me.minusImage.Size = New System.Drawing.Size(20, 20)
        Me.minusImage.TabIndex = 16
        Me.minusImage.TabStop = False
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(279, 0)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(20, 18)
        Me.Image1.TabIndex = 17
        Me.Image1.TabStop = False
        Me.TextBox1.Location = New System.Drawing.Point(119, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(66, 20)
        Me.TextBox1.TabIndex = 18
        Me.TextBox1.Text = "Play"
        Me.TextBox1.Visible = False
        Me.usersfles.BackColor = System.Drawing.SystemColors.Window
        Me.usersfles.Cursor = System.Windows.Forms.Cursors.Default
        Me.usersfles.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usersfles.ForeColor = System.Drawing.SystemColors.WindowText
        Me.usersfles.ItemHeight = 14
        Me.usersfles.Location = New System.Drawing.Point(12, 18)
        Me.usersfles.Name = "usersfles"
        Me.usersfles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.usersfles.Size = New System.Drawing.Size(63, 18)
        Me.usersfles.TabIndex = 19
        Me.usersfles.Visible = False
        Me.indexcnt.AcceptsReturn = True
        Me.indexcnt.BackColor = System.Drawing.SystemColors.Window
        Me.indexcnt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.indexcnt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indexcnt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.indexcnt.Location = New System.Drawing.Point(489, -19)
        Me.indexcnt.MaxLength = 0
        Me.indexcnt.Name = "indexcnt"
        Me.indexcnt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indexcnt.Size = New System.Drawing.Size(25, 20)
        Me.indexcnt.TabIndex = 20
        Me.indexcnt.Text = "0"
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(388, 30)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 18)
        Me.CheckBox1.TabIndex = 21
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(260, -17)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 18)
        Me.CheckBox2.TabIndex = 22
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        Me.fwdButton.BackColor = System.Drawing.Color.AliceBlue
        Me.fwdButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.fwdButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fwdButton.Image = CType(resources.GetObject("fwdButton.Image"), System.Drawing.Image)
        Me.fwdButton.Location = New System.Drawing.Point(163, 19)
        Me.fwdButton.Name = "fwdButton"
        Me.fwdButton.Size = New System.Drawing.Size(38, 35)
        Me.fwdButton.TabIndex = 23
        Me.fwdButton.UseVisualStyleBackColor = False
        Me.bakButton.BackColor = System.Drawing.Color.AliceBlue
        Me.bakButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bakButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bakButton.Image = CType(resources.GetObject("bakButton.Image"), System.Drawing.Image)
        Me.bakButton.Location = New System.Drawing.Point(86, 17)
        Me.bakButton.Name = "bakButton"
        Me.bakButton.Size = New System.Drawing.Size(38, 38)
        Me.bakButton.TabIndex = 24
        Me.bakButton.UseVisualStyleBackColor = False
        Me.clozingCheckBox.AutoSize = True
        Me.clozingCheckBox.Location = New System.Drawing.Point(139, -19)
        Me.clozingCheckBox.Name = "clozingCheckBox"
        Me.clozingCheckBox.Size = New System.Drawing.Size(109, 18)
        Me.clozingCheckBox.TabIndex = 25
        Me.clozingCheckBox.Text = "clozingCheckBox"
        Me.clozingCheckBox.UseVisualStyleBackColor = True
        Me.clozingCheckBox.Visible = False
        Me.lodinTimer.Enabled = True
        Me.lodinTimer.Interval = 1000
        Me.lodeTxt.AcceptsReturn = True
        Me.lodeTxt.BackColor = System.Drawing.SystemColors.Window
        Me.lodeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lodeTxt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lodeTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lodeTxt.Location = New System.Drawing.Point(536, 10)
        Me.lodeTxt.MaxLength = 0
        Me.lodeTxt.Name = "lodeTxt"
        Me.lodeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lodeTxt.Size = New System.Drawing.Size(17, 20)
        Me.lodeTxt.TabIndex = 26
        Me.lodeTxt.Text = "0"
        Me.lodeTxt.Visible = False
        Me.hiddnCheckBox.AutoSize = True
        Me.hiddnCheckBox.Location = New System.Drawing.Point(112, 27)
        Me.hiddnCheckBox.Name = "hiddnCheckBox"
        Me.hiddnCheckBox.Size = New System.Drawing.Size(81, 18)
        Me.hiddnCheckBox.TabIndex = 27
        Me.hiddnCheckBox.Text = "CheckBox3"
        Me.hiddnCheckBox.UseVisualStyleBackColor = True
        Me.hiddnCheckBox.Visible = False
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(239, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 14)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Secs"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.SystemColors.HighlightText
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(298, 51)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.plusImage)
        Me.Controls.Add(Me.minusImage)
        Me.Controls.Add(Me.playImage)
        Me.Controls.Add(Me.bwsefldrImage)
        Me.Controls.Add(Me.nameoftfil)
        Me.Controls.Add(Me.lodeTxt)
        Me.Controls.Add(Me.clozingCheckBox)
        Me.Controls.Add(Me.bakButton)
        Me.Controls.Add(Me.fwdButton)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.indexcnt)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.browse)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.txtime)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.xitImage)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.usersfles)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.hiddnCheckBox)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "floater"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Advance"
        Me.TopMost = True
        CType(Me.xitImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bwsefldrImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.playImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.plusImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minusImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Public WithEvents usersfles As System.Windows.Forms.ListBox
    Public WithEvents indexcnt As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents fwdButton As System.Windows.Forms.Button
    Friend WithEvents bakButton As System.Windows.Forms.Button
    Friend WithEvents clozingCheckBox As System.Windows.Forms.CheckBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents lodinTimer As System.Windows.Forms.Timer
    Public WithEvents lodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents hiddnCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
