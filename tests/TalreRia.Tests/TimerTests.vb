Imports Microsoft.Win32

Public Class TimerTests
    ' Lets Form1's 1 s timer tick once from the given count.
    Private Shared Function TickFrom(ByVal main As TalreRia.Form1, ByVal count As String, ParamArray answers() As String) As List(Of String)
        main.txtTime.Text = count
        Return Ui.Answering(Sub()
                                main.Timer1.Start()
                                Ui.Pump(1300)
                            End Sub, answers)
    End Function

    <Fact>
    Sub FifthSecondWithoutKeyAsksAndNoOpensTheOrderPage()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   Dim said = TickFrom(main, "4", "No")
                   Assert.StartsWith("No program key found!", said.Single())
                   Assert.Contains("browser http://www.vendor.example/LORVAVEX.html", Program.AskedFor("LORVAVEX.html"))
                   Assert.True(main.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub FifthSecondWithSavedNameAsksTheServerWhichRefuses()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   Registry.CurrentUser.CreateSubKey(Program.UserKey).SetValue("ld9dk5i3j", "AnnLee")
                   Assert.Empty(TickFrom(main, "4"))
                   Assert.Equal("AnnLee.txt", main.localregval.Text)
                   Assert.False(main.paidbox.Checked)
               End Sub)
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Sub TenthSecondShowsRegisteredItemsOnlyWhenPaid(ByVal paid As Boolean)
        Ui.Run(Sub()
                   Dim main = Program.StartProgram(paid)
                   TickFrom(main, "9")
                   Assert.Equal(paid, main.customMenuItem.Available)
                   Assert.Equal(paid, main.recawlShowMenuItem.Available)
                   Assert.Equal(Not paid, main.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub UnregisteredIsNaggedAtTenMinutes()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   Assert.StartsWith("Buy LORVAVEX One instantly", TickFrom(main, "599").Single())
               End Sub)
    End Sub
End Class
