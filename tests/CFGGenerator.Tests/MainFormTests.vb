Public Class MainFormTests
    Inherits DatabaseTest

    <Fact>
    Public Sub MainWindowListsTheDatabaseAndSavesWhatIsAddedEditedAndDeleted()
        Dim adapter As New cstrikeDataSetTableAdapters.cstrikeTableAdapter
        Dim stored As cstrikeDataSet.cstrikeDataTable = adapter.GetData()
        stored.AddcstrikeRow(stored.NewcstrikeRow())
        stored(0).hostname = "stored"
        adapter.Update(stored)

        Using form As New MainForm
            form.Show()
            Dim grid As DataGridView = form.Controls.Find("CstrikeDataGridView", True).Single()
            Dim rows As BindingSource = grid.DataSource
            Dim save As Button = form.Controls.Find("SaveButton", True).Single()
            Assert.Equal("stored", grid.Rows(0).Cells("hostname").Value)

            ' What the grid's row for new entries does when the user types in it and moves on.
            Dim added As DataRowView = rows.AddNew()
            added("hostname") = "added"
            added.EndEdit()
            save.PerformClick()
            Assert.Equal({"stored", "added"}, adapter.GetData().Select(Function(row) row.hostname))

            grid.Rows(1).Cells("hostname").Value = "edited"
            save.PerformClick()
            Assert.Equal({"stored", "edited"}, adapter.GetData().Select(Function(row) row.hostname))

            ' What the Del key does with the selected row.
            rows.RemoveAt(1)
            save.PerformClick()
            Assert.Equal({"stored"}, adapter.GetData().Select(Function(row) row.hostname))
        End Using
    End Sub
End Class
