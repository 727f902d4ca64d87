Public Class frmAbout

    'The About dialog: the program's title, version and description

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
        lblDescription.Text = My.Application.Info.Description
    End Sub
End Class
