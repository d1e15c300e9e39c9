<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.CstrikeTabPage = New System.Windows.Forms.TabPage
        Me.CstrikeDataGridView = New System.Windows.Forms.DataGridView
        Me.CstrikeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CstrikeDataSet = New CFG_Generator.cstrikeDataSet
        Me.CstrikeTableAdapter = New CFG_Generator.cstrikeDataSetTableAdapters.cstrikeTableAdapter
        Me.DodsTabPage = New System.Windows.Forms.TabPage
        Me.DodsDataGridView = New System.Windows.Forms.DataGridView
        Me.DodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DodsDataSet = New CFG_Generator.dodsDataSet
        Me.DodsTableAdapter = New CFG_Generator.dodsDataSetTableAdapters.dodsTableAdapter
        Me.Hl2mpTabPage = New System.Windows.Forms.TabPage
        Me.Hl2mpDataGridView = New System.Windows.Forms.DataGridView
        Me.Hl2mpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Hl2mpDataSet = New CFG_Generator.hl2mpDataSet
        Me.Hl2mpTableAdapter = New CFG_Generator.hl2mpDataSetTableAdapters.hl2mpTableAdapter
        Me.AddButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.TabControl.SuspendLayout()
        Me.CstrikeTabPage.SuspendLayout()
        CType(Me.CstrikeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CstrikeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CstrikeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DodsTabPage.SuspendLayout()
        CType(Me.DodsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DodsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Hl2mpTabPage.SuspendLayout()
        CType(Me.Hl2mpDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hl2mpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hl2mpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.CstrikeTabPage)
        Me.TabControl.Controls.Add(Me.DodsTabPage)
        Me.TabControl.Controls.Add(Me.Hl2mpTabPage)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.TabIndex = 0
        '
        'CstrikeTabPage
        '
        Me.CstrikeTabPage.Controls.Add(Me.CstrikeDataGridView)
        Me.CstrikeTabPage.Name = "CstrikeTabPage"
        Me.CstrikeTabPage.TabIndex = 0
        Me.CstrikeTabPage.Text = "cstrike"
        '
        'CstrikeDataGridView
        '
        Me.CstrikeDataGridView.AllowUserToAddRows = False
        Me.CstrikeDataGridView.DataSource = Me.CstrikeBindingSource
        Me.CstrikeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CstrikeDataGridView.Name = "CstrikeDataGridView"
        Me.CstrikeDataGridView.TabIndex = 0
        '
        'CstrikeBindingSource
        '
        Me.CstrikeBindingSource.DataMember = "cstrike"
        Me.CstrikeBindingSource.DataSource = Me.CstrikeDataSet
        '
        'CstrikeDataSet
        '
        Me.CstrikeDataSet.DataSetName = "cstrikeDataSet"
        Me.CstrikeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CstrikeTableAdapter
        '
        Me.CstrikeTableAdapter.ClearBeforeFill = True
        '
        'DodsTabPage
        '
        Me.DodsTabPage.Controls.Add(Me.DodsDataGridView)
        Me.DodsTabPage.Name = "DodsTabPage"
        Me.DodsTabPage.TabIndex = 1
        Me.DodsTabPage.Text = "dods"
        '
        'DodsDataGridView
        '
        Me.DodsDataGridView.AllowUserToAddRows = False
        Me.DodsDataGridView.DataSource = Me.DodsBindingSource
        Me.DodsDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DodsDataGridView.Name = "DodsDataGridView"
        Me.DodsDataGridView.TabIndex = 0
        '
        'DodsBindingSource
        '
        Me.DodsBindingSource.DataMember = "dods"
        Me.DodsBindingSource.DataSource = Me.DodsDataSet
        '
        'DodsDataSet
        '
        Me.DodsDataSet.DataSetName = "dodsDataSet"
        Me.DodsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DodsTableAdapter
        '
        Me.DodsTableAdapter.ClearBeforeFill = True
        '
        'Hl2mpTabPage
        '
        Me.Hl2mpTabPage.Controls.Add(Me.Hl2mpDataGridView)
        Me.Hl2mpTabPage.Name = "Hl2mpTabPage"
        Me.Hl2mpTabPage.TabIndex = 2
        Me.Hl2mpTabPage.Text = "hl2mp"
        '
        'Hl2mpDataGridView
        '
        Me.Hl2mpDataGridView.AllowUserToAddRows = False
        Me.Hl2mpDataGridView.DataSource = Me.Hl2mpBindingSource
        Me.Hl2mpDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Hl2mpDataGridView.Name = "Hl2mpDataGridView"
        Me.Hl2mpDataGridView.TabIndex = 0
        '
        'Hl2mpBindingSource
        '
        Me.Hl2mpBindingSource.DataMember = "hl2mp"
        Me.Hl2mpBindingSource.DataSource = Me.Hl2mpDataSet
        '
        'Hl2mpDataSet
        '
        Me.Hl2mpDataSet.DataSetName = "hl2mpDataSet"
        Me.Hl2mpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Hl2mpTableAdapter
        '
        Me.Hl2mpTableAdapter.ClearBeforeFill = True
        '
        'AddButton
        '
        Me.AddButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AddButton.Name = "AddButton"
        Me.AddButton.TabIndex = 1
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Name = "MainForm"
        Me.Text = "CFG Generator"
        Me.TabControl.ResumeLayout(False)
        Me.CstrikeTabPage.ResumeLayout(False)
        CType(Me.CstrikeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CstrikeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CstrikeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DodsTabPage.ResumeLayout(False)
        CType(Me.DodsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DodsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Hl2mpTabPage.ResumeLayout(False)
        CType(Me.Hl2mpDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hl2mpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hl2mpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents CstrikeTabPage As System.Windows.Forms.TabPage
    Friend WithEvents CstrikeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CstrikeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CstrikeDataSet As CFG_Generator.cstrikeDataSet
    Friend WithEvents CstrikeTableAdapter As CFG_Generator.cstrikeDataSetTableAdapters.cstrikeTableAdapter
    Friend WithEvents DodsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DodsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DodsDataSet As CFG_Generator.dodsDataSet
    Friend WithEvents DodsTableAdapter As CFG_Generator.dodsDataSetTableAdapters.dodsTableAdapter
    Friend WithEvents Hl2mpTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Hl2mpDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Hl2mpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Hl2mpDataSet As CFG_Generator.hl2mpDataSet
    Friend WithEvents Hl2mpTableAdapter As CFG_Generator.hl2mpDataSetTableAdapters.hl2mpTableAdapter
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button

End Class
