' Shows a full-screen slideshow of the picture paths in Form1.ListBox1, fitting each picture
' inside the primary screen and centring it, while the floater form serves as the control strip.
' On load the first picture is shown at once, and indexcnt is left pointing at the next one.
' Timer1 never shows a picture itself: each tick raises txtTime to 1, and txtTime_TextChanged then
' shows the picture at indexcnt, advances and wraps the index, and puts txtTime back to 0. A
' floater TextBox1 that reads "Pause" stops Timer1, and Timer2 starts it again once that box reads
' "Play". Form1 must already hold both lists and the seconds value before this form loads.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.IO.Path


Friend Class Viewer
    Inherits System.Windows.Forms.Form
    Public mycaller As floater
    Public mousemovecount As Short
    Dim quit As Short
    ''' <summary>
    ''' Counts labelTimer ticks: 0 before its first tick and 1 after it, then back to 0 when that
    ''' timer stops itself.
    ''' </summary>
    Dim counter3 As Short
    Dim tgtTime As Boolean
    ''' <summary>
    ''' When True, labelTimer stops on its next tick and leaves lblTimer as it is.
    ''' </summary>
    Dim blLabel As Boolean
    ''' <summary>
    ''' Counts skipTimer ticks: the first tick pauses Timer1, and the second resumes it and returns
    ''' this to 0.
    ''' </summary>
    Dim counter As Short
    ''' <summary>
    ''' When True, each timed slide also shows its path in lblFilename.
    ''' </summary>
    Dim blFilename As Boolean
    Dim counter2 As Short

    Private Sub Viewer_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Restart starts a new instance, and End stops this one at once.
        If eventArgs.KeyCode = Keys.Escape Then
            'make SURE the music player window gets CLOSED
            System.Windows.Forms.Application.Restart()
            End
        End If
    End Sub

    Private Sub Viewer_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim myfiles As String
        Dim items As Integer
        Dim img As Image
        Dim path As String

        ' Form1.Text1 holds the slide time in seconds, so 5 gives 5000 ms; a value that is not a
        ' number throws here, before anything is shown.
        Timer1.Interval = 1000 * CInt(Form1.Text1.Text)
        Form1.ListBox2.SelectedIndex = 0

        CheckBox1.CheckState = CheckState.Checked
        ' Load runs before the first paint, so this blocks the UI thread for three seconds before
        ' the form appears.
        System.Threading.Thread.Sleep(3000)
        path = browse.Text
        If Form1.browse.Text = "" Then
            path = Form1.ListBox1.Items.Item(0).ToString
        End If
        items = 0

        ' usersfles keeps this form's own copy of the list, and its count decides when the slide
        ' index wraps back to 0.
        For Each myfiles In Form1.ListBox1.Items
            usersfles.Items.Add(myfiles)
        Next

        System.Windows.Forms.Application.DoEvents()
        Dim interval As String
        Dim interval2 As Integer
        interval = Form1.Text1.Text
        ' Each slide takes its time from the strip's seconds box, so it starts from this one.
        floater.Text1.Text = interval
        interval2 = CShort(interval) * 1000
        imgPictures.Visible = False
        ' Moves the form to the screen's top-left corner; the next two lines then stretch it over
        ' the whole primary screen.
        Me.SetBounds(0, 0, 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
        Me.Width = Screen.PrimaryScreen.Bounds.Width
        Me.Height = Screen.PrimaryScreen.Bounds.Height

        imgPictures.Visible = False
        ' The first picture is shown straight away instead of waiting a full interval; an empty
        ' list throws here.
        img = CopyOf(usersfles.Items.Item(items).ToString)
        imgPictures.Image = img

        imgPictures.Left = (Me.Width \ 2) - (imgPictures.Image.Width \ 2)
        imgPictures.Top = (Me.Height \ 2) - (imgPictures.Image.Height \ 2)
        imgPictures.Width = imgPictures.Image.Width
        imgPictures.Height = imgPictures.Image.Height

        ' Fits width first, then height, keeping the aspect ratio. Example: a 3000x2000 picture on
        ' a 1920x1080 screen becomes 1920x1280, and that is still too tall, so it becomes
        ' 1620x1080.
        If (imgPictures.Width > Screen.PrimaryScreen.Bounds.Width) Then
            imgPictures.SizeMode = PictureBoxSizeMode.StretchImage
            imgPictures.Height = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / imgPictures.Width * imgPictures.Height
            imgPictures.Width = Screen.PrimaryScreen.Bounds.Width
        End If
        If (imgPictures.Height > Screen.PrimaryScreen.Bounds.Height) Then
            imgPictures.SizeMode = PictureBoxSizeMode.StretchImage
            imgPictures.Width = Screen.PrimaryScreen.Bounds.Height / imgPictures.Height * imgPictures.Width
            imgPictures.Height = Screen.PrimaryScreen.Bounds.Height
        End If
        ' Centres the fitted box, so the example lands at left 150, top 0. The division gives a
        ' Double, which Option Strict Off turns back into a whole position.
        imgPictures.Left = (Screen.PrimaryScreen.Bounds.Width - imgPictures.Width) / 2
        imgPictures.Top = (Screen.PrimaryScreen.Bounds.Height - imgPictures.Height) / 2
        imgPictures.Visible = True

        ' indexcnt now points at picture 1, so the first timed slide shows the second picture.
        items = items + 1
        'Increment index to allow next pic up
        indexcnt.Text = CStr(items)
        floater.Show()

    End Sub

    Private Sub Viewer_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

    End Sub

    Private Sub imgPictures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPictures.Click

        ' A left click toggles the floater between minimized and normal; any other state, such as
        ' maximized, is left alone.
        If floater.WindowState = FormWindowState.Minimized Then

            'maximize
            floater.WindowState = FormWindowState.Normal
            floater.BringToFront()
        ElseIf floater.WindowState = FormWindowState.Normal Then

            floater.WindowState = FormWindowState.Minimized
        End If
    End Sub


    Private Sub labelTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles labelTimer.Tick

        ' Hides the timer label and stops after two ticks. The first tick hides it and counts, and
        ' the second hides it again and stops the timer.
        If blLabel = False Then
            If counter3 = 0 Then
                lblTimer.Visible = False
                counter3 = counter3 + 1
            ElseIf counter3 = 1 Then

                lblTimer.Visible = False
                labelTimer.Enabled = False
                counter3 = 0
            End If
        Else
            labelTimer.Enabled = False
            counter3 = 0
        End If
    End Sub


    Private Sub skipTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles skipTimer.Tick
        ' Skips one Timer1 beat. The first tick disables Timer1, and the next tick re-enables it
        ' and stops skipTimer itself.
        If counter = 0 Then
            Timer1.Enabled = False
            counter = counter + 1

        ElseIf counter = 1 Then

            Timer1.Enabled = True
            counter = 0
            skipTimer.Enabled = False
        End If
    End Sub

    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged

    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        Dim t As String
        t = txtTime.Text
        ' If a tick arrives before txtTime has been reset, the clamp below holds it at 1. Each
        ' text change fires txtTime_TextChanged, so reaching 1 is what shows the next slide.
        Dim i As Integer = CInt(t)
        i = i + 1
        txtTime.Text = i
        If CInt(txtTime.Text) > 1 Then
            txtTime.Text = "1"
        End If

    End Sub

    Private Sub Viewer_DoubleClick(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs)

        If floater.Enabled Then
            floater.Close()
        End If
        Me.Close()


    End Sub

    Private Sub MinToolBar_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub

    Private Sub txtTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTime.TextChanged

        ' While the floater reads Pause, any change of txtTime stops Timer1.
        If floater.TextBox1.Text = "Pause" Then
            Timer1.Stop()
        Else
            Dim s As String
            s = txtTime.Text
            Dim i As Integer
            i = CInt(s)

            ' Only the value 1 advances a slide. The reset to 0 below fires this handler again,
            ' and that second call does nothing.
            If i = 1 Then
                Dim seconds As Integer
                Dim arrFiles As Array
                Dim index As Integer
                Dim img As Image

                ' indexcnt holds, as text, the index of the picture to show now.
                index = indexcnt.Text
                If index = Form1.ListBox2.Items.Count Then
                    index = 0
                End If

                ' The floater's seconds box can change during the show, and a new value takes
                ' effect from the next tick. For example, 3 sets the interval to 3000 ms.
                seconds = floater.Text1.Text
                If (seconds * 1000) <> Timer1.Interval Then
                    Timer1.Interval = seconds * 1000
                End If

                If blFilename = True Then
                    lblFilename.Text = usersfles.Items.Item(index).ToString
                    lblFilename.Visible = True
                Else
                    lblFilename.Visible = False

                End If

                Dim path As String
                imgPictures.Visible = False
                If Form1.browse.Text = "" Then
                Else
                    path = Form1.browse.Text
                    arrFiles = System.IO.Directory.GetFileSystemEntries(path)
                End If
                ' These checks fold an index that has run off the end of ListBox1, or an index of
                ' -1, back to the first picture.
                If index = Form1.ListBox1.Items.Count Then
                    index = 0
                End If
                If index = -1 Then
                    index = 0
                End If
                floater.indexcnt.Text = index.ToString
                ' The same index is used for ListBox1 and ListBox2, so ListBox2 must hold an entry
                ' for every index in ListBox1.
                ' The picture on screen before is freed once the copy is up.
                img = CopyOf(CStr(Form1.ListBox1.Items.Item(index)))
                Dim shown As Image = imgPictures.Image
                imgPictures.Image = img
                If shown IsNot Nothing Then shown.Dispose()

                imgPictures.Left = (Me.Width \ 2) - (imgPictures.Image.Width \ 2)
                imgPictures.Top = (Me.Height \ 2) - (imgPictures.Image.Height \ 2)
                imgPictures.Width = imgPictures.Image.Width
                imgPictures.Height = imgPictures.Image.Height
                If (imgPictures.Width > Screen.PrimaryScreen.Bounds.Width) Then
                    imgPictures.SizeMode = PictureBoxSizeMode.StretchImage
                    imgPictures.Height = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / imgPictures.Width * imgPictures.Height
                    imgPictures.Width = Screen.PrimaryScreen.Bounds.Width
                End If
                If (imgPictures.Height > Screen.PrimaryScreen.Bounds.Height) Then
                    imgPictures.SizeMode = PictureBoxSizeMode.StretchImage
                    imgPictures.Width = Screen.PrimaryScreen.Bounds.Height / imgPictures.Height * imgPictures.Width
                    imgPictures.Height = Screen.PrimaryScreen.Bounds.Height
                End If
                imgPictures.Left = (Screen.PrimaryScreen.Bounds.Width - imgPictures.Width) / 2
                imgPictures.Top = (Screen.PrimaryScreen.Bounds.Height - imgPictures.Height) / 2
                imgPictures.Visible = True


                ' The floater shows the ListBox2 entry at the same index as the caption for this
                ' picture.
                floater.nameoftfil.Text = Form1.ListBox2.Items.Item(index).ToString
                If index = Form1.ListBox2.Items.Count Then
                    index = 0
                End If

                ' Stores the next index, wrapping at the list's end. With three pictures, indexcnt
                ' goes 1, 2 and then 0, so the show loops.
                index = index + 1
                indexcnt.Text = index.ToString
                If index = usersfles.Items.Count Then
                    index = 0
                    indexcnt.Text = "0"
                End If

            End If
            ' Going back to 0 lets the next Timer1 tick raise txtTime to 1 again.
            If i = 1 Then
                txtTime.Text = "0"
            End If


        End If

    End Sub

    Private Sub imgPictures_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles imgPictures.LoadCompleted
        ' When nothing is selected in Form1's list, this selects the first entry; otherwise it
        ' copies the selected index into the floater's counter.
        If Form1.ListBox1.SelectedIndex = -1 Then
            Form1.ListBox1.SelectedIndex = 0

        Else
            Dim index As Integer = Form1.ListBox1.SelectedIndex
            floater.indexcnt.Text = index.ToString
        End If
    End Sub
    Private Sub imgPictures_MouseClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles imgPictures.MouseClick
        ' A right click only restores a minimized floater and never hides it.
        If eventArgs.Button = Windows.Forms.MouseButtons.Right Then
            If floater.WindowState = FormWindowState.Minimized Then 'maximize
                floater.WindowState = FormWindowState.Normal
            End If
        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Polls for the floater switching back to Play. Setting txtTime to 1 shows the next
        ' picture at once rather than after a full interval, and restarting Timer1 resumes the
        ' beat.
        If floater.TextBox1.Text = "Play" And Timer1.Enabled = False Then

            txtTime.Text = "1"
            Timer1.Enabled = True
            Timer1.Start()

        End If

    End Sub

    ''' <summary>
    ''' A 32-bit copy of the picture in a file, as Mono's PictureBox leaves a 24-bit picture blank
    ''' at its own size. The file's own picture is freed once copied.
    ''' </summary>
    Friend Shared Function CopyOf(ByVal path As String) As Image
        ' Image.FromFile keeps its file open while that image lives. Copying the picture and then
        ' disposing the original leaves the file free to be moved or deleted during the show.
        Using picture As Image = Image.FromFile(path)
            Return New Bitmap(picture)
        End Using
    End Function

    Private Sub lblTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTimer.Click

    End Sub


End Class
