Imports TalreRia

Public Class StripTests
    ' The strip of a show of the bundled pictures, past its 3 s load window.
    Private Shared Function StartStrip(ByRef main As Form1, ByRef show As Viewer) As floater
        main = Program.StartProgram()
        show = SlideshowTests.StartShow(main)
        Dim strip = Program.Shown(Of floater)()
        strip.lodeTxt.Text = "3"
        Return strip
    End Function

    ' Raises the event, then lets the window manager change the strip's state.
    Private Shared Function StripAfter(ByVal target As Control, ByVal onEvent As String, ByVal e As EventArgs, ByVal strip As floater) As FormWindowState
        Ui.Raise(target, onEvent, e)
        Ui.Pump(300)
        Return strip.WindowState
    End Function

    <Fact>
    Sub ClickTogglesTheStripAndRightClickRestoresIt()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing, show As Viewer = Nothing
                   Dim strip = StartStrip(main, show)
                   Assert.Equal(FormWindowState.Minimized, StripAfter(show.imgPictures, "OnClick", EventArgs.Empty, strip))
                   Assert.Equal(FormWindowState.Normal, StripAfter(show.imgPictures, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0), strip))
                   Assert.Equal(FormWindowState.Minimized, StripAfter(strip.Image1, "OnClick", EventArgs.Empty, strip))
                   Assert.Equal(FormWindowState.Normal, StripAfter(show.imgPictures, "OnClick", EventArgs.Empty, strip))
               End Sub)
    End Sub

    <Fact>
    Sub PlayPauseTogglesTheShowAndItsIcon()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing, show As Viewer = Nothing
                   Dim strip = StartStrip(main, show)
                   Dim playIcon = strip.playImage.Image
                   Ui.Raise(strip.playImage, "OnClick", EventArgs.Empty)
                   Assert.Equal("Pause", strip.TextBox1.Text)
                   Assert.NotSame(playIcon, strip.playImage.Image)
                   Ui.Raise(show.Timer1, "OnTick", EventArgs.Empty)
                   Assert.False(show.Timer1.Enabled)
                   Assert.Equal("1.jpg", strip.nameoftfil.Text)
                   Dim pauseIcon = strip.playImage.Image
                   Ui.Raise(strip.playImage, "OnClick", EventArgs.Empty)
                   Assert.Equal("Play", strip.TextBox1.Text)
                   Assert.NotSame(pauseIcon, strip.playImage.Image)
                   Ui.Pump(1200)
                   Assert.True(show.Timer1.Enabled)
                   Ui.Raise(show.Timer1, "OnTick", EventArgs.Empty)
                   Assert.Equal("2.jpg", strip.nameoftfil.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ForwardWrapsAtTheEndAndBackStopsAtTheFirst()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing, show As Viewer = Nothing
                   Dim strip = StartStrip(main, show)
                   strip.bakButton.PerformClick()
                   Assert.Equal("0", strip.indexcnt.Text)
                   Assert.Same(show, Program.Shown(Of Viewer)())
                   strip.indexcnt.Text = "4"
                   strip.fwdButton.PerformClick()
                   Assert.Equal("0", strip.indexcnt.Text)
                   Assert.Equal("1.jpg", strip.nameoftfil.Text)
                   Assert.Equal("Pause", strip.TextBox1.Text)
                   Assert.NotSame(show, Program.Shown(Of Viewer)())
                   strip.indexcnt.Text = "3"
                   strip.bakButton.PerformClick()
                   Assert.Equal("2", strip.indexcnt.Text)
                   Assert.Equal("3.jpg", strip.nameoftfil.Text)
                   Assert.Equal(Path.Combine(Program.PicturesFolder, "3.jpg"), main.ListBox1.Items(2))
               End Sub)
    End Sub

    <Fact>
    Sub SecondsNeverGoBelowTwoOrEmptyAndTheSlidesFollowThem()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing, show As Viewer = Nothing
                   Dim strip = StartStrip(main, show)
                   For Each blank In {"0", ""}
                       strip.Text1.Text = blank
                       Assert.Equal("6", strip.Text1.Text)
                   Next
                   main.Text1.Text = "0"
                   Assert.Equal("6", main.Text1.Text)
                   Ui.Raise(strip.plusImage, "OnClick", EventArgs.Empty)
                   Assert.Equal("7", strip.Text1.Text)
                   Assert.Equal("7", main.Text1.Text)
                   For i = 1 To 6
                       Ui.Raise(strip.minusImage, "OnClick", EventArgs.Empty)
                   Next
                   Assert.Equal("2", strip.Text1.Text)
                   Assert.Equal("2", main.Text1.Text)
                   Ui.Raise(show.Timer1, "OnTick", EventArgs.Empty)
                   Assert.Equal(2000, show.Timer1.Interval)
               End Sub)
    End Sub
End Class
