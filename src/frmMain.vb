Imports System.IO
Imports System.ComponentModel
Imports Microsoft.VisualBasic.FileIO

Partial Public Class frmMain

    'The form with all the files, sizes, and dates
    Dim ExactMatches As Integer = 0 'total number of exactmatch files
    Dim dtFiles As New dsMain.FilesDataTable 'datatable object for storing the main file listing with status and such
    Dim dtFilesBlank As New dsMain.FilesDataTable 'datatable object with nothing in it, for clearing list
    Dim FR As dsMain.FilesRow 'file row object hold a file entry (reused to reduce work)
    Dim TS As TimeSpan

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initial loading function for program startup

        'make sure this is invisible
        panelProgress.Visible = False

        Dim f As New frmSplash
        f.Show()

        'get settings from sav fiel and load them up
        Call LoadConfig()

        'set app vie to whatever is in settings
        Call ChangeViewMode()

        'set defaults to whater was in settings
        lblPath1.Text = My.Settings.Path1
        lblPath2.Text = My.Settings.Path2

        'get stuff that was in the file about root only or subfolders
        menuRootFolderOnly.Checked = Not My.Settings.SubFolders
        menuIncludeSubfolders.Checked = My.Settings.SubFolders
    End Sub

    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        'form is closing, settings cleanup

        'save settings
        My.Settings.Path1 = lblPath1.Text
        ' The stored paths keep their trailing "\", which the concatenation of folder and relative
        ' name depends on.
        My.Settings.Path2 = lblPath2.Text
        My.Settings.SubFolders = menuIncludeSubfolders.Checked

        'save settings for real
        My.Settings.Save()
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'position progress bar panel in middle
        panelProgress.Left = tlpMain.Width / 2 - panelProgress.Width / 2
        panelProgress.Top = tlpMain.Height / 2 - panelProgress.Height / 2
    End Sub

    Private Sub panelProgress_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles panelProgress.VisibleChanged
        'progress panel is showing/hiding.  sets cursor and disables controls

        If panelProgress.Visible = True Then
            ' Every operation starts with the flag cleared, because showing the panel resets it.
            ' Hiding the panel does not reset it, so a caller can still read Cancelled after the
            ' operation has closed the panel.
            Cancelled = False 'reset cancel flag
            'disable user controls
            tsFolder1.Enabled = False
            tsFolder2.Enabled = False
            tsCenter.Enabled = False
            lst1.Enabled = False
            lst2.Enabled = False

            'set waiting cursor
            Me.Cursor = Cursors.WaitCursor
            lst1.Cursor = Cursors.WaitCursor
            lst2.Cursor = Cursors.WaitCursor
            panelProgress.Cursor = Cursors.Arrow
        Else
            'avoid infinite loops by doing this here
            lblMessage.Text = ""
            lbl2.Text = ""

            'enable user controls
            tsFolder1.Enabled = True
            tsFolder2.Enabled = True
            tsCenter.Enabled = True
            lst1.Enabled = True
            lst2.Enabled = True

            'set default cursors
            Me.Cursor = Cursors.Default
            lst1.Cursor = Cursors.Hand
            lst2.Cursor = Cursors.Hand
            panelProgress.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub cmdCancelProgress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelProgress.Click
        'cancel button for progress bar was pressed
        lblMessage.Text = "Cancelling..."
        lblMessage.Refresh()
        Cancelled = True
    End Sub

    Private Sub menuRootFolderOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuRootFolderOnly.Click
        'root folder only was selected just in case they closed before then
        menuRootFolderOnly.Checked = True
        menuIncludeSubfolders.Checked = False
        ' The setting is written right away because Analyze reads My.Settings.SubFolders, not the
        ' menu check marks.
        My.Settings.SubFolders = False
    End Sub

    Private Sub menuIncludeSubfolders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuIncludeSubfolders.Click
        'inlcude subfolders was selected, just in ase they closed before then
        menuRootFolderOnly.Checked = False
        menuIncludeSubfolders.Checked = True
        My.Settings.SubFolders = True
    End Sub

    Private Sub cmdAnalyze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnalyze.Click
        'user wants to check two folders.  Make sure both are selected and different.  Then go!
        If lblPath1.Text = "" Or lblPath2.Text = "" Or lblPath1.Text = lblPath2.Text Then
            MsgBox("You must first select both folders and they must be different.", vbCritical, "User Thinking Failure")
            Exit Sub
        End If

        If Directory.Exists(lblPath1.Text) = False Then
            MsgBox("Folder 1 doesn't exist.  It may have been moved or deleted.  Select again.", vbCritical, "Oops")
            Exit Sub
        End If
        If Directory.Exists(lblPath2.Text) = False Then
            MsgBox("Folder 2 doesn't exist.  It may have been moved or deleted.  Select again.", vbCritical, "Oops")
            Exit Sub
        End If

        'then go!
        Analyze(lblPath1.Text, lblPath2.Text)
    End Sub

    Private Sub vmSynchronize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmSynchronize.Click
        'switch to synchronize view mode
        My.Settings.ViewMode = sender.text
        Call ChangeViewMode()
    End Sub

    Private Sub vmCloneFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmCloneFolder1.Click
        My.Settings.ViewMode = sender.text
        Call ChangeViewMode()
    End Sub

    Private Sub vmCloneFolder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmCloneFolder2.Click
        My.Settings.ViewMode = sender.text
        Call ChangeViewMode()
    End Sub

    Private Sub vmNewFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmNewFiles.Click
        My.Settings.ViewMode = sender.text
        Call ChangeViewMode()
    End Sub

    Private Sub vmNewerFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmNewerFiles.Click
        My.Settings.ViewMode = sender.text
        Call ChangeViewMode()
    End Sub

    Private Sub vmOlderFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmOlderFiles.Click
        My.Settings.ViewMode = sender.text
        Call ChangeViewMode()
    End Sub

    Private Sub vmLargerFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmLargerFiles.Click
        My.Settings.ViewMode = sender.text
        Call ChangeViewMode()
    End Sub

    Private Sub vmSmallerFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmSmallerFiles.Click
        My.Settings.ViewMode = sender.text
        Call ChangeViewMode()
    End Sub

    Private Sub cmdClone1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClone1.Click
        'delete all in folder 2, then copy from 1 to 2

        DeleteAll(lst2)
        ' This works only because Cancelled survives DeleteAll hiding the panel. It stops the copy
        ' if the delete was cancelled.
        If Cancelled = True Then Exit Sub

        'copy all files from 1 to 2
        CopyFiles(lst1, False)
    End Sub

    Private Sub cmdClone2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClone2.Click
        'delete all in folder 1, then copy from 2 to 1

        DeleteAll(lst1)
        If Cancelled = True Then Exit Sub

        'copy all files from 2 to 1
        CopyFiles(lst2, False)
    End Sub

    Private Sub cmdSendLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendLeft.Click
        'send the files leftward
        CopyFiles(lst2, False)
    End Sub

    Private Sub cmdSynch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSynch.Click
        'send files in both directions to synchronize
        CopyFiles(lst1, False)
        ' The second call reads lst2 after the first call's RefreshLists has rebuilt both views,
        ' so it sees the updated flags.
        If Cancelled = True Then Exit Sub
        CopyFiles(lst2, False)
    End Sub

    Private Sub cmdSendRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendRight.Click
        'send files to the right
        CopyFiles(lst1, False)
    End Sub

    Private Sub cmdSendSelLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendSelLeft.Click
        'send the files leftward
        CopyFiles(lst2, True)
    End Sub

    Private Sub cmdSynchSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSynchSel.Click
        'send files in both directions to synchronize
        CopyFiles(lst1, True)
        If Cancelled = True Then Exit Sub
        CopyFiles(lst2, True)
    End Sub

    Private Sub cmdSendSelRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendSelRight.Click
        'send files to the right
        CopyFiles(lst1, True)
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        'shows help file
        Diagnostics.Process.Start(Application.StartupPath & "\help\index.htm")
    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        'shows about page
        Dim a As New frmAbout
        a.ShowDialog(Me)
    End Sub

    Private Sub lst1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst1.MouseEnter
        ' The grid takes focus on hover, so the mouse wheel scrolls the list under the pointer.
        lst1.Focus()
    End Sub

    Private Sub lst2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst2.MouseEnter
        lst2.Focus()
    End Sub

    Private Sub cmdSelectFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectFolder1.Click
        'select folder for the left side of the app
        FolderBrowserDialog1.ShowDialog()
        ' An empty path means nothing was chosen, and the current folder is kept.
        If FolderBrowserDialog1.SelectedPath = "" Then Exit Sub

        ' A drive root such as "C:\" (length 3, Mid from 2 = ":\") already ends in "\". Any other
        ' path, such as "C:\Data", gets one added to become "C:\Data\". Every path later is built
        ' as folder text plus relative name, so the trailing "\" is required.
        If FolderBrowserDialog1.SelectedPath.Length = 3 And Mid(FolderBrowserDialog1.SelectedPath, 2) = ":\" Then
            lblPath1.Text = FolderBrowserDialog1.SelectedPath
        Else
            lblPath1.Text = FolderBrowserDialog1.SelectedPath & "\"
        End If
    End Sub

    Private Sub cmdSelectFolder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectFolder2.Click
        'select folder for the right side of the app
        FolderBrowserDialog2.ShowDialog()
        If FolderBrowserDialog2.SelectedPath = "" Then Exit Sub

        If FolderBrowserDialog2.SelectedPath.Length = 3 And Mid(FolderBrowserDialog2.SelectedPath, 2) = ":\" Then
            lblPath2.Text = FolderBrowserDialog2.SelectedPath
        Else
            lblPath2.Text = FolderBrowserDialog2.SelectedPath & "\"
        End If
    End Sub

    Private Sub lst1_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles lst1.AfterSelectChange
        'selection has changed in Grid1
        SelectedCountChanged()
    End Sub

    Private Sub lst2_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles lst2.AfterSelectChange
        'selection has changed in Grid2
        SelectedCountChanged()
    End Sub

    Private Sub cmdDeleteAll1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteAll1.Click
        'delete all the files in the list
        If MsgBox("Permanently DELETE All The Listed Files", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Confirmation Warning") = MsgBoxResult.No Then Exit Sub
        DeleteAll(lst1)
    End Sub

    Private Sub cmdDeleteAll2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteAll2.Click
        'delete all the files in the list
        If MsgBox("Permanently DELETE All The Listed Files", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Confirmation Warning") = MsgBoxResult.No Then Exit Sub
        DeleteAll(lst2)
    End Sub

    Private Sub cmdDeleteSelected1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteSelected1.Click
        'delete selected files
        If MsgBox("Permanently DELETE The Selected Files?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Confirmation Warning") = MsgBoxResult.No Then Exit Sub
        DeleteSelected(lst1)
    End Sub

    Private Sub cmdDeleteSelected2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteSelected2.Click
        'delete selected files
        If MsgBox("Permanently DELETE The Selected Files?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Confirmation Warning") = MsgBoxResult.No Then Exit Sub
        DeleteSelected(lst2)
    End Sub

    Private Sub cmdRemove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove1.Click
        'remove selected files
        If MsgBox("Remove the selected files from the list?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Confirmation Warning") = MsgBoxResult.No Then Exit Sub
        RemoveSelectedFiles(lst1)
    End Sub

    Private Sub cmdRemove2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove2.Click
        'remove selected files
        If MsgBox("Remove the selected files from the list?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Confirmation Warning") = MsgBoxResult.No Then Exit Sub
        RemoveSelectedFiles(lst2)
    End Sub

    Public Sub Analyze(ByVal d1 As String, ByVal d2 As String)
        'reads all files in d1 and d2 and compares them
        Dim sf As FileSystemInfo
        Dim d As DirectoryInfo
        Dim Dir2 As DirectoryInfo
        Dim i As Integer = 0

        lblMessage.Text = "Accessing Folder 1"
        lbl2.Text = ""
        ProgressBar1.Value = 0
        panelProgress.Show()
        Application.DoEvents()

        ExactMatches = 0
        dtFiles.Clear()

        Application.DoEvents()

        ' The grids point at an empty table with the same layout, so they stop showing dtFiles
        ' while it is reloaded.
        Call ClearLists()

        dtFiles.BeginLoadData()

        i = 0

        ' These collections act as first-in, first-out queues: item 1 is processed and then
        ' removed, and subfolders are appended at the end. The folders are read breadth-first. The
        ' collection is 1-based.
        Dim Folders1 As New Collection
        Dim Folders2 As New Collection

        'this reads folder 1
        Folders1.Add(New DirectoryInfo(d1))
        lblMessage.Text = "Reading Folder 1"


        Do
            d = Folders1(1)
            lbl2.Text = d.FullName
            ProgressBar1.Value = 0
            Application.DoEvents()

            ' The count includes folders while i counts only files, so the value stays at or below
            ' Maximum. A folder that can't be read ends the analysis as a cancel does, with a message.
            Try
                ProgressBar1.Maximum = d.GetFileSystemInfos.Length
            Catch ex As UnauthorizedAccessException
                MsgBox(d.FullName & " can't be read, so the folders can't be compared.", vbCritical, "Oops")
                Cancelled = True
                GoTo TheEndIsHere
            End Try
            i = 0

            For Each sf In d.GetFileSystemInfos
                ' Subfolders are queued only when sub folders are included. Hidden folders are
                ' never entered.
                If TypeOf sf Is DirectoryInfo And My.Settings.SubFolders = True Then
                    'A sub folder, check it in later
                    'make sure it's not hidden though.
                    If (sf.Attributes And FileAttributes.Hidden) = 0 Then
                        Folders1.Add(sf)
                    End If
                End If

                If TypeOf sf Is FileInfo Then
                    'A file in our folder!
                    'make sure it's not system or hidden
                    If (sf.Attributes And FileAttributes.System) = 0 And (sf.Attributes And FileAttributes.Hidden) = 0 Then
                        ' The name is cut to the part after the root. With d1 = "C:\Data\" (8
                        ' chars), "C:\Data\sub\a.txt" becomes "sub\a.txt". This relies on the
                        ' stored path ending in "\" (see the folder pickers). The folder 2 side
                        ' gets placeholder values, 0 and Now, which the view filters never compare
                        ' because each comparison also requires both Exist flags.
                        dtFiles.AddFilesRow(Mid(sf.FullName, d1.Length + 1), True, False, FileLen(sf.FullName), 0, sf.LastWriteTime, Now)
                    End If
                    i += 1
                    'put out a little message, then wait for the message to go out and pay attention to the user
                    ProgressBar1.Value = i
                    Application.DoEvents()

                    ' Cancelling jumps past the remaining folders. The code at the jump target
                    ' clears the table so partial results are never shown.
                    If Cancelled = True Then GoTo TheEndIsHere
                End If
            Next
            Folders1.Remove(1)
        Loop Until Folders1.Count = 0

        'done loading data
        dtFiles.EndLoadData()
        Application.DoEvents()

        ' Folder 2 is loaded in its own load-data block because rows from folder 1 are looked up
        ' and updated while it is read.
        dtFiles.BeginLoadData()


        Folders2.Add(New DirectoryInfo(d2))
        lblMessage.Text = "Reading Folder 2"

        Do
            'this reads folder 2

            Dir2 = Folders2(1)
            lbl2.Text = Dir2.FullName
            ProgressBar1.Value = 0
            Application.DoEvents()

            Try
                ProgressBar1.Maximum = Dir2.GetFileSystemInfos.Length
            Catch ex As UnauthorizedAccessException
                MsgBox(Dir2.FullName & " can't be read, so the folders can't be compared.", vbCritical, "Oops")
                Cancelled = True
                GoTo TheEndIsHere
            End Try
            i = 0

            For Each sf In Dir2.GetFileSystemInfos
                If TypeOf sf Is DirectoryInfo And My.Settings.SubFolders = True Then
                    'A sub folder, check it in later
                    'make sure its not hidden though.
                    If (sf.Attributes And FileAttributes.Hidden) = 0 Then
                        Folders2.Add(sf)
                    End If
                End If

                If TypeOf sf Is FileInfo Then
                    'A file in our folder!
                    'make sure it's not sys or hidden
                    If (sf.Attributes And FileAttributes.System) = 0 And (sf.Attributes And FileAttributes.Hidden) = 0 Then
                        'check whether it is also in the other folder
                        FR = dtFiles.Rows.Find(Mid(sf.FullName, d2.Length + 1))
                        If Not FR Is Nothing Then
                            'it exists in listing so it has already been added to list in folder one, check to make sure date is same
                            'mark as existing in 2 now too
                            FR.Exist2 = True
                            FR.Date2 = sf.LastWriteTime
                            FR.Size2 = FileLen(sf.FullName)

                            If FR.Date1 <> FR.Date2 Then
                                'there is a time difference, but what is time difference
                                If FR.Date1 > FR.Date2 Then TS = FR.Date1.Subtract(FR.Date2) Else TS = FR.Date2.Subtract(FR.Date1)
                                'if less than 3 sec difference, treat the dates as equal
                                If (TS.Ticks / TimeSpan.TicksPerSecond) < 3 Then FR.Date1 = FR.Date2
                            End If
                        Else
                            ' A file found only in folder 2 gets 0 and Now as placeholders on the
                            ' folder 1 side.
                            dtFiles.AddFilesRow(Mid(sf.FullName, d2.Length + 1), False, True, 0, FileLen(sf.FullName), Now, sf.LastWriteTime)
                        End If
                    End If
                    i += 1
                    'put out a little message, then wait for the message to go out and pay attention to the user
                    ProgressBar1.Value = i
                    Application.DoEvents()

                    If Cancelled = True Then GoTo TheEndIsHere
                End If
            Next
            Folders2.Remove(1)
        Loop Until Folders2.Count = 0

TheEndIsHere:
        If Cancelled = True Then
            dtFiles.Clear()
        End If
        ' This closes whichever BeginLoadData is still open, including when a cancel jumped here
        ' from the folder 1 loop.
        dtFiles.EndLoadData()

        Application.DoEvents()

        RefreshLists()

        panelProgress.Visible = False
        'show exit message
        If Cancelled = False Then
            Call CheckIfAllSynched()
        End If
    End Sub

    Private Sub ChangeViewMode()
        'changes the vew mode to whatever was changed most recently

        'change name of viem mode button
        menuViewMode.Text = My.Settings.ViewMode
        Select Case My.Settings.ViewMode
            Case "Clone Fldr 1"
                cmdClone1.Visible = True
                cmdClone2.Visible = False
                cmdSendLeft.Visible = False
                cmdSendRight.Visible = False
                cmdSynch.Visible = False
            Case "Clone Fldr 2"
                cmdClone1.Visible = False
                cmdClone2.Visible = True
                cmdSendLeft.Visible = False
                cmdSendRight.Visible = False
                cmdSynch.Visible = False
            ' An unrecognised mode falls back to the synchronize buttons.
            Case Else
                'everything else gets the default of synchiionization mode
                cmdClone1.Visible = False
                cmdClone2.Visible = False
                cmdSendLeft.Visible = True
                cmdSendRight.Visible = True
                cmdSynch.Visible = True
        End Select


        'set image for selected state
        Select Case My.Settings.ViewMode
            Case "Synchronize"
                menuViewMode.Image = vmSynchronize.Image
            Case "Clone Fldr 1"
                menuViewMode.Image = vmCloneFolder1.Image
            Case "Clone Fldr 2"
                menuViewMode.Image = vmCloneFolder2.Image
            Case "New Files"
                menuViewMode.Image = vmNewFiles.Image
            Case "Newer Files"
                menuViewMode.Image = vmNewerFiles.Image
            Case "Older Files"
                menuViewMode.Image = vmOlderFiles.Image
            Case "Larger Files"
                menuViewMode.Image = vmLargerFiles.Image
            Case "Smaller Files"
                menuViewMode.Image = vmSmallerFiles.Image
        End Select

        RefreshLists()

    End Sub

    Public Sub RefreshLists()
        'sorts each dataview differently
        Dim FilterString1 As String = ""
        Dim FilterString2 As String = ""
        Dim HeaderText1 As String = ""
        Dim HeaderText2 As String = ""
        'uses selected view mode to show items
        Select Case menuViewMode.Text
            Case "Synchronize"
                ' Each list shows the rows that need action from that side. Rows present on both
                ' sides are compared only after checking both Exist flags, so the placeholder size
                ' and date of a missing side never take part.
                FilterString1 = "(Exist1 = True AND Exist2 = False) OR (Exist1 = True AND Exist2 = True AND (Date1 > Date2))"
                FilterString2 = "(Exist2 = True AND Exist1 = False) OR (Exist1 = True AND Exist2 = True AND (Date2 > Date1))"
                HeaderText1 = "Files that DON'T EXIST or NEWER than counterpart"
                HeaderText2 = "Files that DON'T EXIST or NEWER than counterpart"
            Case "Clone Fldr 1"
                FilterString1 = "(Exist1 = True AND Exist2 = False) OR (Exist1 = True AND Exist2 = True AND (Date1 <> Date2 OR Size1 <> Size2))"
                ' In clone mode, the other list holds only files missing from the source folder.
                ' These are the ones DeleteAll removes before the copy.
                FilterString2 = "Exist2 = True and Exist1 = False"
                HeaderText1 = "Files DIFFERENT (in any way) from folder 2"
                HeaderText2 = "Files that DON'T EXIST in folder 1 (will be deleted)"
            Case "Clone Fldr 2"
                FilterString1 = "Exist1 = True and Exist2 = False"
                FilterString2 = "(Exist2 = True AND Exist1 = False) OR (Exist1 = True AND Exist2 = True AND (Date1 <> Date2 OR Size1 <> Size2))"
                HeaderText1 = "Files that DON'T EXIST in folder 2 (will be deleted)"
                HeaderText2 = "Files DIFFERENT (in any way) from folder 1"
            Case "New Files"
                FilterString1 = "Exist1 = True AND Exist2 = False"
                FilterString2 = "Exist2 = True AND Exist1 = False"
                HeaderText1 = "Files that DON'T EXIST in folder 2"
                HeaderText2 = "Files that DON'T EXIST in folder 1"
            Case "Newer Files"
                FilterString1 = "Exist1 = True AND Exist2 = True AND Date1 > Date2"
                FilterString2 = "Exist1 = True AND Exist2 = True AND Date2 > Date1"
                HeaderText1 = "Files NEWER than counterpart in folder 2"
                HeaderText2 = "Files NEWER than counterpart in folder 1"
            Case "Older Files"
                FilterString1 = "Exist1 = True AND Exist2 = True AND Date1 < Date2"
                FilterString2 = "Exist1 = True AND Exist2 = True AND Date2 < Date1"
                HeaderText1 = "Files OLDER than counterpart in folder 2"
                HeaderText2 = "Files OLDER than counterpart in folder 1"
            Case "Larger Files"
                FilterString1 = "Exist1 = True AND Exist2 = True AND Size1 > Size2"
                FilterString2 = "Exist1 = True AND Exist2 = True AND Size2 > Size1"
                HeaderText1 = "Files LARGER than counterpart in folder 2"
                HeaderText2 = "Files LARGER than counterpart in folder 1"
            Case "Smaller Files"
                FilterString1 = "Exist1 = True AND Exist2 = True AND Size1 < Size2"
                FilterString2 = "Exist1 = True AND Exist2 = True AND Size2 < Size1"
                HeaderText1 = "Files SMALLER than counterpart in folder 2"
                HeaderText2 = "Files SMALLER than counterpart in folder 1"
        End Select

        Dim DV1 As DataView
        Dim DV2 As DataView

        Me.Cursor = Cursors.WaitCursor

        ' Both views sort by Name and read the same dtFiles, so any flag change is seen by both
        ' lists after the next refresh.
        DV1 = New DataView(dtFiles, FilterString1, "Name", DataViewRowState.CurrentRows)
        DV2 = New DataView(dtFiles, FilterString2, "Name", DataViewRowState.CurrentRows)
        lst1.DataSource = DV1
        lst2.DataSource = DV2
        lst1.Rows.Band.Columns("Name").Header.Caption = HeaderText1
        lst2.Rows.Band.Columns("Name").Header.Caption = HeaderText2


        'calculate number of exact matches
        Call CalcExactMatches()

        'change cursor
        Me.Cursor = Cursors.Default

        Call SelectedCountChanged()
    End Sub

    Private Sub SelectedCountChanged()
        'does element changes when user selects rows
        Call RefreshLabels()

        Select Case menuViewMode.Text
            ' Clone modes act on the whole list, so the per-selection copy buttons are hidden
            ' there.
            Case "Clone Fldr 1", "Clone Fldr 2" 'hide selected folders stuff
                cmdSendSelRight.Visible = False
                cmdSendSelLeft.Visible = False
                cmdSynchSel.Visible = False
            Case Else
                ' The send-selected buttons depend on each grid's own selection. The two-way
                ' button appears only when both grids have a selection.
                cmdSendSelRight.Visible = (lst1.Selected.Rows.Count > 0)
                cmdSendSelLeft.Visible = (lst2.Selected.Rows.Count > 0)
                cmdSynchSel.Visible = (cmdSendSelLeft.Visible And cmdSendSelRight.Visible)
        End Select

        'hide or show iems based on whether or not they have things selected
        cmdDeleteSelected1.Visible = (lst1.Selected.Rows.Count > 0)
        cmdDeleteSelected2.Visible = (lst2.Selected.Rows.Count > 0)
        cmdRemove1.Visible = (lst1.Selected.Rows.Count > 0)
        cmdRemove2.Visible = (lst2.Selected.Rows.Count > 0)
    End Sub

    Private Sub RefreshLabels()
        'sets total and selected numbers for each list
        lblTotal1.Text = "Total: " & lst1.Rows.Count.ToString
        lblTotal2.Text = "Total: " & lst2.Rows.Count.ToString
        lblSelected1.Text = "Selected: " & CStr(lst1.Selected.Rows.Count)
        lblSelected2.Text = "Selected: " & CStr(lst2.Selected.Rows.Count)
        lblTotalMatches.Text = CStr(ExactMatches)
    End Sub

    Public Sub CopyFiles(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal SelectedRows As Boolean)
        'copies all the files from one place to the other based on dates read in analyze
        'if control is lst1, then copies from left to right, if lst2 from right to left
        Dim SourceFile, DestFile, CopyFromFolder, CopyToFolder As String
        Dim i As Integer
        Dim LastRow As Integer

        If SelectedRows = True Then
            i = LB.Selected.Rows.Count - 1
        Else
            i = LB.Rows.Count - 1
        End If

        'don't try if there is nothing in list, and clear an earlier cancel so a synch goes on
        If i < 0 Then
            Cancelled = False
            Exit Sub
        End If

        'figure out which direction copy needs to go
        If LB.Name = "lst1" Then
            CopyFromFolder = lblPath1.Text
            CopyToFolder = lblPath2.Text
        Else
            CopyFromFolder = lblPath2.Text
            CopyToFolder = lblPath1.Text
        End If

        lblMessage.Text = "Copying File(s)..."
        lbl2.Text = ""

        ' Maximum is the last index, not the count. The value LastRow - i runs from 0 to that
        ' index, so it never exceeds Maximum, even with a single row where both are 0.
        ProgressBar1.Maximum = i
        panelProgress.Visible = True
        panelProgress.Refresh()
        Application.DoEvents()

        lst1.BeginUpdate()
        lst2.BeginUpdate()

        'disable notification events on underlying data from datatable
        dtFiles.BeginLoadData()

        Application.DoEvents()

        LastRow = i
        ' The loop counts down from the last row, so a row that drops out of the filtered view
        ' after its flags change only shifts rows that were already handled.
        Do
            If SelectedRows Then
                lbl2.Text = LB.Selected.Rows(i).Cells("Name").Text
            Else
                lbl2.Text = LB.Rows(i).Cells("Name").Text
            End If

            ProgressBar1.Value = LastRow - i
            Application.DoEvents()

            'get each item and copy it to new location (with ovride)
            If SelectedRows Then
                DestFile = CopyToFolder & LB.Selected.Rows(i).Cells("Name").Text
                SourceFile = CopyFromFolder & LB.Selected.Rows(i).Cells("Name").Text
                'also change the file existed date on the destination side
                FR = dtFiles.Rows.Find(LB.Selected.Rows(i).Cells("Name").Text)
            Else
                DestFile = CopyToFolder & LB.Rows(i).Cells("Name").Text
                SourceFile = CopyFromFolder & LB.Rows(i).Cells("Name").Text
                FR = dtFiles.Rows.Find(LB.Rows(i).Cells("Name").Text)
            End If

            ' A row whose copy failed keeps its flags, so it stays listed and is not counted as in synch.
            If CopyWithPath(SourceFile, DestFile) Then
                FR.Exist1 = True
                FR.Exist2 = True
                If LB.Name = "lst1" Then
                    FR.Date2 = FR.Date1
                    FR.Size2 = FR.Size1
                Else
                    FR.Date1 = FR.Date2
                    FR.Size1 = FR.Size2
                End If
            End If

            Application.DoEvents()
            If Cancelled = True Then Exit Do

            i -= 1
        Loop Until i = -1

        lst1.EndUpdate()
        lst2.EndUpdate()

        'enable notification events on underlying data from datatable
        dtFiles.EndLoadData()

        Call RefreshLists()
        panelProgress.Visible = False

        Call CheckIfAllSynched()
    End Sub

    Public Sub DeleteFile(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal RowIndex As Integer, ByVal SelectedRows As Boolean)
        'Delete one file.  Does NOT refresh display, just updates datatable
        Dim SourceFile As String

        'marks file as gone in datatable while actually deleting file on harddisk

        'get full path name to file
        If LB.Name = "lst1" Then
            If SelectedRows Then
                SourceFile = lblPath1.Text & LB.Selected.Rows(RowIndex).Cells("Name").Text
                FR = dtFiles.Rows.Find(LB.Selected.Rows(RowIndex).Cells("Name").Text)
            Else
                SourceFile = lblPath1.Text & LB.Rows(RowIndex).Cells("Name").Text
                FR = dtFiles.Rows.Find(LB.Rows(RowIndex).Cells("Name").Text)
            End If
            ' The row is marked gone on this side before the disk delete and set from the disk after
            ' it, so the next refresh drops it from this list once the file is gone.
            FR.Exist1 = False
        Else
            If SelectedRows Then
                SourceFile = lblPath2.Text & LB.Selected.Rows(RowIndex).Cells("Name").Text
                FR = dtFiles.Rows.Find(LB.Selected.Rows(RowIndex).Cells("Name").Text)
            Else
                SourceFile = lblPath2.Text & LB.Rows(RowIndex).Cells("Name").Text
                FR = dtFiles.Rows.Find(LB.Rows(RowIndex).Cells("Name").Text)
            End If
            FR.Exist2 = False
        End If

        'delete desired file in dir; a file that could not be deleted keeps its row
        Call DeleteFileWithEmptyFolderRemove(SourceFile)
        If LB.Name = "lst1" Then FR.Exist1 = File.Exists(SourceFile) Else FR.Exist2 = File.Exists(SourceFile)

    End Sub

    Private Sub DeleteAll(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid)
        'deletes all the files in teh selectd LisbB (if controkl 1 then file 1 deltes file from fol1, 2 = fol2)

        Dim i As Integer
        Dim LastRow As Integer

        ' An empty list does nothing, and no panel is shown. The cancel flag of an earlier
        ' operation is cleared, so it does not stop the copy that a clone runs next.
        If LB.Rows.Count < 1 Then
            Cancelled = False
            Exit Sub
        End If

        panelProgress.Visible = True

        lblMessage.Text = "Deleting..."

        ProgressBar1.Value = 0
        ProgressBar1.Maximum = LB.Rows.Count

        lst1.BeginUpdate()
        lst2.BeginUpdate()

        'start with the last and work backwarnds so each removal doesng effewkt our count
        LastRow = LB.Rows.Count - 1
        i = LastRow
        Do
            lbl2.Text = LB.Rows(i).Cells("Name").Text
            ProgressBar1.Value = LastRow - i
            ProgressBar1.Refresh()
            Call DeleteFile(LB, i, False)
            Application.DoEvents()

            If Cancelled = True Then Exit Do

            i -= 1
        Loop Until i < 0

        lst1.EndUpdate()
        lst2.EndUpdate()

        panelProgress.Visible = False

        Call RefreshLists()

        Call CheckIfAllSynched()
    End Sub

    Private Sub DeleteSelected(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid)
        'deletes the selected files in teh selectd LisbB (if controkl 1 then file 1 deltes file from fol1, 2 = fol2)
        If LB.Selected.Rows.Count < 1 Then Exit Sub

        panelProgress.Visible = True
        lblMessage.Text = "Deleting Selected Files..."

        ProgressBar1.Value = 0
        ProgressBar1.Maximum = LB.Selected.Rows.Count

        Dim i As Integer
        Dim LastRow As Integer

        'start with the last and work backwarnds so each removal doesng effewkt our count
        LastRow = LB.Selected.Rows.Count - 1

        lst1.BeginUpdate()
        lst2.BeginUpdate()

        i = LastRow
        Do
            lbl2.Text = LB.Selected.Rows(i).Cells("Name").Text
            ProgressBar1.Value = LastRow - i
            ProgressBar1.Refresh()
            Call DeleteFile(LB, i, True)
            Application.DoEvents()

            If Cancelled = True Then Exit Do

            i -= 1
        Loop Until i < 0

        lst1.EndUpdate()
        lst2.EndUpdate()

        panelProgress.Visible = False

        Call RefreshLists()
        Call CheckIfAllSynched()
    End Sub

    Private Sub RemoveSelectedFiles(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid)
        'removes the selected files from the list without deleting them
        'looks for row in file listing with selected name and removes it from there
        If LB.Selected.Rows.Count < 1 Then Exit Sub

        panelProgress.Visible = True

        lblMessage.Text = "Removing Selected Files..."

        ProgressBar1.Value = 0
        ProgressBar1.Maximum = LB.Selected.Rows.Count

        Dim i As Integer
        Dim LastRow As Integer

        'start with the last and work backwarnds so each removal doesng effewkt our count
        LastRow = LB.Selected.Rows.Count - 1

        lst1.BeginUpdate()
        lst2.BeginUpdate()

        dtFiles.BeginLoadData()

        i = LastRow
        Do
            lbl2.Text = LB.Selected.Rows(i).Cells("Name").Text
            ProgressBar1.Value = LastRow - i
            ProgressBar1.Refresh()
            'find row in full list which has selected name and remove it
            dtFiles.RemoveFilesRow(dtFiles.Rows.Find(LB.Selected.Rows(i).Cells("Name").Text))
            Application.DoEvents()

            If Cancelled = True Then Exit Do

            i -= 1
        Loop Until i < 0

        lst1.EndUpdate()
        lst2.EndUpdate()

        dtFiles.EndLoadData()

        panelProgress.Visible = False

        Call RefreshLists()
    End Sub

    Private Sub DeleteFileWithEmptyFolderRemove(ByVal FP As String)
        'deletes the file at the full path, then tries to remove its folder if it is empty
        ' A file that cannot be deleted, or is already gone, is left with its folder.
        Try
            My.Computer.FileSystem.DeleteFile(FP, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently)
        Catch ex As Exception
            Exit Sub
        End Try

        ' Paths starting with "\" skip the empty-folder cleanup and only lose the file.
        If Mid(FP, 1, 1) = "\" Then Exit Sub
        Dim fi As New IO.FileInfo(FP)

        Dim di As IO.DirectoryInfo
        di = fi.Directory
        ' The two chosen folders themselves are kept, even when their last file is deleted.
        If di.FullName & "\" = lblPath1.Text Or di.FullName & "\" = lblPath2.Text Then Exit Sub
        Try
            ' Delete without recursion throws on a folder that still has entries, and that error
            ' is ignored. So only an empty immediate parent is removed, never further ancestors.
            di.Delete()
        Catch ex As System.Exception

        End Try

    End Sub

    Private Function CopyWithPath(ByVal Source As String, ByVal Dest As String) As Boolean
        'Copies source to dest creating path as needed, and tells whether the copy was made
        'Dest = path & name
        'Source = path & name

        'Creating a new file info object from the file name gives
        'the path without the last part of the file name.
        Dim DestPath As String = ""

        Dim fi As New FileInfo(Dest)

        DestPath = fi.DirectoryName()

        If Not Directory.Exists(DestPath) Then
            'Create path first (or else copy command will throw a hissy fit.
            Try
                ' The full missing chain of subfolders is created before the copy.
                Directory.CreateDirectory(DestPath)
            Catch e As Exception
                'don't complain
            End Try
        End If
        ' Each step catches its own exception, so a failure on one file does not stop the rest of
        ' the batch. The source is opened before the old copy is deleted, so a locked or unreadable
        ' source leaves the destination as it was.
        Try
            Using New FileStream(Source, FileMode.Open, FileAccess.Read)
            End Using
            File.Delete(Dest)

        Catch ex As Exception


        End Try

        Try
            File.Copy(Source, Dest, True)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    Private Sub CheckIfAllSynched()
        Dim DV As DataView
        'checks if all files in the folders are identical, resulting in nothing left to do, and tells the user
        DV = New DataView(dtFiles, "(Exist1 = True AND Exist2 = True AND Size1 = Size2 AND Date1 = Date2) OR (Exist1 = False AND Exist2 = False)", "", DataViewRowState.CurrentRows)

        ' An empty table never reports "in synch". Rows missing on both sides, such as after
        ' deletes, count as in synch.
        If dtFiles.Rows.Count > 0 And DV.Count = dtFiles.Rows.Count Then
            MsgBox("Folders in Synch!" & vbNewLine & vbNewLine & "No More Synchronizing Required", MsgBoxStyle.Information, "Complete")
        End If
    End Sub

    Private Sub CalcExactMatches()
        Dim DV As DataView
        'calculates how many unique exact matches (same name, size, and date) there are in two folders
        DV = New DataView(dtFiles, "Exist1 = True AND Exist2 = True AND Size1 = Size2 AND Date1 = Date2", "", DataViewRowState.CurrentRows)
        ExactMatches = DV.Count
    End Sub

    Private Sub ClearLists()
        'clears file lists
        lst1.DataSource = dtFilesBlank
        lst1.DataBind()
        lst2.DataSource = dtFilesBlank
        lst2.DataBind()
    End Sub
End Class
