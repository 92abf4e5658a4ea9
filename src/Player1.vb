Imports WMPLib

Public Class Player1
    Private Sub Player1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Minimized
        Dim files As String
        Dim t1 As IWMPPlaylist = media1.playlistCollection.newPlaylist("LORVAVEX One")
        If Form1.paidbox.CheckState = CheckState.Unchecked Then
            t1 = media1.playlistCollection.newPlaylist("Register to remove this nag.")
        End If
        If Form1.paidbox.CheckState = CheckState.Checked Then
            t1 = media1.playlistCollection.newPlaylist("LORVAVEX One")
        End If
        For Each files In Form1.ListBox3.Items
            ListBox1.Items.Add(files)
            t1.appendItem(media1.newMedia(files))
            media1.URL = files
        Next
        For Each files In Form1.ListBox4.Items
            ListBox2.Items.Add(files)
        Next

        ' This replaces the single URL left by the loop with the whole playlist.
        media1.currentPlaylist = t1
        ' ListBox4 must hold at least one title, or index 0 is out of range.
        ListBox2.SelectedIndex = 0
        media1.Ctlcontrols.play()
        media1.Width = Me.Width
        media1.Height = Me.Height
        ListBox2.Left = Me.Width - ListBox2.Width
    End Sub

    Private Sub media1_MediaChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaChangeEvent) Handles media1.MediaChange
        ' Media changes are ignored while loadinTimer runs, so the URL changes made during Load do
        ' not move the selection.
        If loadinTimer.Enabled = True Then
        Else
            ' Track names must be whole numbers counted from 1, in ListBox2 order; a track named
            ' "3" selects row 2.
            Dim row As Integer = CInt(media1.currentMedia.name)
            row = row - 1
            ListBox2.SelectedIndex = row
        End If
    End Sub

    Private Sub loadinTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadinTimer.Tick
        Dim g1 As String = lodeTxt.Text
        Dim g As Integer = CInt(g1)
        Dim ticks As Integer = g + 1


        lodeTxt.Text = ticks
    End Sub

    Private Sub lodeTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lodeTxt.TextChanged
        Dim g1 As String = lodeTxt.Text
        Dim g As Integer = CInt(g1)
        ' The timer ticks every 1000 ms, so it stops after about 8 seconds; resetting to "0"
        ' re-enters here harmlessly.
        If g = 8 Then
            lodeTxt.Text = "0".ToString
            loadinTimer.Stop()
            loadinTimer.Enabled = False
        End If
    End Sub

    Private Sub media1_PlayStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles media1.PlayStateChange
        Dim si As Integer = (ListBox2.SelectedIndex)
        si = si + 1
        ' With 5 rows, the last one (index 4) gives si = 5; replay happens only when that track
        ' ends.
        If (media1.playState = WMPLib.WMPPlayState.wmppsMediaEnded) And (si = ListBox2.Items.Count) And _
               (Form1.reeplayCheckBox.CheckState = CheckState.Checked) Then
            media1.Ctlcontrols.play()
        End If
    End Sub

    Private Sub HideLIstToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideLIstToolStripMenuItem.Click
        ListBox2.Visible = False
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub mnimizeMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnimizeMenuItem1.Click
        Me.WindowState = FormWindowState.Minimized
        ' Minimizing the player brings Viewer back maximized.
        If Viewer.WindowState = FormWindowState.Minimized Then
            Viewer.WindowState = FormWindowState.Maximized
        End If
    End Sub


End Class
