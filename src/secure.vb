Imports Microsoft.Win32

Public Class secure


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'This button checks for the correct key. the variable counttries records how many times you have tried and when it reaches 5 times the user is logged off and the program exits to make it harder for hackers to break the security of the program lock.
        Dim ocount As Integer
        ocount = counttries.Text
        ocount = (ocount + 1)
        counttries.Text = (ocount)
        If ocount = 5 Then
            Process.Start("shutdown", "-l -t 00")
            Application.Exit()
        End If
        If Me.codeentrybox.Text = ("9zzqqqqlIOCD$3uUdw5") Then
            saveinfo()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'This button just hides the form on click if you change your mind 
        codeentrybox.Text = ("")
        Me.Hide()
    End Sub

    Sub saveinfo()
        'creates combined name variable
        Dim namecombined As String = firstnamebox.Text.ToString + secndnambox.Text.ToString
        'THIS LINE SAVES THE UESERS INFO INTO MY COMPUTERS REGISTRY
        'CHECKS TO SEE IF USERNAME KEY EXISTS  THEN SAVES NAME.
        Dim myKey As RegistryKey
        'I THINK THIS LINE CHECKS IF "USERNAME KEY EXISTS
        myKey = Registry.CurrentUser.OpenSubKey("SOFTWARE\\LORVAVEX One\\Username", _
        True)
        'If the current Key = null
        If myKey Is Nothing Then
            'Create new Key in Reg with name Username
            myKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\\LORVAVEX One\\Username")
        End If
        'Write into the reg the firstname and last name
        myKey.SetValue("ld9dk5i3j", namecombined)
        myKey.Close()
        MsgBox("Program unlocked. Congratulations" & Chr(13) & "Please restart the progam.")
    End Sub

    Private Sub secure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'nothing for this sub yet.
    End Sub
End Class
