''' <summary>
''' Checks the main form at startup. The first test expects Synchronize view with send and synch
''' commands, no clone commands, and a splash that disposes by itself. The second test changes the
''' paths and options, closes the form so that ConfigPath exists, then reopens and expects every
''' value back.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsSynchronizeViewAndTheSplashClosesByItself()
        Open()
        Assert.Equal("Synchronize", Main.menuViewMode.Text)
        Assert.True(Main.cmdSendLeft.Available And Main.cmdSynch.Available And Main.cmdSendRight.Available)
        Assert.False(Main.cmdClone1.Available Or Main.cmdClone2.Available)
        Assert.Equal("Files that DON'T EXIST or NEWER than counterpart", Header(Main.lst1))
        Dim splash = Application.OpenForms.OfType(Of frmSplash)().Last()
        Assert.Equal("File Synchronizer", splash.lblTitle.Text)
        Pump(Function() splash.IsDisposed)
        Assert.True(splash.IsDisposed)
    End Sub

    <Fact>
    Public Sub SettingsAreKeptInConfigTxtAndComeBackAtTheNextStart()
        Open(pick:=False)
        ' These are the first-start defaults: empty paths, subfolders included, root-only off.
        Assert.Equal({"", "", "True", "False", "Synchronize"}, {Main.lblPath1.Text, Main.lblPath2.Text, CStr(Main.menuIncludeSubfolders.Checked), CStr(Main.menuRootFolderOnly.Checked), Main.menuViewMode.Text})
        Main.lblPath1.Text = Folder1 & "\"
        Main.lblPath2.Text = Folder2 & "\"
        ' The reload expects include-subfolders False after this click, so the two options exclude
        ' each other.
        Main.menuRootFolderOnly.PerformClick()
        Main.vmNewerFiles.PerformClick()
        Main.Close()
        Assert.True(File.Exists(ConfigPath))
        Open(pick:=False)
        Assert.Equal({Folder1 & "\", Folder2 & "\", "False", "True", "Newer Files"}, {Main.lblPath1.Text, Main.lblPath2.Text, CStr(Main.menuIncludeSubfolders.Checked), CStr(Main.menuRootFolderOnly.Checked), Main.menuViewMode.Text})
    End Sub

End Class
