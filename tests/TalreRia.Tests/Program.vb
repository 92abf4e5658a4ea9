Imports System.Reflection
Imports Microsoft.Win32
Imports TalreRia

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program as the tests start it: in a folder of its own, laid out as the start command lays
' it out, with a browser and a logoff command that only write down what they were asked.
Module Program
    Public ReadOnly Folder As String = LayOut()
    Public ReadOnly Asked As String = Path.Combine(Folder, "asked.log")
    Public Const PicturesFolder As String = "C:\Program Files\LORVAVEX One\Pictures"
    Public Const UserKey As String = "SOFTWARE\\LORVAVEX One\\Username"

    Private Function LayOut() As String
        Dim repo = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(repo, "src", "Data"))
            repo = Path.GetDirectoryName(repo.TrimEnd("/"c))
        Loop
        Dim here = Path.Combine(Path.GetTempPath(), "lorvavex-tests-" & Diagnostics.Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(Path.Combine(here, "bin"))
        Directory.CreateDirectory(Path.Combine(here, PicturesFolder))
        For Each picture In Directory.GetFiles(Path.Combine(repo, "src", "Data", "Pictures"))
            File.Copy(picture, Path.Combine(here, PicturesFolder, Path.GetFileName(picture)), True)
        Next
        For Each icon In {"pause40.jpg", "play40.jpg"}
            File.Copy(Path.Combine(repo, "src", "Data", icon), Path.Combine(here, "C:\Program Files\LORVAVEX One\" & icon), True)
        Next
        For Each tool In {"browser", "shutdown"}
            File.WriteAllText(Path.Combine(here, "bin", tool), "#!/bin/sh" & vbLf & "echo """ & tool & " $*"" >> """ & Path.Combine(here, "asked.log") & """" & vbLf)
            Diagnostics.Process.Start("chmod", "+x """ & Path.Combine(here, "bin", tool) & """").WaitForExit()
        Next
        Environment.SetEnvironmentVariable("PATH", Path.Combine(here, "bin") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("BROWSER", Path.Combine(here, "bin", "browser"))
        ' The licence server's address goes through a proxy on this machine that no one serves.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:9")
        Environment.CurrentDirectory = here
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Registry.CurrentUser.DeleteSubKeyTree(UserKey, False)
        Return here
    End Function

    ' Starts the program anew as My.Application does, Form1 shown, its 1 s timer held until a
    ' test lets it run; registered starts from paidbox checked, behind the licence check.
    Function StartProgram(Optional ByVal registered As Boolean = False) As Form1
        Environment.CurrentDirectory = Folder
        For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
        Global.TalreRia.My.MyProject.Forms.Form1 = Nothing
        Global.TalreRia.My.MyProject.Forms.Viewer = Nothing
        Global.TalreRia.My.MyProject.Forms.floater = Nothing
        Global.TalreRia.My.MyProject.Forms.Player1 = Nothing
        Registry.CurrentUser.DeleteSubKeyTree(UserKey, False)
        File.WriteAllText(Asked, "")
        Dim app As New Global.TalreRia.My.MyApplication()
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main = CType(GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Form1)
        main.Timer1.Stop()
        main.paidbox.Checked = registered
        main.Show()
        Return main
    End Function

    ' Waits for the browser or the logoff command to be asked for something, and gives back all
    ' that they were asked.
    Function AskedFor(ByVal what As String) As String
        Dim until = DateTime.Now.AddSeconds(10)
        Do Until File.ReadAllText(Asked).Contains(what) OrElse DateTime.Now > until
            Ui.Pump(100)
        Loop
        Return File.ReadAllText(Asked)
    End Function

    Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function
End Module
