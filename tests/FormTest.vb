Imports Infragistics.Win.UltraWinGrid

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test gets its own folders one and two and its own Config.txt under a new temporary folder,
' a shown frmMain, and an answer to every dialog that the program opens.
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Root, Folder1, Folder2 As String
    Protected Main As frmMain
    Protected Answer As DialogResult = DialogResult.No
    Protected ReadOnly Dialogs As New List(Of Form)
    Private ReadOnly answerer As New Timer With {.Interval = 50}
    Private Shared ReadOnly Stamp As New Date(2026, 1, 1, 12, 0, 0)

    Protected Sub New()
        Root = Path.Combine(Path.GetTempPath(), "fs-" & Guid.NewGuid().ToString("N"))
        Folder1 = Path.Combine(Root, "one")
        Folder2 = Path.Combine(Root, "two")
        Directory.CreateDirectory(Folder1)
        Directory.CreateDirectory(Folder2)
        ConfigPath = Path.Combine(Root, "Config.txt")
        AddHandler answerer.Tick, AddressOf AnswerDialogs
        answerer.Start()
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
            If Not Dialogs.Contains(d) Then Dialogs.Add(d)
            d.DialogResult = Answer
        Next
    End Sub

    ' The captions of the dialogs that were answered.
    Protected Function Captions() As String()
        Return Dialogs.Select(Function(d) d.Text).ToArray()
    End Function

    ' Writes a file with its last write time set the given seconds before one fixed moment.
    Protected Sub Put(ByVal folder As String, ByVal name As String, ByVal text As String, Optional ByVal age As Double = 0)
        Dim p = Path.Combine(folder, name)
        Directory.CreateDirectory(Path.GetDirectoryName(p))
        File.WriteAllText(p, text)
        File.SetLastWriteTime(p, Stamp.AddSeconds(-age))
    End Sub

    ' Opens frmMain as the program does and picks the two folders as the folder buttons would.
    Protected Sub Open(Optional ByVal pick As Boolean = True)
        Main = New frmMain
        Main.Show()
        If Not pick Then Exit Sub
        Main.lblPath1.Text = Folder1 & "\"
        Main.lblPath2.Text = Folder2 & "\"
    End Sub

    Protected Sub Analyze()
        Main.cmdAnalyze.PerformClick()
    End Sub

    ' The names that a list shows, in order.
    Protected Shared Function Names(ByVal grid As UltraGrid) As String()
        Return Enumerable.Range(0, grid.Rows.Count).Select(Function(i) grid.Rows(i).Cells("Name").Text).ToArray()
    End Function

    Protected Shared Function Header(ByVal grid As UltraGrid) As String
        Return CType(grid, DataGridView).Columns("Name").HeaderText
    End Function

    ' Selects a row as a click on it does.
    Protected Shared Sub SelectRow(ByVal grid As UltraGrid, ByVal index As Integer)
        Dim view As DataGridView = grid
        view.CurrentCell = view.Rows(index).Cells("Name")
        view.Rows(index).Selected = True
    End Sub

    Protected Sub Pump(ByVal until As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(10)
        Do Until until() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Main IsNot Nothing Then Main.Close()
        answerer.Dispose()
        Directory.Delete(Root, True)
    End Sub

End Class
