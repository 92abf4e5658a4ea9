' Start without a browsed folder takes the bundled Pictures folder; unregistered, anything but the
' five bundled pictures ends the program, so it runs as a child process (see Child).
Public Class TrialCheckTests
    <Theory>
    <InlineData("1 2 3 4", "Full file list of 5 photos not found!")>
    <InlineData("1 2 3 4 5 6", "File list of 5 photos not found!")>
    <InlineData("1 2 3 4 6", "File list not found!")>
    Sub StartRefusesAnyOtherPictures(ByVal pictures As String, ByVal message As String)
        Dim folder = Path.Combine(Program.Folder, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, Program.PicturesFolder))
        For Each number In pictures.Split(" "c)
            File.Copy(Path.Combine(Program.Folder, Program.PicturesFolder, "1.jpg"), Path.Combine(folder, Program.PicturesFolder, number & ".jpg"))
        Next
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TalreRia.Tests.exe") & """") With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Diagnostics.Process.Start(start)
            Dim said = child.StandardOutput.ReadToEnd()
            Assert.True(child.WaitForExit(60000))
            Assert.Equal(message, said.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Single())
        End Using
    End Sub
End Class
