Imports System.Drawing

Public Class BrowseTests
    ' A folder of 24-bit colour pictures of the given sizes (by name) and a file that is no picture.
    Friend Shared Function PictureFolder(ByVal ParamArray pictures() As String) As String
        Dim folder = Path.Combine(Program.Folder, Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each picture In pictures
            Dim size = Path.GetFileNameWithoutExtension(picture).Split("x"c)
            Using image As New Bitmap(CInt(size(0)), CInt(size(1)), Imaging.PixelFormat.Format24bppRgb), colour = Graphics.FromImage(image)
                colour.Clear(Color.DarkOrange)
                image.Save(Path.Combine(folder, picture))
            End Using
        Next
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "not a picture")
        Return folder
    End Function

    <Fact>
    Sub BrowseIsOnlyForRegisteredUsers()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   Assert.Equal({"Sorry, this feature is only for registered users."}, Ui.Answering(Sub() main.mnuBrowse.PerformClick()))
                   Assert.Equal(0, main.ListBox1.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Sub BrowseListsThePicturesOfTheFolderOnly()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram(registered:=True)
                   Dim folder = PictureFolder("20x10.png", "30x10.jpg")
                   main.FolderBrowserDialog1.SelectedPath = folder
                   Dim said = Ui.Answering(Sub() main.mnuBrowse.PerformClick(), "OK", "OK")
                   Assert.StartsWith("This option allows you to select an entire folder.", said(0))
                   Assert.Equal(folder, main.browse.Text)
                   Assert.Equal({Path.Combine(folder, "20x10.png"), Path.Combine(folder, "30x10.jpg")}, main.ListBox1.Items.Cast(Of String)().OrderBy(Function(s) s))
                   Assert.Equal(main.ListBox1.Items.Cast(Of String)().Select(Function(s) Path.GetFileName(s)), main.ListBox2.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Sub BrowseOfAnEmptyFolderSaysSo()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram(registered:=True)
                   main.FolderBrowserDialog1.SelectedPath = Directory.CreateDirectory(Path.Combine(Program.Folder, Guid.NewGuid().ToString("N"))).FullName
                   Assert.Equal("This folder is empty!", Ui.Answering(Sub() main.mnuBrowse.PerformClick(), "OK", "OK").Last())
                   Assert.Equal(0, main.ListBox1.Items.Count)
               End Sub)
    End Sub
End Class
