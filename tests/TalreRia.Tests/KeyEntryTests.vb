Imports Microsoft.Win32
Imports TalreRia

Public Class KeyEntryTests
    Private Shared Function OpenKeyEntry(ByRef main As Form1) As secure
        main = Program.StartProgram()
        main.KeyEntryMenuItem.PerformClick()
        Return Program.Shown(Of secure)()
    End Function

    <Fact>
    Sub FifthWrongCodeLogsOffAndExits()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing
                   Dim entry = OpenKeyEntry(main)
                   entry.codeentrybox.Text = "wrong"
                   For tries = 1 To 4
                       entry.Button1.PerformClick()
                       Assert.Equal(CStr(tries), entry.counttries.Text)
                   Next
                   Assert.DoesNotContain("shutdown", File.ReadAllText(Program.Asked))
                   Assert.Equal("Are you sure you want to Exit?", Ui.Answering(Sub() entry.Button1.PerformClick(), "No").Single())
                   Assert.Contains("shutdown -l -t 00", Program.AskedFor("shutdown"))
               End Sub)
    End Sub

    <Fact>
    Sub SavedNameIsWhereTheLicenceCheckReadsIt()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing
                   Dim entry = OpenKeyEntry(main)
                   entry.firstnamebox.Text = "Ann"
                   entry.secndnambox.Text = "Lee"
                   Assert.StartsWith("Program unlocked.", Ui.Answering(Sub() entry.saveinfo()).Single())
                   Assert.Equal("AnnLee", Registry.CurrentUser.OpenSubKey(Program.UserKey).GetValue("ld9dk5i3j"))
                   Assert.Empty(Ui.Answering(Sub() main.txtTime.Text = "5"))
                   Assert.Equal("AnnLee.txt", main.localregval.Text)
                   Assert.False(main.paidbox.Checked)
               End Sub)
    End Sub

    <Fact>
    Sub CancelClearsTheCodeAndHides()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing
                   Dim entry = OpenKeyEntry(main)
                   entry.codeentrybox.Text = "abc"
                   entry.Button2.PerformClick()
                   Assert.Equal("", entry.codeentrybox.Text)
                   Assert.False(entry.Visible)
               End Sub)
    End Sub
End Class
