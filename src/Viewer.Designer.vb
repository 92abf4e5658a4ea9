<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Viewer
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents indexcnt As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents skipTimer As System.Windows.Forms.Timer
	Public WithEvents usersfles As System.Windows.Forms.ListBox
	Public WithEvents labelTimer As System.Windows.Forms.Timer
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents lblFilename As System.Windows.Forms.Label
	Public WithEvents lblDuration As System.Windows.Forms.Label
	Public WithEvents lblTimer As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Viewer))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.indexcnt = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.skipTimer = New System.Windows.Forms.Timer(Me.components)
        Me.usersfles = New System.Windows.Forms.ListBox
        Me.labelTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblFilename = New System.Windows.Forms.Label
        Me.lblDuration = New System.Windows.Forms.Label
        Me.lblTimer = New System.Windows.Forms.Label
        Me.browse = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.imgPictures = New System.Windows.Forms.PictureBox
        CType(Me.imgPictures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'indexcnt
        '
        Me.indexcnt.AcceptsReturn = True
        Me.indexcnt.BackColor = System.Drawing.SystemColors.Window
        Me.indexcnt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.indexcnt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.indexcnt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.indexcnt.Location = New System.Drawing.Point(717, 73)
        Me.indexcnt.MaxLength = 0
        Me.indexcnt.Name = "indexcnt"
        Me.indexcnt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indexcnt.Size = New System.Drawing.Size(25, 20)
        Me.indexcnt.TabIndex = 5
        Me.indexcnt.Text = "0"
        Me.indexcnt.Visible = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(717, 47)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(25, 20)
        Me.Text1.TabIndex = 4
        Me.Text1.Text = "0"
        Me.Text1.Visible = False
        '
        'skipTimer
        '
        Me.skipTimer.Interval = 1000
        '
        'usersfles
        '
        Me.usersfles.BackColor = System.Drawing.SystemColors.Window
        Me.usersfles.Cursor = System.Windows.Forms.Cursors.Default
        Me.usersfles.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usersfles.ForeColor = System.Drawing.SystemColors.WindowText
        Me.usersfles.ItemHeight = 14
        Me.usersfles.Location = New System.Drawing.Point(94, 32)
        Me.usersfles.Name = "usersfles"
        Me.usersfles.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.usersfles.Size = New System.Drawing.Size(349, 382)
        Me.usersfles.TabIndex = 1
        Me.usersfles.Visible = False
        '
        'labelTimer
        '
        Me.labelTimer.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'lblFilename
        '
        Me.lblFilename.AutoSize = True
        Me.lblFilename.BackColor = System.Drawing.SystemColors.WindowText
        Me.lblFilename.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFilename.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilename.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblFilename.Location = New System.Drawing.Point(232, 408)
        Me.lblFilename.Name = "lblFilename"
        Me.lblFilename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilename.Size = New System.Drawing.Size(0, 16)
        Me.lblFilename.TabIndex = 3
        Me.lblFilename.Visible = False
        '
        'lblDuration
        '
        Me.lblDuration.AutoSize = True
        Me.lblDuration.BackColor = System.Drawing.SystemColors.WindowText
        Me.lblDuration.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDuration.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDuration.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblDuration.Location = New System.Drawing.Point(208, 32)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDuration.Size = New System.Drawing.Size(0, 16)
        Me.lblDuration.TabIndex = 2
        Me.lblDuration.Visible = False
        '
        'lblTimer
        '
        Me.lblTimer.BackColor = System.Drawing.SystemColors.WindowText
        Me.lblTimer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTimer.Enabled = False
        Me.lblTimer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimer.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblTimer.Location = New System.Drawing.Point(208, 8)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTimer.Size = New System.Drawing.Size(220, 16)
        Me.lblTimer.TabIndex = 0
        Me.lblTimer.Text = "Slide Timer:  3000 milliseconds."
        Me.lblTimer.Visible = False
        '
        'browse
        '
        Me.browse.AcceptsReturn = True
        Me.browse.BackColor = System.Drawing.SystemColors.Window
        Me.browse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.browse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.browse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.browse.Location = New System.Drawing.Point(540, 374)
        Me.browse.MaxLength = 0
        Me.browse.Name = "browse"
        Me.browse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.browse.Size = New System.Drawing.Size(337, 20)
        Me.browse.TabIndex = 7
        Me.browse.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(137, 119)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 18)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'txtTime
        '
        Me.txtTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTime.Location = New System.Drawing.Point(640, 185)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(25, 20)
        Me.txtTime.TabIndex = 124
        Me.txtTime.Text = "0"
        Me.txtTime.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'imgPictures
        '
        Me.imgPictures.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgPictures.Location = New System.Drawing.Point(0, 24)
        Me.imgPictures.Name = "imgPictures"
        Me.imgPictures.Size = New System.Drawing.Size(2468, 1938)
        Me.imgPictures.TabIndex = 6
        Me.imgPictures.TabStop = False
        Me.imgPictures.WaitOnLoad = True
        '
        'Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.SystemColors.MenuText
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1152, 769)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.browse)
        Me.Controls.Add(Me.indexcnt)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.usersfles)
        Me.Controls.Add(Me.imgPictures)
        Me.Controls.Add(Me.lblFilename)
        Me.Controls.Add(Me.lblDuration)
        Me.Controls.Add(Me.lblTimer)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Viewer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Slideshow Viewer "
        CType(Me.imgPictures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents browse As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents imgPictures As System.Windows.Forms.PictureBox
#End Region
End Class
