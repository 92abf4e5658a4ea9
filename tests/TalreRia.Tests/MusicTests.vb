Imports TalreRia

Public Class MusicTests
    ' Music files named 1, 2, ... as Player1 expects, picked through "Play background music".
    Private Shared Function PickMusic(ByVal main As Form1, ByVal tracks As Integer) As List(Of String)
        Dim folder = Path.Combine(Program.Folder, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim names = Enumerable.Range(1, tracks).Select(Function(n) Path.Combine(folder, n & ".mp3")).ToArray()
        For Each name In names
            File.WriteAllText(name, "")
        Next
        Return Ui.Answering(Sub() main.musicCheck.Checked = True, "OK", "Open|""" & String.Join(""" """, names) & """")
    End Function

    <Fact>
    Sub PickedMusicIsListedWithItsNames()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   Assert.Equal({"Please select files for playback.", "Open"}, PickMusic(main, 2))
                   Assert.Equal({"1.mp3", "2.mp3"}, main.ListBox4.Items.Cast(Of String)())
                   Assert.Equal(main.ListBox4.Items.Cast(Of String)(), main.ListBox3.Items.Cast(Of String)().Select(Function(s) Path.GetFileName(s)))
                   Assert.StartsWith("List replays when finished", Ui.Answering(Sub() main.reeplayCheckBox.Checked = True).Single())
               End Sub)
    End Sub

    ' The player's list follows the playing track; at the end of the last one the list plays
    ' again only when Replay Music List is ticked.
    <Theory, InlineData(True), InlineData(False)>
    Sub PlayerFollowsTheTracksAndReplaysOnlyWhenTicked(ByVal replay As Boolean)
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   PickMusic(main, 2)
                   If replay Then Ui.Answering(Sub() main.reeplayCheckBox.Checked = True)
                   SlideshowTests.StartShow(main)
                   Dim player = Program.Shown(Of Player1)()
                   Assert.True(player.Visible)
                   Assert.Equal({"1.mp3", "2.mp3"}, player.ListBox2.Items.Cast(Of String)())
                   player.lodeTxt.Text = "8"
                   Ui.Pump(2500)
                   Assert.Equal(1, player.ListBox2.SelectedIndex)
                   Ui.Pump(2000)
                   Assert.Equal(If(replay, 0, 1), player.ListBox2.SelectedIndex)
                   Assert.Equal(If(replay, WMPLib.WMPPlayState.wmppsPlaying, WMPLib.WMPPlayState.wmppsStopped), player.media1.playState)
               End Sub)
    End Sub

    <Fact>
    Sub PlayerHidesItsListMinimisesAndExits()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   PickMusic(main, 1)
                   SlideshowTests.StartShow(main)
                   Dim player = Program.Shown(Of Player1)()
                   player.HideLIstToolStripMenuItem.PerformClick()
                   Assert.False(player.ListBox2.Visible)
                   player.mnimizeMenuItem1.PerformClick()
                   Ui.Pump(300)
                   Assert.Equal(FormWindowState.Minimized, player.WindowState)
                   player.ExitToolStripMenuItem1.PerformClick()
                   Assert.True(player.IsDisposed)
               End Sub)
    End Sub
End Class
