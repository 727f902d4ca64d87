''' <summary>
''' Checks the folder buttons, the About dialog and the help page placed beside the built program.
''' </summary>
Public Class DialogTests
    Inherits FormTest

    <Fact>
    Public Sub FolderButtonsShowTheChosenPathWithATrailingBackslash()
        Open(pick:=False)
        Answer = DialogResult.OK
        Main.FolderBrowserDialog1.SelectedPath = Folder1
        Main.cmdSelectFolder1.PerformClick()
        Main.FolderBrowserDialog2.SelectedPath = Folder2
        Main.cmdSelectFolder2.PerformClick()
        Assert.Equal({Folder1 & "\", Folder2 & "\"}, {Main.lblPath1.Text, Main.lblPath2.Text})
        ' A folder dialog returning an empty path must leave the earlier path shown.
        Main.FolderBrowserDialog1.SelectedPath = ""
        Main.cmdSelectFolder1.PerformClick()
        Assert.Equal(Folder1 & "\", Main.lblPath1.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsNameAndVersion()
        Open()
        Answer = DialogResult.OK
        Main.cmdAbout.PerformClick()
        Dim about = Dialogs.OfType(Of frmAbout)().Single()
        Assert.Equal("File Synchronizer", about.lblTitle.Text)
        Assert.Equal("Version 1.0.0.0", about.lblVersion.Text)
        ' Answering the dialog closes it, so the About form must end hidden while still keeping
        ' its labels.
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub TheBuildPutsTheHelpPageBesideTheProgram()
        ' CodeBase gives the assembly's location as a URI; LocalPath turns it into a file path.
        Dim program = Path.GetDirectoryName(New Uri(GetType(frmMain).Assembly.CodeBase).LocalPath)
        Assert.True(File.Exists(Path.Combine(program, "help", "index.htm")))
    End Sub

End Class
