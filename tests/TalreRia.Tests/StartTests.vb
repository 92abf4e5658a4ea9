Imports TalreRia

Public Class StartTests
    <Fact>
    Sub StartOpensForm1WithItsMenusAndFolders()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   Assert.Equal("LORVAVEX One", main.Text)
                   Assert.Equal({"Start", "Help"}, main.MainMenu1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
                   Assert.True(Directory.Exists("C:\Program Files\LORVAVEX One\Custom Lists"))
                   Assert.True(Directory.Exists("C:\LORVAVEX One\Favorite Photos\"))
                   Assert.Contains("browser https://www.amazon.com/", Program.AskedFor("amazon"))
               End Sub)
    End Sub
End Class
