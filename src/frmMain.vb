''' <summary>
''' Wires the main menu: Print and Print Preview call the notes box's own Print and PrintPreview,
''' Exit closes the form, and About opens frmAbout.
''' </summary>
Public Class frmMain

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Me.NotesTextBox.Print()
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        Me.NotesTextBox.PrintPreview()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' frmAbout is used through its default form instance and shown modally, owned by this
        ' form, so the main form waits until it closes.
        frmAbout.ShowDialog(Me)
    End Sub

End Class
