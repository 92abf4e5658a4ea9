Imports TalreRia

Public Class CustomShowTests
    Private Const ListsFolder As String = "C:\Program Files\LORVAVEX One\Custom Lists"

    ' Custom Show opened from Form1 by a registered user, its selections list filled by Browse.
    Private Shared Function OpenCustomShow(ByRef main As Form1, ByVal ParamArray pictures() As String) As shwsavr
        main = Program.StartProgram(registered:=True)
        main.customMenuItem.Visible = True
        main.customMenuItem.PerformClick()
        Dim custom = Program.Shown(Of shwsavr)()
        If pictures.Length > 0 Then
            Dim folder = BrowseTests.PictureFolder(pictures)
            Ui.Answering(Sub() custom.BrowseMenuItem.PerformClick(), "Open|""" & String.Join(""" """, pictures.Select(Function(p) Path.Combine(folder, p))) & """")
        End If
        Return custom
    End Function

    Private Shared Function Items(ByVal list As ListBox) As IEnumerable(Of String)
        Return list.Items.Cast(Of String)().Select(Function(s) Path.GetFileName(s))
    End Function

    <Fact>
    Sub CustomShowIsOnlyForRegisteredUsers()
        Ui.Run(Sub()
                   Dim main = Program.StartProgram()
                   main.customMenuItem.Visible = True
                   Assert.Equal("Sorry, this feature is only for registered users.", Ui.Answering(Sub() main.customMenuItem.PerformClick()).Single())
                   Assert.Null(Program.Shown(Of shwsavr)())
               End Sub)
    End Sub

    <Fact>
    Sub SavedListLoadsBackAndPlays()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing
                   Dim custom = OpenCustomShow(main, "10x10.png", "20x10.png", "30x10.png")
                   Assert.Equal({"10x10.png", "20x10.png", "30x10.png"}, Items(custom.ListBox1))
                   custom.SelectAllToolStripMenuItem.PerformClick()
                   custom.lst2adButton.PerformClick()
                   Assert.Empty(custom.ListBox1.Items)
                   Dim saved = custom.ListBox2.Items.Cast(Of String)().ToArray()
                   Assert.Equal({"30x10.png", "20x10.png", "10x10.png"}, Items(custom.ListBox2))
                   Ui.Answering(Sub() custom.SaveListAsToolStripMenuItem.PerformClick(), "Save|show.lst")
                   Assert.Equal(saved, File.ReadAllLines(Path.Combine(ListsFolder, "show.lst")))
                   Ui.Answering(Sub() custom.CleerList2MenuItem.PerformClick(), "Yes")
                   Assert.Empty(custom.ListBox2.Items)
                   Ui.Answering(Sub() custom.lodeMenuItem.PerformClick(), "Open|" & Path.Combine(Program.Folder, ListsFolder, "show.lst"))
                   Assert.Equal(saved, custom.ListBox2.Items.Cast(Of String)())
                   custom.PlayMenuItem.PerformClick()
                   Assert.True(custom.IsDisposed)
                   Assert.Equal(saved, main.ListBox1.Items.Cast(Of String)().Take(3))
                   Assert.Equal(Items(custom.ListBox2), main.ListBox2.Items.Cast(Of String)().Take(3))
                   Assert.NotNull(Program.Shown(Of Viewer)())
               End Sub)
    End Sub

    <Fact>
    Sub SelectedFilesMoveBackInReverseAndAreDeleted()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing
                   Dim custom = OpenCustomShow(main, "10x10.png", "20x10.png", "30x10.png", "40x10.png")
                   custom.ListBox1.SetSelected(3, True)
                   custom.ListBox1.SetSelected(0, True)
                   custom.lst2adButton.PerformClick()
                   Assert.Equal({"20x10.png", "30x10.png"}, Items(custom.ListBox1))
                   Assert.Equal({"40x10.png", "10x10.png"}, Items(custom.ListBox2))
                   custom.ToolStripMenuItem3.PerformClick()
                   custom.lst1addButton.PerformClick()
                   Assert.Equal({"20x10.png", "30x10.png", "10x10.png", "40x10.png"}, Items(custom.ListBox1))
                   custom.ListBox1.SetSelected(1, True)
                   custom.DeleteToolStripMenuItem.PerformClick()
                   Assert.Equal({"20x10.png", "10x10.png", "40x10.png"}, Items(custom.ListBox1))
                   custom.ListBox1.SetSelected(2, True)
                   custom.lst2adButton.PerformClick()
                   custom.ToolStripMenuItem3.PerformClick()
                   custom.ToolStripMenuItem2.PerformClick()
                   Assert.Empty(custom.ListBox2.Items)
               End Sub)
    End Sub

    <Fact>
    Sub ClearingAsksFirstAndNoKeepsTheList()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing
                   Dim custom = OpenCustomShow(main, "10x10.png")
                   Assert.Equal({"Are you sure you want to erase files from Selections List?", "No action taken."}, Ui.Answering(Sub() custom.ClearListToolStripMenuItem.PerformClick(), "No", "OK"))
                   Assert.Equal(1, custom.ListBox1.Items.Count)
                   Ui.Answering(Sub() custom.ClearListToolStripMenuItem.PerformClick(), "Yes")
                   Assert.Empty(custom.ListBox1.Items)
               End Sub)
    End Sub

    <Fact>
    Sub ListsOutsideCustomListsAreNotFoundAndAnEmptyListDoesNotPlay()
        Ui.Run(Sub()
                   Dim main As Form1 = Nothing
                   Dim custom = OpenCustomShow(main)
                   Dim elsewhere = Path.Combine(Program.Folder, Guid.NewGuid().ToString("N") & ".lst")
                   File.WriteAllText(elsewhere, "a.jpg")
                   Dim said = Ui.Answering(Sub() custom.lodeMenuItem.PerformClick(), "Open|" & elsewhere, "OK")
                   Assert.StartsWith("Can't find " & Path.Combine(ListsFolder, Path.GetFileName(elsewhere)), said.Last())
                   Assert.Equal("You must load a previously saved list first.", Ui.Answering(Sub() custom.PlayMenuItem.PerformClick()).Single())
                   Assert.Null(Program.Shown(Of Viewer)())
                   custom.ExitToolStripMenuItem1.PerformClick()
                   Assert.True(custom.IsDisposed)
               End Sub)
    End Sub
End Class
