Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTables()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Me.Validate()
        Me.CstrikeBindingSource.EndEdit()
        Me.DodsBindingSource.EndEdit()
        Me.Hl2mpBindingSource.EndEdit()
        Me.CstrikeTableAdapter.Update(Me.CstrikeDataSet.cstrike)
        Me.DodsTableAdapter.Update(Me.DodsDataSet.dods)
        Me.Hl2mpTableAdapter.Update(Me.Hl2mpDataSet.hl2mp)
        ' The adapters read no id back after an INSERT: filling again gives new rows the ids that the database gave them.
        FillTables()
    End Sub

    ' Under Mono, a grid that shows its row for new entries while its table fills takes the first filled row
    ' for the user's own new row: the grids leave that row out until the tables are filled.
    Private Sub FillTables()
        Dim grids() As DataGridView = {Me.CstrikeDataGridView, Me.DodsDataGridView, Me.Hl2mpDataGridView}
        For Each grid As DataGridView In grids
            grid.AllowUserToAddRows = False
        Next
        Me.CstrikeTableAdapter.Fill(Me.CstrikeDataSet.cstrike)
        Me.DodsTableAdapter.Fill(Me.DodsDataSet.dods)
        Me.Hl2mpTableAdapter.Fill(Me.Hl2mpDataSet.hl2mp)
        For Each grid As DataGridView In grids
            grid.AllowUserToAddRows = True
        Next
    End Sub
End Class
