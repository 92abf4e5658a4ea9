Imports TalreRia

Public Class HelpTests
    <Fact>
    Sub HelpMenuShowsAboutContactHelpAndTheOrderPage()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   main.AbowtMenuItem.PerformClick()
                   Dim about = Program.Shown(Of AboutBox1)()
                   Assert.Equal("About LORVAVEX One", about.Text)
                   Assert.Equal("LORVAVEX One", about.LabelProductName.Text)
                   Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
                   Assert.Equal("A picture slideshow with background music.", about.TextBoxDescription.Text)
                   about.OKButton.PerformClick()
                   Assert.True(about.IsDisposed)
                   Assert.Equal("Registered users can contact us at support@vendor.example", Ui.Answering(Sub() main.ContactMenuitem.PerformClick()).Single())
                   main.HelpToolStripMenuItem1.PerformClick()
                   Dim help = Program.Shown(Of Zhelp)()
                   Assert.Contains("Start", help.RichTextBox1.Text)
                   help.Command1.PerformClick()
                   Assert.False(help.Visible)
                   Assert.False(help.IsDisposed)
                   main.OrderNowToolStripMenuItem.PerformClick()
                   Assert.Contains("browser http://www.vendor.example/LORVAVEX.html", Program.AskedFor("LORVAVEX.html"))
               End Sub)
    End Sub
End Class
