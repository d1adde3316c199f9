Public Class frmAboutMe

    Private Sub frmAboutMe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The developer line is the one the main window's status bar shows.
        lblDeveloper.Text = frmPrintPostcard.ToolStripStatusLabel1.Text
    End Sub

End Class
