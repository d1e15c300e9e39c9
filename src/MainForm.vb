Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTables()
    End Sub

    ' The grids leave out their row for new entries: a new row is added to the selected tab's table here,
    ' and typing goes to its hostname.
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Dim grid As DataGridView = Me.TabControl.SelectedTab.Controls(0)
        Dim rows As BindingSource = grid.DataSource
        grid.CurrentCell = grid.Rows(rows.IndexOf(rows.AddNew())).Cells("hostname")
        grid.Focus()
    End Sub

    ' Mono's grid hands no MaxInputLength on to its cells, so the edit box itself takes no more than the 100 characters that the text columns hold.
    Private Sub DataGridView_EditingControlShowing(ByVal sender As System.Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles CstrikeDataGridView.EditingControlShowing, DodsDataGridView.EditingControlShowing, Hl2mpDataGridView.EditingControlShowing
        CType(e.Control, TextBox).MaxLength = 100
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

    Private Sub FillTables()
        Me.CstrikeTableAdapter.Fill(Me.CstrikeDataSet.cstrike)
        Me.DodsTableAdapter.Fill(Me.DodsDataSet.dods)
        Me.Hl2mpTableAdapter.Fill(Me.Hl2mpDataSet.hl2mp)
    End Sub
End Class
