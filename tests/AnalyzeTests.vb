''' <summary>
''' Checks what Analyze puts into the two lists for chosen file layouts: which names each list shows
''' and in what order, the header and the totals. It also covers the folder checks that stop an
''' analysis, the subfolder option, the three-second date tolerance, hidden files, and how each view
''' mode regroups the same analysis.
''' </summary>
Public Class AnalyzeTests
    Inherits FormTest

    <Fact>
    Public Sub AnalyzeFillsEachListWithWhatSynchronizeAsks()
        Put(Folder1, "same.txt", "s")
        Put(Folder1, "new1.txt", "n")
        Put(Folder1, "newer.txt", "n")
        Put(Folder1, "sub/deep.txt", "d")
        Put(Folder2, "same.txt", "s")
        Put(Folder2, "new2.txt", "n")
        ' newer.txt in folder two is 100 seconds older, so folder one's copy is the newer and
        ' joins lst1, while same.txt is the one match counted in lblTotalMatches.
        Put(Folder2, "newer.txt", "n", 100)
        Open()
        Analyze()
        Assert.Equal({"new1.txt", "newer.txt", "sub/deep.txt"}, Names(Main.lst1))
        Assert.Equal({"new2.txt"}, Names(Main.lst2))
        Assert.Equal("Files that DON'T EXIST or NEWER than counterpart", Header(Main.lst2))
        Assert.Equal({"Total: 3", "Total: 1", "1"}, {Main.lblTotal1.Text, Main.lblTotal2.Text, Main.lblTotalMatches.Text})
        Assert.Empty(Dialogs)
    End Sub

    <Fact>
    Public Sub AnalyzeTellsOfFoldersNotChosenTheSameOrGone()
        Put(Folder1, "a.txt", "a")
        Open()
        ' Three failures in turn: no first folder, both folders the same, and folder two deleted;
        ' each must raise its own dialog, and none may fill lst1.
        Main.lblPath1.Text = ""
        Analyze()
        Main.lblPath1.Text = Main.lblPath2.Text
        Analyze()
        Main.lblPath1.Text = Folder1 & "\"
        Directory.Delete(Folder2)
        Analyze()
        Assert.Equal({"User Thinking Failure", "User Thinking Failure", "Oops"}, Captions())
        Assert.Equal(0, Main.lst1.Rows.Count)
    End Sub

    <Fact>
    Public Sub RootFolderOnlyLeavesSubFoldersOutAndIncludeSubFoldersTakesThemIn()
        Put(Folder1, "top.txt", "t")
        Put(Folder1, "sub/deep.txt", "d")
        Open()
        Main.menuRootFolderOnly.PerformClick()
        Analyze()
        Assert.Equal({"top.txt"}, Names(Main.lst1))
        Main.menuIncludeSubfolders.PerformClick()
        Analyze()
        Assert.Equal({"sub/deep.txt", "top.txt"}, Names(Main.lst1))
    End Sub

    <Fact>
    Public Sub DatesWithinThreeSecondsAreEqualAndHiddenFilesAndFoldersAreLeftOut()
        Put(Folder1, "close.txt", "c")
        ' 2 seconds apart counts as the same date, so close.txt is the single match; the dot-named
        ' file and the file inside the dot-named folder count as hidden and must be left out,
        ' leaving both lists empty.
        Put(Folder2, "close.txt", "c", 2)
        Put(Folder1, ".secret.txt", "h")
        Put(Folder1, ".cache/inside.txt", "h")
        Open()
        Analyze()
        Assert.Empty(Names(Main.lst1))
        Assert.Empty(Names(Main.lst2))
        Assert.Equal("1", Main.lblTotalMatches.Text)
        Assert.Equal({"Complete"}, Captions())
    End Sub

    <Fact>
    Public Sub EachViewModeListsItsFilesUnderItsHeaderWithItsActionButtons()
        Put(Folder1, "only1.txt", "o")
        Put(Folder2, "only2.txt", "o")
        Put(Folder1, "newer.txt", "n")
        Put(Folder2, "newer.txt", "n", 100)
        Put(Folder1, "older.txt", "o", 100)
        Put(Folder2, "older.txt", "o")
        Put(Folder1, "larger.txt", "llll")
        Put(Folder2, "larger.txt", "l")
        Put(Folder1, "smaller.txt", "s")
        Put(Folder2, "smaller.txt", "ssss")
        Open()
        Analyze()
        ' Each tuple holds the view menu item, the names expected in lst1 and lst2 joined by
        ' spaces, lst1's header, and which buttons show: "Send" means the three send buttons,
        ' Clone1 or Clone2 only that clone button. For example, Clone folder 1 lists in lst1 every
        ' file that differs from folder two in any way, while the one file only folder two has
        ' goes to lst2.
        Dim modes = {
            (Main.vmSynchronize, "newer.txt only1.txt", "older.txt only2.txt", "Files that DON'T EXIST or NEWER than counterpart", "Send"),
            (Main.vmCloneFolder1, "larger.txt newer.txt older.txt only1.txt smaller.txt", "only2.txt", "Files DIFFERENT (in any way) from folder 2", "Clone1"),
            (Main.vmCloneFolder2, "only1.txt", "larger.txt newer.txt older.txt only2.txt smaller.txt", "Files that DON'T EXIST in folder 2 (will be deleted)", "Clone2"),
            (Main.vmNewFiles, "only1.txt", "only2.txt", "Files that DON'T EXIST in folder 2", "Send"),
            (Main.vmNewerFiles, "newer.txt", "older.txt", "Files NEWER than counterpart in folder 2", "Send"),
            (Main.vmOlderFiles, "older.txt", "newer.txt", "Files OLDER than counterpart in folder 2", "Send"),
            (Main.vmLargerFiles, "larger.txt", "smaller.txt", "Files LARGER than counterpart in folder 2", "Send"),
            (Main.vmSmallerFiles, "smaller.txt", "larger.txt", "Files SMALLER than counterpart in folder 2", "Send")}
        For Each m In modes
            m.Item1.PerformClick()
            ' The menu's caption must follow the chosen view.
            Assert.Equal(m.Item1.Text, Main.menuViewMode.Text)
            Assert.Equal(m.Item2, String.Join(" ", Names(Main.lst1)))
            Assert.Equal(m.Item3, String.Join(" ", Names(Main.lst2)))
            Assert.Equal(m.Item4, Header(Main.lst1))
            Dim shown = {Main.cmdSendLeft, Main.cmdSynch, Main.cmdSendRight, Main.cmdClone1, Main.cmdClone2}.Select(Function(b) b.Available)
            Dim want = If(m.Item5 = "Send", {True, True, True, False, False}, {False, False, False, m.Item5 = "Clone1", m.Item5 = "Clone2"})
            Assert.Equal(want, shown)
        Next
    End Sub

End Class
