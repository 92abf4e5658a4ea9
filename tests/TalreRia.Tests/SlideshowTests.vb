Imports System.Drawing
Imports TalreRia

Public Class SlideshowTests
    ' Starts the show of the browsed folder, or without one of the bundled pictures.
    Friend Shared Function StartShow(ByVal main As Form1, Optional ByVal folder As String = Nothing) As Viewer
        If folder IsNot Nothing Then
            main.FolderBrowserDialog1.SelectedPath = folder
            Ui.Answering(Sub() main.mnuBrowse.PerformClick(), "OK", "OK")
        End If
        Assert.Empty(Ui.Answering(Sub() main.mnustart.PerformClick()))
        Return Program.Shown(Of Viewer)()
    End Function

    ' Where Viewer's code puts a picture of this size: scaled to fit the screen, centred.
    Private Shared Function Fitted(ByVal size As Size) As Rectangle
        Dim screenSize = Screen.PrimaryScreen.Bounds.Size
        If size.Width > screenSize.Width Then size = New Size(screenSize.Width, CInt(screenSize.Width / size.Width * size.Height))
        If size.Height > screenSize.Height Then size = New Size(CInt(screenSize.Height / size.Height * size.Width), screenSize.Height)
        Return New Rectangle(CInt((screenSize.Width - size.Width) / 2), CInt((screenSize.Height - size.Height) / 2), size.Width, size.Height)
    End Function

    ' The picture is where it belongs, and its colour reaches the screen at its centre.
    Private Shared Sub AssertShows(ByVal show As Viewer, ByVal main As Form1, ByVal index As Integer)
        Dim expected = New Bitmap(CStr(main.ListBox1.Items(index)))
        Assert.Equal(expected.Size, show.imgPictures.Image.Size)
        Assert.Equal(Fitted(expected.Size), show.imgPictures.Bounds)
        Assert.True(show.imgPictures.Visible)
        Ui.Pump(300)
        Using shot As New Bitmap(1, 1)
            Using drawing = Graphics.FromImage(shot)
                drawing.CopyFromScreen(show.imgPictures.PointToScreen(New Point(show.imgPictures.Width \ 2, show.imgPictures.Height \ 2)), Point.Empty, shot.Size)
            End Using
            Assert.Equal(expected.GetPixel(expected.Width \ 2, expected.Height \ 2).ToArgb(), shot.GetPixel(0, 0).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub StartShowsTheBundledPicturesFullScreenWithTheStrip()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   main.Text1.Text = "33"
                   Dim show = StartShow(main)
                   Assert.Equal(33000, show.Timer1.Interval)
                   Assert.Equal({"1.jpg", "2.jpg", "3.jpg", "4.jpg", "5.jpg"}, main.ListBox2.Items.Cast(Of String)())
                   Assert.Equal(Path.Combine(Program.PicturesFolder, "1.jpg"), main.ListBox1.Items(0))
                   Assert.Equal(Screen.PrimaryScreen.Bounds.Size, show.Size)
                   AssertShows(show, main, 0)
                   Assert.True(Program.Shown(Of floater)().Visible)
                   Assert.Equal("1.jpg", Program.Shown(Of floater)().nameoftfil.Text)
                   Assert.False(main.mnustart.Enabled)
                   Ui.Raise(show.Timer1, "OnTick", EventArgs.Empty)
                   Assert.Equal("2.jpg", Program.Shown(Of floater)().nameoftfil.Text)
                   Assert.Equal(33000, show.Timer1.Interval)
               End Sub)
    End Sub

    <Fact>
    Sub SlidesAreScaledToTheScreenAndWrapAtTheEnd()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram(registered:=True)
                   Dim screenSize = Screen.PrimaryScreen.Bounds.Size
                   Dim show = StartShow(main, BrowseTests.PictureFolder("300x200.png", (2 * screenSize.Width) & "x" & (screenSize.Height \ 2) & ".png", "400x" & (2 * screenSize.Height) & ".png"))
                   Dim strip = Program.Shown(Of floater)()
                   For Each index In {1, 2, 0}
                       Ui.Raise(show.Timer1, "OnTick", EventArgs.Empty)
                       AssertShows(show, main, index)
                       Assert.Equal(main.ListBox2.Items(index), strip.nameoftfil.Text)
                   Next
                   Assert.Equal("LORVAVEX One Slideshow is still running.", Ui.Answering(Sub() main.mnuBrowse.PerformClick()).Single())
               End Sub)
    End Sub
End Class
