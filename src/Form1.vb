Option Explicit On


Friend Class Form1
    Inherits System.Windows.Forms.Form
    Private Declare Function SHBrowseForFolder Lib "shell32" (ByRef lpbi As BROWSEINFO) As Int32
    Private Declare Function SHGetPathFromIDList Lib "shell32" (ByVal pidList As Int32, ByVal lpBuffer As String) As Int32
    Private Declare Function lstrcat Lib "kernel32" Alias "lstrcatA" (ByVal lpString1 As String, ByVal lpString2 As String) As Int32
    Private Structure BROWSEINFO
        Dim hWndOwner As Int32
        Dim pIDLRoot As Int32
        Dim pszDisplayName As Int32
        Dim lpszTitle As Int32
        Dim ulFlags As Int32
        Dim lpfnCallback As Int32
        Dim lParam As Int32
        Dim iImage As Int32
    End Structure
    Private Const BIF_RETURNONLYFSDIRS As Short = 1
    Private Const MAX_PATH As Short = 260
    Private Const BIF_DONTGOBELOWDOMAIN As Short = 2

    Public Sub Playmusic()
        Dim select_music As String
        select_music = music.Text
        If musicCheck.CheckState = CheckState.Checked Then
            Process.Start(select_music, 4)
        End If
        If browse.Text = "" Then

            If wnvrsn.Text = "32" Then
                browse.Text = "C:\Program Files\LORVAVEX One\Pictures"
            End If
            If wnvrsn.Text = "64" Then
                browse.Text = "C:\Program Files (x86)\LORVAVEX One\Pictures"
            End If
            loadlist()
        End If
        mnustart.Enabled = False
    End Sub
    '##################################################################################
    'NAG COUNT THIS IS ALL YOU NEED TO PUT FOR NAG ROUTINE
    '###################################################################################
    Sub checkfornag()


    End Sub

    Sub EncryptData()
        ' 'creates the Base64 encoded string.
        Dim theBytes As Byte()
        Dim encoded As String
        Dim fim As String
        fim = dattdyTextBox.Text
        theBytes = System.Text.Encoding.UTF8.GetBytes(fim)
        encoded = Convert.ToBase64String(theBytes)
        dattdyTextBox.Text = encoded.ToString
    End Sub
    Public Sub savethedatoday()

        EncryptData()

        Dim SetRKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\\LORVAVEX One\\Date", True)
        If SetRKey Is Nothing Then

            SetRKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\\LORVAVEX One\\Date")
        End If
        SetRKey.SetValue("lstdateis", dattdyTextBox.Text.ToString)
        SetRKey.Close()
    End Sub
    Public Sub savedatoday()
        Dim datcalflt As Integer
        Dim logdat As String
        Dim dattoda As String
        Dim ldatt As String
        dattoda = Today.Date.ToString()
        ldatt = Today.Date.ToString()
        datcalflt = InStr(dattoda, " ")
        datcalflt = datcalflt - 1
        dattoda = Microsoft.VisualBasic.Left(dattoda, datcalflt).ToString
        dattoda = Replace(dattoda, "/", "")
        dattdyTextBox.Text = dattoda.ToString
    End Sub

    Sub decryptdate()
        'decrypts the Base64 encoded string.
        Dim theBytes As Byte()
        theBytes = Convert.FromBase64String(datusedTextBox.Text.ToString)
        datusedTextBox.Text = System.Text.Encoding.UTF8.GetString(theBytes)


    End Sub

    Sub checklstdateused()
        Dim lstdayis As String
        Dim getLastday As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\\LORVAVEX One\\Date", False)
        If getLastday Is Nothing Then

        Else
            lstdayis = getLastday.GetValue("lstdateis", 0).ToString
            datusedTextBox.Text = lstdayis.ToString
            decryptdate()

            getLastday.Close()
            If dattdyTextBox.Text.ToString = datusedTextBox.Text.ToString Then
                OrderNowToolStripMenuItem.PerformClick()
                MsgBox("LORVAVEX One has already been used today!" & vbCr & "Order online now to get unlimited program access.", MsgBoxStyle.Information)
                End
            End If
            If lstdayis = "" Then
                Exit Sub
            Else
                If lstdayis = "0" Then
                End If

            End If
        End If


    End Sub

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Process.Start("https://www.amazon.com/b?_encoding=UTF8&tag=YOUR_AFFILIATE_TAG&linkCode=ur2&linkId=YOUR_LINK_ID&camp=1789&creative=9325&node=172282")
        WebDateBrowser.Navigate("http://www.vendor.example/dateonly.html")
        wndwtest()
        setpermissions()
        Dim PicDest As String = "C:\LORVAVEX One\Favorite Photos\"
        If wnvrsn.Text = "64" Then
            PicDest = "C:\Program Files\LORVAVEX One (x86)\Favorite Photos\"
        End If
        Dim CustDest As String = ("C:\Program Files\LORVAVEX One\Custom Lists")
        If wnvrsn.Text = "64" Then
            CustDest = ("C:\Program Files (x86)\LORVAVEX One\Custom Lists")
        End If
        If Not IO.Directory.Exists(CustDest) Then
            IO.Directory.CreateDirectory(CustDest)

            Windows.Forms.Application.DoEvents()
        End If
        If Not IO.Directory.Exists(PicDest) Then
            IO.Directory.CreateDirectory(PicDest)

            Windows.Forms.Application.DoEvents()
        End If

    End Sub
    Public Sub wndwtest()
        Dim testwnvs As String
        testwnvs = Application.StartupPath.ToString
        If testwnvs.ToString.Contains("x86").ToString Then
            wnvrsn.Text = 64.ToString
        Else
            wnvrsn.Text = 32.ToString
        End If

    End Sub

    Sub setpermissions()
        On Error Resume Next ' Windows ACLs are not supported on every platform.
        Dim programFolder As String = "C:\Program Files\LORVAVEX One"
        If wnvrsn.Text = "64" Then
            programFolder = ("C:\Program Files (x86)\LORVAVEX One")
        End If
        Dim di As New IO.DirectoryInfo(programFolder)


        Dim acl As System.Security.AccessControl.DirectorySecurity = New System.Security.AccessControl.DirectorySecurity(programFolder, System.Security.AccessControl.AccessControlSections.All)
        acl.AddAccessRule(New System.Security.AccessControl.FileSystemAccessRule("Users", System.Security.AccessControl.FileSystemRights.FullControl, System.Security.AccessControl.InheritanceFlags.ContainerInherit Or System.Security.AccessControl.InheritanceFlags.ObjectInherit, System.Security.AccessControl.PropagationFlags.None, System.Security.AccessControl.AccessControlType.Allow))
        di.SetAccessControl(acl)
    End Sub

    Public Sub checkforuser()
        Dim sx, jsonata As String
        Dim GetCregXKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\\LORVAVEX One\\Username", False)
        If GetCregXKey Is Nothing Then

            Dim url As String = "http://www.vendor.example/LORVAVEX.html"

            Dim message As Object = "No program key found! Are you sure you want to" & vbCr & "continue unregistered? You can register online instantly."

            Dim style, ask

            Dim title As Object = "Continue Unregistered?"
            style = MsgBoxStyle.YesNo

            ask = MsgBox(message, style, title)
            If ask = MsgBoxResult.No Then
                OrderNowToolStripMenuItem.PerformClick()




            End If

        Else

            sx = GetCregXKey.GetValue("ld9dk5i3j", 0).ToString
            GetCregXKey.Close()
            jsonata = sx.ToString & ".txt"

            localregval.Text = ""
            localregval.Text = jsonata
            If sx = "" Then
            Else
                If sx = "0" Then

                Else
                    remotelookup()
                End If
            End If

        End If

    End Sub
    Public Sub remotelookup()
        Dim b As Integer
        Dim r As Integer
        Dim writeStream As IO.FileStream
        Dim readStream As System.IO.Stream
        Dim httpResponse As System.Net.HttpWebResponse
        Dim httpRequest As System.Net.HttpWebRequest
        Dim wbaddrs As String = "http://www.vendor.example/".ToString
        Dim imgPath As String

        On Error GoTo errFailure



        Dim source As String
        Dim coperr As String

        source = wbaddrs.ToString & localregval.Text.ToString
        coperr = ("C:\Program Files\LORVAVEX One\") & localregval.Text.ToString
        If wnvrsn.Text.ToString = 64.ToString Then
            coperr = ("C:\Program Files (x86)\LORVAVEX One\") & localregval.Text.ToString
        End If
        httpRequest = CType(System.Net.HttpWebRequest.Create(source), System.Net.HttpWebRequest)

        httpResponse = CType(httpRequest.GetResponse(), System.Net.HttpWebResponse)

        readStream = httpResponse.GetResponseStream()

        Dim buffer(100000) As Byte
        Dim remaining As Integer = CInt(buffer.Length)
        Dim pos As Integer = 0
        Do While remaining > 0
            Dim read As Integer = readStream.Read(buffer, pos, remaining)
            If read = 0 Then Exit Do
            pos += read
            remaining -= read
        Loop

        Dim suffix As String
        writeStream = New IO.FileStream(coperr.ToString, IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        writeStream.Write(buffer, 0, pos)

        readStream.Close()
        writeStream.Close()
        paidbox.CheckState = CheckState.Checked
        Exit Sub
errFailure:
        Err.Clear()
    End Sub
    Public Sub compareips()
        Dim line As String
        Dim nuaddress As Long
        Dim sr As New IO.StreamReader("C:\Program Files\LORVAVEX One\" & localregval.Text.ToString)
        Dim lcl As String = ipaddrssTextBox.Text
        lcl = Replace(lcl, ".", "")
        nuaddress = lcl

        Do While Not sr.EndOfStream
            line = sr.ReadLine()
            line = Replace(line, ".", "")
            Dim CurrentIPlon As Long = line

            If CurrentIPlon = nuaddress Then
                paidbox.CheckState = CheckState.Checked
                sr.Close()
                Exit Sub
            End If
            sr.ReadLine()
        Loop

        sr.Close()

        Process.Start("shutdown", "-l -t 00")
    End Sub

    Public Sub getipaddress()


        Dim qclient As New System.Net.WebClient()

        qclient.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR1.0.3705;)")
        Dim qid As String = "http://checkip.dyndns.org/"

        Dim objVWproxy As System.Net.IWebProxy = System.Net.WebRequest.GetSystemWebProxy()

        objVWproxy.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials

        qclient.Proxy = objVWproxy

        Dim readStream As System.IO.Stream

        Try
            readStream = qclient.OpenRead(qid)
        Catch ex As Exception
            MsgBox("open url " & ex.Message)
            Exit Sub
        End Try


        Dim readStringStream As System.IO.StreamReader
        readStringStream = New System.IO.StreamReader(readStream)

        Dim qlist As String
        qlist = readStringStream.ReadToEnd()

        readStream.Close()
        readStringStream.Close()
        qlist = qlist.Replace("<html><head><title>Current IP Check</title></head><body>", "").Replace("</body></html>", "").ToString

        qlist = qlist.Replace("Current IP Address:", "")

        ipaddrssTextBox.Text = qlist

    End Sub
    Public Sub mnuBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuBrowse.Click
        Dim someNames As Array
        If paidbox.CheckState = CheckState.Unchecked Then
            MsgBox("Sorry, this feature is only for registered users.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        Dim collection As FormCollection
        collection = Application.OpenForms()
        Dim frm As Form
        For Each frm In collection
            If frm.Name = "Viewer" Then

                MsgBox("LORVAVEX One Slideshow is still running.", MsgBoxStyle.Information)


                Exit Sub
            End If

        Next


        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        MsgBox("This option allows you to select an entire folder." & vbCr & "Files that are not picture files are screened out" & vbCr & "automatically so you don't have to sort through the folder.")
        If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then


            browse.Text = FolderBrowserDialog1.SelectedPath
            browse.Visible = True
            mnustart.Enabled = True
        End If
        Dim source As String
        source = browse.Text.ToString
        If browse.Text = "" Then Exit Sub
        someNames = (IO.Directory.GetFileSystemEntries(source.ToString))
        Dim fil As String
        If someNames.GetLength(0) = 0 Then
            MsgBox("This folder is empty!", vbExclamation + vbOKOnly)
        Else
            Dim validfiles As String
            validfiles = "bmp cut dcx dds ico gif jpg lbm lif mdl pcd pcx pic png pnm psd psp raw sgi tga tif wal act pal hdr BMP CUT DCX DDS ICO GIF JPEG LBM LIF MDL PCD PCX PIC PNG PNM PSD PSP RAW SGI TGA TIF WAL ACT PAL iff IFF peg PEG"
            For Each fil In someNames
                If validfiles.Contains(Microsoft.VisualBasic.Right(fil, 3).ToString) Then
                    ListBox1.Items.Add(fil)
                    Dim pathLength As Integer
                    Dim lastSeparator As Integer

                    Dim nameLength As Integer
                    pathLength = Len(fil.ToString)

                    lastSeparator = InStrRev(fil, IO.Path.DirectorySeparatorChar)
                    nameLength = pathLength - lastSeparator
                    ListBox2.Items.Add(Microsoft.VisualBasic.Right(fil, nameLength))


                End If
            Next

            Windows.Forms.Application.DoEvents()

        End If
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If floater.clozingCheckBox.CheckState = CheckState.Checked Then
            Shell(IO.Path.Combine(Application.StartupPath, "LORVAVEX One.exe"), AppWinStyle.NormalFocus)
            Application.DoEvents()
            System.Diagnostics.Process.GetCurrentProcess().Kill() ' As End, which hangs under Mono while Application.Exit raises this event.
        Else
            Dim Cancel As Boolean = e.Cancel ' Get current setting of Cancel property.
            Dim Msg As String
            Dim Response As MsgBoxResult
            Dim Style As MsgBoxStyle
            Dim Title As String
            Msg = "Are you sure you want to Exit?"
            Title = "Exit now?"
            Style = MsgBoxStyle.YesNo
            Response = MsgBox(Msg, Style, Title)
            If Response = MsgBoxResult.Yes Then

                'End program if user clicks Yes button.
                System.Diagnostics.Process.GetCurrentProcess().Kill() ' Terminate program.
            End If
            If Response = MsgBoxResult.No Then
                ' Prevent file from being closed if user clicks No button.
                Cancel = True

            End If
            e.Cancel = Cancel
        End If
    End Sub
    Public Sub mnuexit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuexit.Click
        Dim Msg, Title As String
        Dim Response As MsgBoxResult
        Dim Style As MsgBoxStyle

        Msg = "Are you sure you want to Exit?"
        Title = "Exit now?"
        Style = MsgBoxStyle.YesNo
        Response = MsgBox(Msg, Style, Title)
        If Response = MsgBoxResult.Yes Then
            'End program if user clicks Yes button.
            End      ' Terminate program.
        End If
    End Sub

    Public Sub mnuOrder_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Dim orderurl As String = "http://www.vendor.example/LORVAVEX.html"

        Process.Start(orderurl)
    End Sub

    Public Sub mnustart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnustart.Click
        If musicCheck.CheckState = CheckState.Checked And music.Text <> "" Then
            Playmusic()
        End If
        If browse.Text = "" Then

            If wnvrsn.Text = "32" Then
                browse.Text = "C:\Program Files\LORVAVEX One\Pictures"

            End If
            If wnvrsn.Text = "64" Then
                browse.Text = "C:\Program Files (x86)\LORVAVEX One\Pictures"
            End If
            loadlist()

        End If
        mnustart.Enabled = False
        Windows.Forms.Application.DoEvents()
        If musicCheck.CheckState = CheckState.Checked And music.Text <> "" Then
            Playmusic()
        End If
        Dim frm As New Viewer()
        frm.browse.Text = (browse.Text.ToString)
        frm.Show()
        If musicCheck.CheckState = CheckState.Checked Then
            Player1.Visible = True
            Player1.ShowInTaskbar = True

        End If
        floater.Show()
    End Sub

    Private Sub ContactMenuitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactMenuitem.Click
        MsgBox("Registered users can contact us at support@vendor.example")


    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        Dim helpForm As New Zhelp
        helpForm.Show()
    End Sub

    Private Sub KeyEntryMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyEntryMenuItem.Click
        Dim keyEntry As New secure
        keyEntry.Show()
    End Sub

    Private Sub loadinTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadinTimer.Tick
        Dim cv As String = lodeTxt.Text
        Dim cvi As Integer = CInt(cv)
        Dim texers As Integer = cvi + 1
        lodeTxt.Text = texers
    End Sub

    Private Sub lodeTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lodeTxt.TextChanged
        Dim cv As String = lodeTxt.Text
        Dim cvi As Integer = CInt(cv)
        If cvi = 3 Then
            lodeTxt.Text = 0.ToString
            loadinTimer.Stop()
            loadinTimer.Enabled = False
        End If
    End Sub

    Private Sub musicCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles musicCheck.CheckedChanged
        If musicCheck.CheckState = CheckState.Unchecked Then
            Exit Sub
        End If

        On Error GoTo ErrorHandler 'OK, now we are ready to check
        'for an error

        MsgBox("Please select files for playback.", MsgBoxStyle.OkOnly)
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()

        Dim strFilePath As String
        Dim fd As New System.Windows.Forms.OpenFileDialog
        fd.Multiselect = True
        fd.ShowReadOnly = True
        fd.Filter = "Music Files (*.*)|*.*"
        Dim dresult As System.Windows.Forms.DialogResult
        dresult = fd.ShowDialog


        If dresult = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            If dresult = Windows.Forms.DialogResult.OK Then

                ListBox3.Items.Clear()
                ListBox4.Items.Clear()


                For Each tee As String In fd.FileNames
                    strFilePath = tee
                    ListBox3.Items.Add(strFilePath)
                Next
            End If
        End If

        Dim strFileName As String
        Dim nFileLen As Integer
        Dim nFilePos As Integer

        For Each strFilePath In fd.FileNames


            nFileLen = Len(strFilePath)
            nFilePos = InStrRev(strFilePath, IO.Path.DirectorySeparatorChar)
            nFileLen = nFileLen - nFilePos
            strFileName = Microsoft.VisualBasic.Right(strFilePath, nFileLen)
            ListBox4.Items.Add(strFileName)

        Next

        Exit Sub
ErrorHandler:
        Err.Clear()
        MsgBox("Music selection cancelled.")
        musicCheck.CheckState = CheckState.Unchecked

        Exit Sub

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim cv As String = txtTime.Text
        Dim cvi As Integer = CInt(cv)
        Dim texers As Integer = cvi + 1
        txtTime.Text = texers
    End Sub

    Private Sub txtTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTime.TextChanged
        Dim cv As String = txtTime.Text
        Dim cvi As Integer = CInt(cv)
        Dim datebased
        Dim texers As String
        Dim httpstr1, httpstr2 As String
        If cvi = 5 Then
            checkforuser()
        End If

        If cvi >= 10 And paidbox.CheckState = CheckState.Checked Then
            customMenuItem.Visible = True
            recawlShowMenuItem.Visible = True
            Timer1.Stop()
            Timer1.Enabled = False
        End If
        If cvi = 32 And paidbox.CheckState = CheckState.Unchecked Then
        End If
        If cvi = 600 And paidbox.CheckState = CheckState.Unchecked Then
            MsgBox("Buy LORVAVEX One instantly" & vbCr & "online to watch without interruptions.", MsgBoxStyle.OkOnly)

        End If
        If cvi >= 630 Then
            End
        End If
    End Sub

    Sub cheksystemdate()
        Dim tst As String = WebDateBrowser.Document.Body.OuterText.ToString
        If tst = "" Then
            MsgBox("Please try again later.")
            End


        End If

        tst = Trim(tst)
        Dim numb As Integer
        Dim mustrt As Integer
        Dim cntnuat As Integer
        Dim nuwn As String
        Dim umwn As String
        Dim curepun As Integer
        Dim endum1 As Integer
        Dim jgu As Integer
        Dim jgusll As Integer
        Dim alemf As Integer
        Dim alenvl As Integer
        Dim alnt As Integer
        Dim cntenue As String
        Dim cnuetdu As String
        Dim cntnue As Integer
        Dim olen As Integer
        Dim wihs As String
        Dim wnihin As String
        Dim subnmea As String
        Dim sbnmsnwh As Integer
        Dim lnorg, peronas As Integer
        Dim rtmus, rcumt, rcopmus As String
        Dim lenright, ruzerlen, rtzero As Integer
        Dim persnadra As Integer
        Dim pewrdis As Integer

        Dim converttoday As String
        lnorg = Microsoft.VisualBasic.Len(tst)
        numb = InStr(tst, " ")
        numb = numb - 1

        lnorg = lnorg - numb - 1 '<= extracts the date from the html code
        converttoday = Microsoft.VisualBasic.Right(tst, lnorg)
        rcumt = Microsoft.VisualBasic.Right(tst, 4)
        peronas = InStr(tst, ":")
        rcopmus = Microsoft.VisualBasic.Left(tst, lnorg - peronas) & " " & rcumt.ToString
        ruzerlen = InStr(rcopmus, " ")
        rtzero = Microsoft.VisualBasic.Len(rcopmus.ToString)
        rtzero = rtzero - ruzerlen

        rtmus = Microsoft.VisualBasic.Right(rcopmus, rtzero)
        cntnuat = InStr(rtmus, " ")
        olen = Microsoft.VisualBasic.Len(rtmus)
        olen = olen - cntnuat
        wihs = Microsoft.VisualBasic.Right(rtmus, olen)
        mustrt = InStr(wihs, " ")
        wnihin = Microsoft.VisualBasic.Left(wihs, mustrt - 1)
        dattdyTextBox.Text = rtmus.ToString 'dates
        Dim calendarday As String
        Dim hourtd As String
        hourtd = Today.Date.Day.ToString
        If wnihin.ToString <> hourtd.ToString Then
            MsgBox("What day is it?", MsgBoxStyle.OkOnly)
            End
        End If
        If Microsoft.VisualBasic.Right(Today.Year.ToString, 4).ToString <> rcumt.ToString Then
            Dim yirs As String
            yirs = Today.Year.ToString
            MsgBox("What year is it?", MsgBoxStyle.OkOnly)
            End
        End If
    End Sub

    Private Sub OrderNowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderNowToolStripMenuItem.Click
        Dim orderurl As String = "http://www.vendor.example/LORVAVEX.html"

        Process.Start(orderurl)
    End Sub

    Private Sub reeplayCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reeplayCheckBox.CheckedChanged
        If reeplayCheckBox.CheckState = CheckState.Checked Then
            MsgBox("List replays when finished or" & vbCr & "until the player is stopped.")
        End If
    End Sub


    Private Sub customMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customMenuItem.Click
        If paidbox.CheckState = CheckState.Unchecked Then
            MsgBox("Sorry, this feature is only for registered users.", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        Dim frm As New shwsavr
        frm.Show()
    End Sub

    Public Sub loadlist()
        Dim myName As String
        Dim showsaveraray As Array
        Dim myCount As Integer
        Dim PicDest As String = "C:\Program Files\LORVAVEX One\Pictures"
        If wnvrsn.Text.ToString = 64.ToString Then
            PicDest = ("C:\Program Files (x86)\LORVAVEX One\Pictures")
        End If
        If Not IO.Directory.Exists(PicDest) Then
            IO.Directory.CreateDirectory(PicDest).ToString()

        End If
        browse.Text = PicDest.ToString
        browse.Visible = True
        mnustart.Enabled = True
        myCount = 0
        Dim dirstr As String = browse.Text.ToString
        showsaveraray = (IO.Directory.GetFileSystemEntries(dirstr.ToString))
        Array.Sort(showsaveraray) ' in name order, as Windows lists them
        Dim validfiles As String
        validfiles = "bmp cut dcx dds ico gif jpg lbm lif mdl pcd pcx pic png pnm psd psp raw sgi tga tif wal act pal hdr BMP CUT DCX DDS ICO GIF JPEG LBM LIF MDL PCD PCX PIC PNG PNM PSD PSP RAW SGI TGA TIF WAL ACT PAL iff IFF peg PEG"
        Dim ABBREV, JigJig As String
        Dim mlkie As Boolean
        Dim CycleCut As Integer
        Dim CycleLin As Integer
        If paidbox.CheckState = CheckState.Checked Then

        Else



            For Each myName In showsaveraray
                ABBREV = Microsoft.VisualBasic.Right(myName, 3).ToString
                mlkie = validfiles.Contains(ABBREV)
                If mlkie.ToString Then
                    myCount = myCount + 1

                End If
            Next myName
            If myCount > 5 Then
                MsgBox("File list of 5 photos not found!", MsgBoxStyle.Exclamation)
                End
            End If
            If myCount < 5 Then
                MsgBox("Full file list of 5 photos not found!", MsgBoxStyle.Exclamation)
                End
            End If

            If paidbox.CheckState = CheckState.Unchecked Then
                For Each myName In showsaveraray

                    If wnvrsn.Text = 32.ToString And showsaveraray(0).ToString <> IO.Path.Combine("C:\Program Files\LORVAVEX One\Pictures", "1.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                    If wnvrsn.Text = 32.ToString And showsaveraray(1).ToString <> IO.Path.Combine("C:\Program Files\LORVAVEX One\Pictures", "2.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                    If wnvrsn.Text = 32.ToString And showsaveraray(2).ToString <> IO.Path.Combine("C:\Program Files\LORVAVEX One\Pictures", "3.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                    If wnvrsn.Text = 32.ToString And showsaveraray(3).ToString <> IO.Path.Combine("C:\Program Files\LORVAVEX One\Pictures", "4.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                    If wnvrsn.Text = 32.ToString And showsaveraray(4).ToString <> IO.Path.Combine("C:\Program Files\LORVAVEX One\Pictures", "5.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If

                    If wnvrsn.Text = 64.ToString And showsaveraray(0).ToString <> IO.Path.Combine("C:\Program Files (x86)\LORVAVEX One\Pictures", "1.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                    If wnvrsn.Text = 64.ToString And showsaveraray(1).ToString <> IO.Path.Combine("C:\Program Files (x86)\LORVAVEX One\Pictures", "2.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                    If wnvrsn.Text = 64.ToString And showsaveraray(2).ToString <> IO.Path.Combine("C:\Program Files (x86)\LORVAVEX One\Pictures", "3.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                    If wnvrsn.Text = 64.ToString And showsaveraray(3).ToString <> IO.Path.Combine("C:\Program Files (x86)\LORVAVEX One\Pictures", "4.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                    If wnvrsn.Text = 64.ToString And showsaveraray(4).ToString <> IO.Path.Combine("C:\Program Files (x86)\LORVAVEX One\Pictures", "5.jpg") Then
                        MsgBox("File list not found!", MsgBoxStyle.Exclamation)
                        End
                    End If
                Next myName
            End If
        End If

        For Each myName In showsaveraray
            If validfiles.Contains(Microsoft.VisualBasic.Right(myName, 3).ToString) Then
                ListBox1.Items.Add(myName)
                Dim pathLength As Integer
                Dim lastSeparator As Integer

                Dim nameLength As Integer
                pathLength = Len(myName.ToString)

                lastSeparator = InStrRev(myName, IO.Path.DirectorySeparatorChar)
                nameLength = pathLength - lastSeparator
                ListBox2.Items.Add(Microsoft.VisualBasic.Right(myName, nameLength))

            End If
        Next myName

    End Sub

    Private Sub AbowtMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbowtMenuItem.Click
        Dim about As New AboutBox1
        about.Show()
    End Sub

    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        If Text1.Text = 0.ToString Then
            Text1.Text = 6.ToString
        End If
    End Sub


    Private Sub browse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browse.TextChanged

    End Sub
End Class
