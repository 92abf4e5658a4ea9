Public Class ExitTests
    <Fact>
    Sub ExitAndClosingAskFirstAndNoKeepsTheWindow()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   Assert.Equal("Are you sure you want to Exit?", Ui.Answering(Sub() main.mnuexit.PerformClick(), "No").Single())
                   Assert.Equal("Are you sure you want to Exit?", Ui.Answering(Sub() main.Close(), "No").Single())
                   Assert.False(main.IsDisposed)
                   Assert.True(main.Visible)
               End Sub)
    End Sub
End Class
