''' <summary>
''' Control strip for the slideshow. The hidden text boxes and check boxes hold its state: TextBox1
''' holds "Play" or "Pause", txtime and lodeTxt hold tick counts, and indexcnt holds the picture
''' index.
''' </summary>
Friend Class floater
    Public mycaller As Viewer

    Private Declare Function SHBrowseForFolder Lib "shell32" (ByRef lpbi As BROWSEINFO) As Integer
    'Declare functions from the shell32.
    Private Declare Function SHGetPathFromIDList Lib "shell32" (ByVal pidList As Integer, ByVal lpBuffer As String) As Integer
    Private Declare Function lstrcat Lib "kernel32" Alias "lstrcatA" (ByVal lpString1 As String, ByVal lpString2 As String) As Integer

    ''' <summary>
    ''' Field order follows the shell32 BROWSEINFO layout. The fields are 32-bit Integers, so the
    ''' layout matches only in a 32-bit process.
    ''' </summary>
    Private Structure BROWSEINFO
        Dim hWndOwner As Integer
        Dim pIDLRoot As Integer
        Dim pszDisplayName As Integer
        Dim lpszTitle As Integer
        Dim ulFlags As Integer
        Dim lpfnCallback As Integer
        Dim lParam As Integer
        Dim iImage As Integer
    End Structure
    Const BIF_RETURNONLYFSDIRS As Short = 1
    Const BIF_DONTGOBELOWDOMAIN As Short = 2
    Const MAX_PATH As Short = 260
    Const GWL_EXSTYLE As Short = -20
    Const WS_EX_LAYERED As Integer = &H80000
    Const LWA_ALPHA As Integer = &H2 'The value for Alpha in SetLayeredWindowAttributes

    Public Declare Function ShowCursor Lib "user32" (ByVal bShow As Long) As Long
    Private Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer
    Private Declare Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
    Private Declare Function SetLayeredWindowAttributes Lib "user32" (ByVal hwnd As Integer, ByVal crey As Byte, ByVal bAlpha As Byte, ByVal dwFlags As Integer) As Integer


    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mytextp As Integer = indexcnt.Text.ToString
        mytextp = mytextp - 1
        If mytextp < 0 Then
            MsgBox("MINUS")
        Else
            indexcnt.Text = mytextp.ToString
            TextBox1.Text = ""
            CheckBox2.CheckState = CheckState.Checked
            Threading.Thread.Sleep(Form1.Timer1.Interval)
            TextBox1.Text = "pause"
        End If
    End Sub
    ''' <summary>
    ''' Runs on any change to the hidden browse box. It closes the viewer, passes the text to
    ''' Form1.browse, then closes the strip.
    ''' </summary>
    Private Sub browse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browse.TextChanged
        Viewer.Close()

        Form1.browse.Text = browse.Text
        Application.DoEvents()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks clozingCheckBox before the restart. Application.Restart shuts the application down
    ''' and starts a new instance.
    ''' </summary>
    Private Sub bwsefldrImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bwsefldrImage.Click
        clozingCheckBox.CheckState = CheckState.Checked
        Application.Restart()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only 25 px of the 51 px strip sits above the bottom of the working area. Centring example: a
    ''' width of 1920 with the strip width of 298 gives Left = 960 - 149 = 811.
    ''' </summary>
    Private Sub floater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = Screen.PrimaryScreen.WorkingArea.Height - 25
        Me.Left = Screen.PrimaryScreen.WorkingArea.Width \ 2 - Me.Width \ 2
        indexcnt.Text = Viewer.indexcnt.Text
        Dim file As String
        usersfles.Items.Clear()
        For Each file In Form1.ListBox1.Items
            usersfles.Items.Add(file)
        Next
        ' ListBox2 must hold at least one item here, otherwise Items(0) throws.
        nameoftfil.Text = Form1.ListBox2.Items.Item(0).ToString
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myindex As Integer
        myindex += 1
        myindex = indexcnt.Text.ToString
        If myindex = Form1.ListBox1.Items.Count Then myindex = 0
        indexcnt.Text = myindex.ToString
        TextBox1.Text = ""
        CheckBox1.CheckState = CheckState.Checked
        Threading.Thread.Sleep(Form1.Timer1.Interval)
        TextBox1.Text = "pause"

    End Sub

    Private Sub LBLcrplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Do
        Loop Until ShowCursor(-1) > 5
        Shell(Application.StartupPath & "\LORVAVEX One.exe", AppWinStyle.NormalFocus, False, -1)
        Application.DoEvents()
        End
    End Sub

    ''' <summary>
    ''' Stepping down from 2 gives 1, which is raised back to 2. A non-numeric Text1 makes CInt
    ''' throw.
    ''' </summary>
    Private Sub minusImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minusImage.Click
        Dim seconds As Short
        seconds = CInt(Text1.Text)
        seconds = seconds - 1
        If seconds = 1 Then seconds = 2
        Text1.Text = seconds
        Form1.Text1.Text = seconds.ToString
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' TextBox1 holds the toggle state, and the comparisons are case-sensitive. Check1 is checked
    ''' while paused. When wnvrsn is neither "32" nor "64", the icon is left unchanged.
    ''' </summary>
    Private Sub playImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playImage.Click
        If TextBox1.Text = "Play" Then
            TextBox1.Text = "Pause"
            Viewer.Timer1.Stop()
            Timer1.Enabled = False
            If Form1.wnvrsn.Text = "32" Then
                playImage.Image = Image.FromFile("C:\Program Files\LORVAVEX One\pause40.jpg")
            End If
            If Form1.wnvrsn.Text = "64" Then
                playImage.Image = Image.FromFile("C:\Program Files (x86)\LORVAVEX One\pause40.jpg")
            End If

            Check1.CheckState = CheckState.Checked
            Application.DoEvents()
        ElseIf TextBox1.Text = "Pause" Then
            TextBox1.Text = "Play"
            Viewer.Timer1.Enabled = True
            Viewer.Timer1.Start()
            txtime.Text = "0"
            Check1.CheckState = CheckState.Unchecked
            Timer1.Enabled = True
            If Form1.wnvrsn.Text = "32" Then
                playImage.Image = Image.FromFile("C:\Program Files\LORVAVEX One\play40.jpg")
            End If
            If Form1.wnvrsn.Text = "64" Then
                playImage.Image = Image.FromFile("C:\Program Files (x86)\LORVAVEX One\play40.jpg")
            End If
            Viewer.WindowState = FormWindowState.Minimized
        End If
    End Sub
    ''' <summary>
    ''' The value is a Short, so stepping past 32767 throws OverflowException. Form1.Text1 is kept
    ''' equal to Text1.
    ''' </summary>
    Private Sub plusImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles plusImage.Click
        Dim seconds As Short
        seconds = CInt(Text1.Text)
        seconds = seconds + 1
        Text1.Text = seconds
        Form1.Text1.Text = seconds.ToString
    End Sub

    ''' <summary>
    ''' An empty or "0" interval becomes 6. The assignment re-enters this handler with "6", which
    ''' passes both checks.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged

        If lodinTimer.Enabled = True Then
            Exit Sub
        End If
        If Text1.Text = "0" Then
            Text1.Text = "6"
        End If
        If Text1.Text = "" Then
            Text1.Text = "6"
        End If
    End Sub
    ''' <summary>
    ''' Each tick adds one to txtime. The txtime TextChanged handler acts on the new value.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim mytext As String
        mytext = txtime.Text
        Dim myint As Integer
        myint = CInt(mytext)
        myint = myint + 1
        mytext = myint
        txtime.Text = mytext

    End Sub

    ''' <summary>
    ''' Only the values 1 and 2 or more act. Writing "0" re-enters this handler with 0, which does
    ''' nothing, so the count runs 0, 1, 0 when hidden and 0, 1, 2, 0 otherwise.
    ''' </summary>
    Private Sub txtime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtime.TextChanged
        If lodinTimer.Enabled = True Then
            Exit Sub
        End If
        Dim mytext As String
        mytext = txtime.Text
        Dim myint As Integer
        myint = CInt(mytext)
        If myint = 1 And hiddnCheckBox.CheckState = CheckState.Checked Then
            Me.Visible = False
            Me.WindowState = FormWindowState.Minimized
            txtime.Text = "0"

        End If
        If myint = 1 And hiddnCheckBox.CheckState = CheckState.Unchecked Then Me.Visible = True
        If myint >= 2 Then
            txtime.Text = "0"
        End If
    End Sub

    Private Sub xitImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xitImage.Click
        Application.Restart()
    End Sub

    ''' <summary>
    ''' ListBox2 gives the name and ListBox1 gives the file at the same index, so the two lists must
    ''' have the same length and order. Example: with 5 items, index 4 wraps to 0.
    ''' </summary>
    Private Sub fwdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fwdButton.Click
        Dim myindex As Integer
        myindex = indexcnt.Text
        myindex = myindex + 1
        If myindex = Form1.ListBox2.Items.Count Then myindex = 0
        indexcnt.Text = myindex.ToString
        nameoftfil.Text = Form1.ListBox2.Items(myindex).ToString

        Timer1.Enabled = False
        If Form1.wnvrsn.Text = "32" Then
            playImage.Image = Image.FromFile("C:\Program Files\LORVAVEX One\pause40.jpg")
        End If
        If Form1.wnvrsn.Text = "64" Then
            playImage.Image = Image.FromFile("C:\Program Files (x86)\LORVAVEX One\pause40.jpg")
        End If

        Check1.CheckState = CheckState.Checked
        Application.DoEvents()
        ' The button stays disabled while the viewer is rebuilt, because DoEvents below could
        ' otherwise deliver a second click.
        fwdButton.Enabled = False
        Form1.WindowState = FormWindowState.Minimized
        ' The old viewer is closed first. DoEvents then lets the close finish before a new Viewer
        ' is shown.
        For Each frm As Form In Application.OpenForms
            If frm.Name = "Viewer" Then
                frm.Close()
                Exit For
            End If
        Next
        Application.DoEvents()
        Dim picture As Image = Viewer.CopyOf(Form1.ListBox1.Items(myindex))
        Dim newViewer As Viewer = New Viewer
        newViewer.Show()
        newViewer.indexcnt.Text = myindex.ToString
        newViewer.imgPictures.Image = picture
        newViewer.imgPictures.Left = Me.Width \ 2 - newViewer.imgPictures.Image.Width \ 2
        newViewer.imgPictures.Top = Me.Height \ 2 - newViewer.imgPictures.Image.Height \ 2
        newViewer.imgPictures.Width = newViewer.imgPictures.Image.Width
        newViewer.imgPictures.Height = newViewer.imgPictures.Image.Height

        ' Too wide: the height is scaled by the same ratio, then the width is clamped. Example:
        ' 3840x2160 on a 1920x1080 screen gives 1920/3840*2160 = 1080 high and 1920 wide.
        If newViewer.imgPictures.Width > Screen.PrimaryScreen.Bounds.Width Then
            newViewer.imgPictures.SizeMode = PictureBoxSizeMode.StretchImage
            newViewer.imgPictures.Height = Screen.PrimaryScreen.Bounds.Width / newViewer.imgPictures.Width * newViewer.imgPictures.Height
            newViewer.imgPictures.Width = Screen.PrimaryScreen.Bounds.Width
        End If
        ' Too tall: the width is scaled and the height is clamped. Example: 1000x2160 on a 1080
        ' screen gives 1080/2160*1000 = 500 wide.
        If newViewer.imgPictures.Height > Screen.PrimaryScreen.Bounds.Height Then
            newViewer.imgPictures.SizeMode = PictureBoxSizeMode.StretchImage
            newViewer.imgPictures.Width = Screen.PrimaryScreen.Bounds.Height / newViewer.imgPictures.Height * newViewer.imgPictures.Width
            newViewer.imgPictures.Height = Screen.PrimaryScreen.Bounds.Height
        End If
        ' The picture is centred on the primary screen. Example: 1600 wide on 1920 gives Left =
        ' 160. "/" yields a Double, which is rounded when stored in the Integer property.
        newViewer.imgPictures.Left = (Screen.PrimaryScreen.Bounds.Width - newViewer.imgPictures.Width) / 2
        newViewer.imgPictures.Top = (Screen.PrimaryScreen.Bounds.Height - newViewer.imgPictures.Height) / 2
        newViewer.imgPictures.Visible = True
        fwdButton.Enabled = True
        TextBox1.Text = "Pause"
        ' The new viewer starts with its timer off, to match the "Pause" state set just above.
        newViewer.Timer1.Enabled = False
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Maximized
        End If
        ' If two Viewer forms are open, the second in OpenForms order is closed. The sub then
        ' returns before the strip is set back to Normal.
        Dim viewerCount As Integer = 0
        For Each frm As Form In Application.OpenForms
            If frm.Name = "Viewer" Then
                viewerCount = viewerCount + 1
            End If
            If viewerCount = 2 Then
                frm.Close()
                Exit Sub
            End If
        Next
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub bakButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bakButton.Click
        Dim myindex As Integer
        myindex = indexcnt.Text
        myindex = myindex - 1
        ' At index 0 nothing happens; going back does not wrap, while going forward does.
        If myindex < 0 Then
            myindex = 0
        Else
            indexcnt.Text = myindex.ToString
            nameoftfil.Text = Form1.ListBox2.Items(myindex).ToString

            Timer1.Enabled = False
            If Form1.wnvrsn.Text = "32" Then
                playImage.Image = Image.FromFile("C:\Program Files\LORVAVEX One\pause40.jpg")
            End If
            If Form1.wnvrsn.Text = "64" Then
                playImage.Image = Image.FromFile("C:\Program Files (x86)\LORVAVEX One\pause40.jpg")
            End If

            Check1.CheckState = CheckState.Checked
            Application.DoEvents()
            Form1.WindowState = FormWindowState.Minimized
            For Each frm As Form In Application.OpenForms
                If frm.Name = "Viewer" Then
                    frm.Close()
                    Exit For
                End If
            Next
            Application.DoEvents()
            Dim picture As Image = Viewer.CopyOf(Form1.ListBox1.Items(myindex))
            Dim newViewer As Viewer = New Viewer
            newViewer.Show()
            newViewer.indexcnt.Text = myindex.ToString
            newViewer.imgPictures.Image = picture
            newViewer.imgPictures.Left = Me.Width \ 2 - newViewer.imgPictures.Image.Width \ 2
            newViewer.imgPictures.Top = Me.Height \ 2 - newViewer.imgPictures.Image.Height \ 2
            newViewer.imgPictures.Width = newViewer.imgPictures.Image.Width
            newViewer.imgPictures.Height = newViewer.imgPictures.Image.Height
            If newViewer.imgPictures.Width > Screen.PrimaryScreen.Bounds.Width Then
                newViewer.imgPictures.SizeMode = PictureBoxSizeMode.StretchImage
                newViewer.imgPictures.Height = Screen.PrimaryScreen.Bounds.Width / newViewer.imgPictures.Width * newViewer.imgPictures.Height
                newViewer.imgPictures.Width = Screen.PrimaryScreen.Bounds.Width
            End If
            If newViewer.imgPictures.Height > Screen.PrimaryScreen.Bounds.Height Then
                newViewer.imgPictures.SizeMode = PictureBoxSizeMode.StretchImage
                newViewer.imgPictures.Width = Screen.PrimaryScreen.Bounds.Height / newViewer.imgPictures.Height * newViewer.imgPictures.Width
                newViewer.imgPictures.Height = Screen.PrimaryScreen.Bounds.Height
            End If
            newViewer.imgPictures.Left = (Screen.PrimaryScreen.Bounds.Width - newViewer.imgPictures.Width) / 2
            newViewer.imgPictures.Top = (Screen.PrimaryScreen.Bounds.Height - newViewer.imgPictures.Height) / 2
            newViewer.imgPictures.Visible = True
            fwdButton.Enabled = True
            TextBox1.Text = "Pause"
            newViewer.Timer1.Enabled = False
            Dim viewerCount As Integer = 0
            For Each frm As Form In Application.OpenForms
                If frm.Name = "Viewer" Then
                    viewerCount = viewerCount + 1
                End If
                If viewerCount = 2 Then
                    frm.Close()
                    Exit For
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' lodinTimer is enabled in the designer at 1000 ms, so it ticks about once a second from load.
    ''' Each tick adds one to lodeTxt.
    ''' </summary>
    Private Sub lodinTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lodinTimer.Tick
        Dim mytext As String
        mytext = lodeTxt.Text
        Dim myint As Integer
        myint = CInt(mytext)
        myint = myint + 1
        mytext = myint
        lodeTxt.Text = mytext
    End Sub

    Private Sub lodeTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lodeTxt.TextChanged
        Dim mytext As String
        mytext = lodeTxt.Text
        Dim myint As Integer
        myint = CInt(mytext)
        ' At 3 ticks the load window ends. Until then the Text1, txtime and indexcnt handlers
        ' return at once. Resetting to "0" re-enters this handler with 0, which does nothing.
        If myint = 3 Then
            lodinTimer.Enabled = False
            lodinTimer.Stop()
            lodeTxt.Text = "0"
        End If
    End Sub

    Private Sub indexcnt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexcnt.TextChanged
        If lodinTimer.Enabled = True Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Minimises only the strip; the slideshow keeps its state.
    ''' </summary>
    Private Sub Image1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Image1.Click
        WindowState = FormWindowState.Minimized

    End Sub

    Private Sub nameoftfil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nameoftfil.TextChanged

    End Sub

    Private Sub usersfles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles usersfles.SelectedIndexChanged

    End Sub
End Class
