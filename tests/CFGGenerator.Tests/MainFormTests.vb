''' <summary>
''' Drives MainForm on a fresh database copy. A cstrike row stored through the adapter must show in
''' the grid. Rows added, edited and removed through the grid and its binding source must reach the
''' database when Save is clicked, and each time they are read back through a new GetData.
''' </summary>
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
            Dim add As Button = form.Controls.Find("AddButton", True).Single()
            Dim save As Button = form.Controls.Find("SaveButton", True).Single()
            Assert.Equal("stored", grid.Rows(0).Cells("hostname").Value)

            add.PerformClick()
            grid.CurrentCell.Value = "added"
            ' The edit box takes no more than the column holds.
            grid.BeginEdit(False)
            Assert.Equal(100, DirectCast(grid.EditingControl, TextBox).MaxLength)
            ' With the third tab selected, Add puts an empty row into that tab's table, which the
            ' hl2mp check below expects to find saved.
            DirectCast(form.Controls.Find("TabControl", True).Single(), TabControl).SelectedIndex = 2
            add.PerformClick()
            save.PerformClick()
            Assert.Equal({"stored", "added"}, adapter.GetData().Select(Function(row) row.hostname))
            Assert.Single(New hl2mpDataSetTableAdapters.hl2mpTableAdapter().GetData())

            ' Row 1 is the row typed "added" before the last save, and the edit must change that
            ' stored row rather than add one.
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
