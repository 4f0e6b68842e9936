<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_company_info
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
        Me.components = New System.ComponentModel.Container()
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.TblcompanyinfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblcompanyinfoTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblcompanyinfoTableAdapter()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AddNewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CompanynameTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New NewRowDataGridView()
        Me.CompanynameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblcompanyinfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        '
        'TblcompanyinfoBindingSource
        '
        Me.TblcompanyinfoBindingSource.DataMember = "tblcompanyinfo"
        Me.TblcompanyinfoBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.AddNewToolStripButton
        Me.BindingNavigator1.BindingSource = Me.TblcompanyinfoBindingSource
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewToolStripButton, Me.SaveToolStripButton})
        Me.BindingNavigator1.Name = "BindingNavigator1"
        '
        'AddNewToolStripButton
        '
        Me.AddNewToolStripButton.Name = "AddNewToolStripButton"
        Me.AddNewToolStripButton.Text = "Add new"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "Save Data"
        '
        'CompanynameTextBox
        '
        Me.CompanynameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblcompanyinfoBindingSource, "Companyname", True))
        Me.CompanynameTextBox.Location = New System.Drawing.Point(12, 36)
        Me.CompanynameTextBox.Name = "CompanynameTextBox"
        Me.CompanynameTextBox.Size = New System.Drawing.Size(300, 20)
        Me.CompanynameTextBox.TabIndex = 1
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CompanynameColumn})
        Me.DataGridView1.DataSource = Me.TblcompanyinfoBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 66)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(300, 250)
        Me.DataGridView1.TabIndex = 2
        '
        'CompanynameColumn
        '
        Me.CompanynameColumn.DataPropertyName = "Companyname"
        Me.CompanynameColumn.HeaderText = "Company"
        Me.CompanynameColumn.Name = "CompanynameColumn"
        Me.CompanynameColumn.Width = 250
        '
        'frm_company_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 330)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CompanynameTextBox)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Name = "frm_company_info"
        Me.Text = "Companies"
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblcompanyinfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents TblcompanyinfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblcompanyinfoTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tblcompanyinfoTableAdapter
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents AddNewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CompanynameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CompanynameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
