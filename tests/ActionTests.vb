''' <summary>
''' Drives frmMain's action buttons against real files. Each test writes files into FormTest's two
''' temporary folders with Put, opens the form with both folders chosen, and presses Analyze to fill
''' lst1 and lst2. It then clicks a button with PerformClick and checks both the files on disk and
''' the rows the lists keep. Confirmation and completion dialogs are answered by FormTest with
''' Answer, which stays No unless a test sets it, and Dialogs and Captions show which dialogs
''' appeared.
''' </summary>
Public Class ActionTests
    Inherits FormTest

    ''' <summary>
    ''' Lists a folder's files at any depth as paths relative to it, sorted, by cutting the folder
    ''' and one separator, so "/t/two/sub/b.txt" under "/t/two" becomes "sub/b.txt"; a folder that
    ''' does not exist gives an empty array instead of throwing.
    ''' </summary>
    Private Shared Function Files(ByVal folder As String) As String()
        If Not Directory.Exists(folder) Then Return {}
        Return Directory.GetFiles(folder, "*", SearchOption.AllDirectories).Select(Function(p) p.Substring(folder.Length + 1)).OrderBy(Function(p) p).ToArray()
    End Function

    <Fact>
    Public Sub SendRightAndSendLeftCopyEveryListedFile()
        Put(Folder1, "a.txt", "a")
        Put(Folder1, "sub/b.txt", "b")
        Put(Folder2, "c.txt", "c")
        Open()
        Analyze()
        ' a.txt and sub/b.txt exist only in folder one, so they make up lst1; once they are copied
        ' right they leave lst1 and count as matches, which is why the total is 2 although no
        ' match existed before.
        Main.cmdSendRight.PerformClick()
        Assert.Equal({"a.txt", "c.txt", "sub/b.txt"}, Files(Folder2))
        Assert.Equal("b", File.ReadAllText(Path.Combine(Folder2, "sub/b.txt")))
        Assert.Empty(Names(Main.lst1))
        Assert.Equal({"c.txt"}, Names(Main.lst2))
        Assert.Equal("2", Main.lblTotalMatches.Text)
        Main.cmdSendLeft.PerformClick()
        Assert.Equal({"a.txt", "c.txt", "sub/b.txt"}, Files(Folder1))
        Assert.Empty(Names(Main.lst2))
    End Sub

    <Fact>
    Public Sub SynchCopiesBothWaysAndTellsTheFoldersAreInSynch()
        Put(Folder1, "a.txt", "a")
        Put(Folder2, "newer.txt", "new")
        ' Folder one's newer.txt is 100 seconds older, so Synch must copy folder two's copy over
        ' it while a.txt goes the other way, and exactly one dialog, Complete, is shown.
        Put(Folder1, "newer.txt", "old", 100)
        Open()
        Analyze()
        Main.cmdSynch.PerformClick()
        Assert.Equal({"a.txt", "newer.txt"}, Files(Folder1))
        Assert.Equal({"a.txt", "newer.txt"}, Files(Folder2))
        Assert.Equal("new", File.ReadAllText(Path.Combine(Folder1, "newer.txt")))
        Assert.Empty(Names(Main.lst1))
        Assert.Empty(Names(Main.lst2))
        Assert.Equal({"Complete"}, Captions())
    End Sub

    <Fact>
    Public Sub SendSelectedCopiesOnlyTheSelectedRow()
        Put(Folder1, "a.txt", "a")
        Put(Folder1, "b.txt", "b")
        Open()
        Analyze()
        ' Rows are in name order, so index 1 is b.txt; a.txt must stay both unsent and listed.
        SelectRow(Main.lst1, 1)
        Main.cmdSendSelRight.PerformClick()
        Assert.Equal({"b.txt"}, Files(Folder2))
        Assert.Equal({"a.txt"}, Names(Main.lst1))
    End Sub

    <Fact>
    Public Sub SynchSelectedCopiesTheSelectedRowOfEachList()
        Put(Folder1, "onlyA.txt", "a")
        Put(Folder2, "onlyB.txt", "b")
        Put(Folder2, "other.txt", "o")
        Open()
        Analyze()
        SelectRow(Main.lst1, 0)
        ' Row 0 of lst2 is onlyB.txt, ahead of other.txt, so only that row crosses over, and after
        ' the synch the selected count of lst2 falls back to 0.
        SelectRow(Main.lst2, 0)
        Main.cmdSynchSel.PerformClick()
        Assert.Equal({"onlyA.txt", "onlyB.txt"}, Files(Folder1))
        Assert.Equal({"onlyA.txt", "onlyB.txt", "other.txt"}, Files(Folder2))
        Assert.Empty(Names(Main.lst1))
        Assert.Equal({"other.txt"}, Names(Main.lst2))
        Assert.Equal("Selected: 0", Main.lblSelected2.Text)
    End Sub

    <Fact>
    Public Sub SendRightLeavesTheOldCopyAndTheRowWhenTheSourceCannotBeRead()
        Put(Folder1, "a.txt", "new")
        Put(Folder2, "a.txt", "old", 100)
        Open()
        Analyze()
        ' The stream opened with FileShare.None keeps the source locked for the whole send, so the
        ' copy fails; the test expects folder two's old text, the row still listed and no dialog.
        Using New FileStream(Path.Combine(Folder1, "a.txt"), FileMode.Open, FileAccess.Read, FileShare.None)
            Main.cmdSendRight.PerformClick()
        End Using
        Assert.Equal("old", File.ReadAllText(Path.Combine(Folder2, "a.txt")))
        Assert.Equal({"a.txt"}, Names(Main.lst1))
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Public Sub ACancelledCopyStopsNeitherTheNextSynchNorTheNextClone()
        ' The handler presses Cancel whenever lbl2 shows text while it is attached; here the
        ' cancelled send leaves only b.txt in folder one, and the later Synch and Clone2 must
        ' still copy everything, so a cancel must not carry over to the next action.
        Dim cancel As EventHandler = Sub() If Main.lbl2.Text <> "" Then Main.cmdCancelProgress.PerformClick()
        Put(Folder2, "a.txt", "a")
        Put(Folder2, "b.txt", "b")
        Open()
        Analyze()
        AddHandler Main.lbl2.TextChanged, cancel
        Main.cmdSendLeft.PerformClick()
        RemoveHandler Main.lbl2.TextChanged, cancel
        Assert.Equal({"b.txt"}, Files(Folder1))
        Main.cmdSynch.PerformClick()
        Assert.Equal({"a.txt", "b.txt"}, Files(Folder1))
        Put(Folder2, "c.txt", "c")
        Put(Folder2, "d.txt", "d")
        Analyze()
        AddHandler Main.lbl2.TextChanged, cancel
        Main.cmdSendLeft.PerformClick()
        RemoveHandler Main.lbl2.TextChanged, cancel
        Main.vmCloneFolder2.PerformClick()
        Main.cmdClone2.PerformClick()
        Assert.Equal({"a.txt", "b.txt", "c.txt", "d.txt"}, Files(Folder1))
    End Sub

    <Fact>
    Public Sub CloneFolder1LeavesFolder2WithExactlyFolder1sFiles()
        Put(Folder1, "a.txt", "new")
        Put(Folder1, "same.txt", "s")
        Put(Folder2, "a.txt", "old", 100)
        Put(Folder2, "same.txt", "s")
        Put(Folder2, "extra.txt", "x")
        Put(Folder2, "sub/extra.txt", "x")
        Open()
        Analyze()
        ' a.txt differs only by being newer in folder one; Clone1 must overwrite it, delete both
        ' extra files and remove the sub folder they leave empty.
        Main.vmCloneFolder1.PerformClick()
        Main.cmdClone1.PerformClick()
        Assert.Equal({"a.txt", "same.txt"}, Files(Folder2))
        Assert.Equal("new", File.ReadAllText(Path.Combine(Folder2, "a.txt")))
        Assert.False(Directory.Exists(Path.Combine(Folder2, "sub")))
    End Sub

    <Fact>
    Public Sub DeleteAllAsksAndOnYesDeletesEveryListedFile()
        Put(Folder1, "a.txt", "a")
        Put(Folder1, "b.txt", "b")
        Put(Folder1, "same.txt", "s")
        Put(Folder2, "same.txt", "s")
        Open()
        Analyze()
        ' Answer is still No here, so the first click must delete nothing; lst1 has 2 rows because
        ' same.txt matches and is not listed, and only the run answered Yes ends with Complete.
        Main.cmdDeleteAll1.PerformClick()
        Assert.Equal({"a.txt", "b.txt", "same.txt"}, Files(Folder1))
        Assert.Equal(2, Main.lst1.Rows.Count)
        Answer = DialogResult.Yes
        Main.cmdDeleteAll1.PerformClick()
        Assert.Equal({"same.txt"}, Files(Folder1))
        Assert.Empty(Names(Main.lst1))
        Assert.Equal({"Confirmation Warning", "Confirmation Warning", "Complete"}, Captions())
    End Sub

    <Fact>
    Public Sub DeleteSelectedDeletesTheFileAndItsEmptiedFolder()
        Put(Folder1, "sub/only.txt", "o")
        Put(Folder1, "top.txt", "t")
        Open()
        Analyze()
        ' sub/only.txt sorts before top.txt, so row 0 is the file whose deletion also empties sub.
        SelectRow(Main.lst1, 0)
        Answer = DialogResult.Yes
        Main.cmdDeleteSelected1.PerformClick()
        Assert.Equal({"top.txt"}, Files(Folder1))
        Assert.False(Directory.Exists(Path.Combine(Folder1, "sub")))
        Assert.Equal({"top.txt"}, Names(Main.lst1))
        ' The file is deleted outside the form; deleting its row must still take the row out.
        File.Delete(Path.Combine(Folder1, "top.txt"))
        SelectRow(Main.lst1, 0)
        Main.cmdDeleteSelected1.PerformClick()
        Assert.Empty(Names(Main.lst1))
    End Sub

    <Fact>
    Public Sub RemoveTakesTheRowOutOfTheListAndLeavesTheFile()
        Put(Folder1, "a.txt", "a")
        Put(Folder1, "b.txt", "b")
        Open()
        Analyze()
        SelectRow(Main.lst1, 0)
        Answer = DialogResult.Yes
        Main.cmdRemove1.PerformClick()
        Assert.Equal({"b.txt"}, Names(Main.lst1))
        Assert.Equal({"a.txt", "b.txt"}, Files(Folder1))
        ' In the Clone folder 2 view a.txt, found only in folder one, would again qualify; it must
        ' stay out after the switch, so a removal outlasts a change of view.
        Main.vmCloneFolder2.PerformClick()
        Assert.Equal({"b.txt"}, Names(Main.lst1))
    End Sub

    <Fact>
    Public Sub CancelDuringAnalyzeLeavesTheListsEmpty()
        Put(Folder1, "a.txt", "a")
        Put(Folder1, "b.txt", "b")
        Put(Folder2, "c.txt", "c")
        Open()
        ' Cancelling on the first progress text must leave both lists empty rather than half
        ' filled, and show no dialog.
        AddHandler Main.lbl2.TextChanged, Sub() If Main.lbl2.Text <> "" Then Main.cmdCancelProgress.PerformClick()
        Analyze()
        Assert.Empty(Names(Main.lst1))
        Assert.Empty(Names(Main.lst2))
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Public Sub SelectingARowShowsTheSelectedCountAndTheSelectionButtons()
        Put(Folder1, "a.txt", "a")
        Put(Folder2, "b.txt", "b")
        Open()
        Analyze()
        Dim buttons = {Main.cmdSendSelRight, Main.cmdDeleteSelected1, Main.cmdRemove1, Main.cmdSendSelLeft, Main.cmdSynchSel}
        ' The five selection buttons stay hidden until a row is chosen; a row in lst1 shows only
        ' the three that act on lst1, leaving cmdSendSelLeft and cmdSynchSel hidden.
        Assert.All(buttons, Sub(b) Assert.False(b.Available))
        SelectRow(Main.lst1, 0)
        Assert.Equal("Selected: 1", Main.lblSelected1.Text)
        Assert.Equal({True, True, True, False, False}, buttons.Select(Function(b) b.Available))
        ' Clearing the selection must reset the count and hide all five buttons again.
        CType(Main.lst1, DataGridView).ClearSelection()
        Assert.Equal("Selected: 0", Main.lblSelected1.Text)
        Assert.All(buttons, Sub(b) Assert.False(b.Available))
    End Sub

End Class
