<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class frmMainTests

    <Fact>
    Public Sub EntriesShowInTheGridAndTheNotesFollowTheCurrentRow()
        Dim main As New frmMain
        ' Rows added before Show are bound when the form loads, and the notes box shows the first
        ' row.
        main.APODataSet.Data.AddDataRow("example.com", "alice", "pw1", "first notes", Nothing)
        main.APODataSet.Data.AddDataRow("example.org", "bob", "pw2", "second notes", Nothing)
        main.Show()
        Assert.Equal("example.org", main.DataDataGridView.Rows(1).Cells("Website").Value)
        Assert.Equal("first notes", main.NotesTextBox.Text)

        ' Moving the binding source to position 1 makes the notes box follow the second row.
        main.DataBindingSource.Position = 1
        Assert.Equal("second notes", main.NotesTextBox.Text)
        main.ExitToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

End Class
