' A test starts this as a child process, for the paths that end the program with `End`: it
' presses Start on a new program in the current folder and prints what the message boxes say.
Module Child
    Sub Main()
        Dim main = Global.TalreRia.My.MyProject.Forms.Form1
        main.Timer1.Stop()
        main.Show()
        Ui.Answering(Sub() main.mnustart.PerformClick())
        Console.WriteLine("still running")
    End Sub
End Module
