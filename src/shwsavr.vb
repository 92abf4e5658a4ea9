' Collects file paths into a selection list, moves chosen paths into a save list, writes that save
' list as a plain-text .lst file with one path per line, reads such files back, and hands the save
' list to Form1 for playback. ListBox1 holds browsed selections and ListBox2 holds the list that
' is saved, loaded and played, with the two transfer buttons shifting selected items between them.
' Load makes sure the fixed Custom Lists folder exists, and saving and loading both resolve the
' chosen file name against that folder instead of the folder picked in the dialog. Playback fills
' Form1's two lists, starts Form1 by clicking its start menu item, and then closes this form.
Imports System.IO
Class shwsavr
    Public mycaller As Form1

    Private Sub BrowseMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseMenuItem.Click
        ' Declare new instance of OpenFileDialog object.

        Dim fileName As String
        Dim dlg As OpenFileDialog = New OpenFileDialog

        ' Using OpenFileDialog object. 

        dlg.Multiselect = True
        dlg.ShowReadOnly = True
        dlg.Filter = "All Files (*.*)|*.*"
        Dim result As DialogResult = dlg.ShowDialog
        Select Case result
            Case System.Windows.Forms.DialogResult.Cancel
                Exit Sub
            Case System.Windows.Forms.DialogResult.OK
                ' Each picked path is appended as typed text with no check for duplicates, so
                ' picking the same file twice lists it twice.
                For Each fileName In dlg.FileNames
                    ListBox1.Items.Add(fileName)
                Next
        End Select

    End Sub
    Private Sub ClearListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearListToolStripMenuItem.Click

        Dim Msg, Title As String
        Dim Response As MsgBoxResult
        Dim Style As MsgBoxStyle

        Msg = "Are you sure you want to erase files from Selections List?"
        Title = "Erase files from list?"
        Style = MsgBoxStyle.YesNo
        Response = MsgBox(Msg, Style, Title)
        Select Case Response
            Case MsgBoxResult.Yes
                ListBox1.Items.Clear()
        End Select
        ' The answer is tested a second time so that No gets a message while Yes clears the list;
        ' a YesNo box returns no other result.
        Select Case Response
            Case MsgBoxResult.No
                MsgBox("No action taken.")
        End Select

    End Sub

    Private Sub CleerList2MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleerList2MenuItem.Click

        Dim Msg, Title As String
        Dim Response As MsgBoxResult
        Dim Style As MsgBoxStyle

        Msg = "Are you sure you want to erase files from Save Files list?"
        Title = "Erase files from list?"
        Style = MsgBoxStyle.YesNo
        Response = MsgBox(Msg, Style, Title)
        Select Case Response
            Case MsgBoxResult.Yes
                ListBox2.Items.Clear()
        End Select
        Select Case Response
            Case MsgBoxResult.No
                MsgBox("No action taken.")
        End Select
    End Sub

    Private Sub lst2adButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst2adButton.Click

        Dim ti As Object
        Dim i As Integer

        'Move any Selected Files to next listbox
        For i = Me.ListBox1.Items.Count - 1 To 0 Step -1
            ' The loop walks from the last index down because RemoveAt shifts later items up. As a
            ' side effect, selected items at indices 1 and 3 arrive in ListBox2 as item 3 first,
            ' then item 1.
            If Me.ListBox1.GetSelected(i) Then
                ti = ListBox1.Items.Item(i)
                ListBox2.Items.Add(ti.ToString)
                ListBox1.Items.RemoveAt(i)
            End If
        Next i

    End Sub

    Private Sub lst1addButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst1addButton.Click

        Dim ti As Object
        Dim i As Integer

        'Transfer any Selected Files to previous listbox
        For i = Me.ListBox2.Items.Count - 1 To 0 Step -1
            ' Same backward walk as the forward transfer, so items returned to ListBox1 are
            ' appended in reverse of their order in ListBox2.
            If Me.ListBox2.GetSelected(i) Then
                ti = ListBox2.Items.Item(i)
                ListBox1.Items.Add(ti.ToString)
                ListBox2.Items.RemoveAt(i)
            End If
        Next i

    End Sub
    Private Sub SaveListAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveListAsToolStripMenuItem.Click

        SaveFileDialog1.Title = "Save Custom List"
        SaveFileDialog1.Filter = "List Files |*.lst"
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.InitialDirectory = "C:\Program Files\LORVAVEX One\Custom Lists"

        Dim dr As DialogResult = SaveFileDialog1.ShowDialog()
        If dr = DialogResult.Cancel Then
            MsgBox("List save has been cancelled")
            Exit Sub
        Else
            If dr = DialogResult.OK Then
                Dim sLen As Integer
                Dim sname As String
                Dim L As Integer
                Dim Sx As Integer
                Dim itm As String

                ' sLen = Length of File name   L = Last separator character  Sx = String Left to copy.
                sLen = Len(SaveFileDialog1.FileName) : L = InStrRev(SaveFileDialog1.FileName, Path.DirectorySeparatorChar) : Sx = sLen - L
                ' Keeps only the text after the last separator, for example "C:\Lists\mine.lst"
                ' has length 17 and its last backslash at 9, so Sx is 8 and sname is "mine.lst";
                ' with no separator L is 0 and the whole name is kept.
                sname = Microsoft.VisualBasic.Right(SaveFileDialog1.FileName, Sx)

                ' The file always lands in Custom Lists under the picked name, whatever folder the
                ' dialog showed, and FileMode.Create overwrites an existing list of that name.
                Dim fs As New FileStream(Path.Combine("C:\Program Files\LORVAVEX One\Custom Lists", sname), FileMode.Create)
                Dim tw As New StreamWriter(fs)
                ' Writes one line per item in save-list order, which is the format the load
                ' handler reads back line by line.
                For Each itm In Me.ListBox2.Items
                    tw.WriteLine(itm.ToString)
                Next
                ' Closing the writer flushes its buffer and closes the underlying FileStream.
                tw.Close()

                ' Blocks the UI thread for five seconds after every successful save.
                System.Threading.Thread.Sleep(5000)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Creates the program folder and its Custom Lists subfolder on first run, so the save dialog's
    ''' initial directory and the fixed save path exist.
    ''' </summary>
    Private Sub shwsavr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim programFolder As String
        Dim listsFolder As String
        programFolder = "C:\Program Files\LORVAVEX One"
        listsFolder = "C:\Program Files\LORVAVEX One\Custom Lists"
        ' Check whether directory doesn't exists and then create
        If Not System.IO.Directory.Exists(programFolder) Then
            System.IO.Directory.CreateDirectory(programFolder)
        End If
        ' Check whether directory doesn't exists and then create
        If Not System.IO.Directory.Exists(listsFolder) Then
            System.IO.Directory.CreateDirectory(listsFolder)
        End If

    End Sub
    ''' <summary>
    ''' Removes selected entries without asking, walking backward so RemoveAt does not shift indices
    ''' that are still to be checked.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Dim i As Integer

        'Delete any Selected Files from listbox
        For i = Me.ListBox1.Items.Count - 1 To 0 Step -1
            If Me.ListBox1.GetSelected(i) Then
                ListBox1.Items.RemoveAt(i)
            End If
        Next i

    End Sub
    ''' <summary>
    ''' Marks every item in ListBox1 as selected, so a following transfer or delete acts on the
    ''' whole list.
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        Dim i As Integer
        For i = 0 To ListBox1.Items.Count - 1 Step 1
            Me.ListBox1.SetSelected(i, True)
        Next i

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim i As Integer
        For i = 0 To ListBox2.Items.Count - 1 Step 1
            Me.ListBox2.SetSelected(i, True)
        Next i
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim i As Integer
        'Delete any Selected Files from listbox
        For i = Me.ListBox2.Items.Count - 1 To 0 Step -1
            If Me.ListBox2.GetSelected(i) Then
                ListBox2.Items.RemoveAt(i)
            End If
        Next i

    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Replaces the save list with the lines of a chosen .lst file, looked up by name in the Custom
    ''' Lists folder.
    ''' </summary>
    Private Sub lodeMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lodeMenuItem.Click

        'Here we are loading 'Load Saved List' from the custom list button.
        Dim listsFolder As String = "C:\Program Files\LORVAVEX One\Custom Lists"

        If Not System.IO.Directory.Exists(listsFolder) Then
            System.IO.Directory.CreateDirectory(listsFolder)
        End If

        Dim selectedFile As String
        Dim dlgResult As DialogResult
        Dim dlg As New OpenFileDialog
        Dim reader As StreamReader

        dlg.Multiselect = False
        dlg.ShowReadOnly = True
        dlg.Filter = "List Files |*.lst"
        dlgResult = dlg.ShowDialog()

        Select Case dlgResult

            Case System.Windows.Forms.DialogResult.Cancel
                Exit Sub
            Case Else
                ' The save list is cleared before the file check, so a name that cannot be found
                ' leaves it empty.
                ListBox2.Items.Clear()

                ' Only the file name from the dialog is used, so a list chosen in another folder
                ' is read from Custom Lists if a file of that name exists there, and is reported
                ' missing otherwise.
                selectedFile = Path.Combine("C:\Program Files\LORVAVEX One\Custom Lists", dlg.SafeFileName)
                If Not File.Exists(selectedFile) Then
                    MsgBox("Can't find " & selectedFile.ToString & vbCr & "Please try again.")
                    Exit Sub
                End If

                reader = New StreamReader(Path.Combine("C:\Program Files\LORVAVEX One\Custom Lists", dlg.SafeFileName))

                ' Case Else also admits dialog results other than OK; lines are read only when the
                ' result is OK.
                If dlgResult = System.Windows.Forms.DialogResult.OK Then
                    While Not reader.EndOfStream

                        ListBox2.Items.Add(reader.ReadLine)

                    End While
                    reader.Close()

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Copies the save list into Form1 and starts playback there, working through Form1's default
    ''' instance.
    ''' </summary>
    Private Sub PlayMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayMenuItem.Click

        'Here we load all file selections from 'Save List' to Form1 Listbox2

        Dim pt As String
        Dim slen As Integer
        Dim L As Integer
        Dim Sx As Integer
        Dim msname As String

        ' An empty save list stops here, before Form1's lists are cleared.
        If ListBox2.Items.Count = 0 Then
            MsgBox("You must load a previously saved list first.")
            Exit Sub
        End If


        Form1.ListBox1.Items.Clear()
        Form1.ListBox2.Items.Clear()

        For Each Itm As Object In Me.ListBox2.Items
            pt = Itm
            ' Form1.ListBox1 receives full paths in save-list order.
            Form1.ListBox1.Items.Add(pt)
        Next

        For Each Itm As Object In Me.ListBox2.Items
            pt = Itm

            slen = Len(pt.ToString)
            ' Same last-separator split as in saving: "C:\x\a.jpg" becomes "a.jpg".
            L = InStrRev(pt, Path.DirectorySeparatorChar)
            Sx = slen - L
            msname = Microsoft.VisualBasic.Right(pt, Sx)
            ' Form1.ListBox2 receives the bare names in the same order, so entry n in each of
            ' Form1's lists refers to the same file.
            Form1.ListBox2.Items.Add(msname)

        Next

        Form1.browse.Text = ""
        Form1.mnustart.Enabled = True
        ' The start item is enabled only long enough for PerformClick to raise its Click, because
        ' a disabled item ignores it. DoEvents then handles pending messages before the item is
        ' disabled again.
        Form1.mnustart.PerformClick()
        Application.DoEvents()
        Form1.mnustart.Enabled = False

        ' Closing here ends this form once playback has been handed to Form1.
        Me.Close()

    End Sub
End Class
