<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Lookup
    Inherits Telerik.WinControls.UI.RadForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Lookup))
        Me.TbllookupDataGridView = New NewRowDataGridView()
        Me.TbllookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.TbllookupTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbllookupTableAdapter()
        Me.Tbllookup1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tbllookup1TableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbllookup1TableAdapter()
        Me.TableAdapterManager = New syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager()
        Me.Tbllookup1ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbllookupBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TbllookupBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LookupitemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.category = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Subcat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.TbllookupDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbllookup1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllookupBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbllookupBindingNavigator.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TbllookupDataGridView
        '
        Me.TbllookupDataGridView.AllowDrop = True
        Me.TbllookupDataGridView.AutoGenerateColumns = False
        Me.TbllookupDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TbllookupDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LookupitemDataGridViewTextBoxColumn, Me.category, Me.Subcat})
        Me.TbllookupDataGridView.DataSource = Me.TbllookupBindingSource
        Me.TbllookupDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.TbllookupDataGridView.Location = New System.Drawing.Point(26, 73)
        Me.TbllookupDataGridView.Name = "TbllookupDataGridView"
        Me.TbllookupDataGridView.Size = New System.Drawing.Size(800, 304)
        Me.TbllookupDataGridView.TabIndex = 1
        '
        'TbllookupBindingSource
        '
        Me.TbllookupBindingSource.DataMember = "tbllookup"
        Me.TbllookupBindingSource.DataSource = Me.SyvatiadbDataSet
        Me.TbllookupBindingSource.Filter = "category='Action_Subtype' or category='Vendortype'"
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TbllookupTableAdapter
        '
        Me.TbllookupTableAdapter.ClearBeforeFill = True
        '
        'Tbllookup1BindingSource
        '
        Me.Tbllookup1BindingSource.DataMember = "tbllookup1"
        Me.Tbllookup1BindingSource.DataSource = Me.SyvatiadbDataSet
        Me.Tbllookup1BindingSource.Filter = "category='Action_Subtype' or category='Vendortype'"
        '
        'Tbllookup1TableAdapter
        '
        Me.Tbllookup1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_actTableAdapter = Nothing
        Me.TableAdapterManager.tbl_contractTableAdapter = Nothing
        Me.TableAdapterManager.tbl_paymenttrackTableAdapter = Nothing
        Me.TableAdapterManager.tbl_sec_usersTableAdapter = Nothing
        Me.TableAdapterManager.tbl_treeviewTableAdapter = Nothing
        Me.TableAdapterManager.tbl_unitsTableAdapter = Nothing
        Me.TableAdapterManager.tblbuildingsTableAdapter = Nothing
        Me.TableAdapterManager.tblcompanyinfoTableAdapter = Nothing
        Me.TableAdapterManager.tblfile_fileTableAdapter = Nothing
        Me.TableAdapterManager.tblfile_imgTableAdapter = Nothing
        Me.TableAdapterManager.tbllookupTableAdapter = Me.TbllookupTableAdapter
        Me.TableAdapterManager.tbltenants_uponlyTableAdapter = Nothing
        Me.TableAdapterManager.tbltenantsTableAdapter = Nothing
        Me.TableAdapterManager.tblttpTableAdapter = Nothing
        Me.TableAdapterManager.tblvendoraccountTableAdapter = Nothing
        Me.TableAdapterManager.tblvendoraccountttpTableAdapter = Nothing
        Me.TableAdapterManager.tblvendorsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tbllookup1ComboBox
        '
        Me.Tbllookup1ComboBox.DataSource = Me.Tbllookup1BindingSource
        Me.Tbllookup1ComboBox.DisplayMember = "category"
        Me.Tbllookup1ComboBox.FormattingEnabled = True
        Me.Tbllookup1ComboBox.Location = New System.Drawing.Point(141, 28)
        Me.Tbllookup1ComboBox.Name = "Tbllookup1ComboBox"
        Me.Tbllookup1ComboBox.Size = New System.Drawing.Size(195, 21)
        Me.Tbllookup1ComboBox.TabIndex = 1
        Me.Tbllookup1ComboBox.ValueMember = "category"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(50, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Filter By"
        '
        'TbllookupBindingNavigator
        '
        Me.TbllookupBindingNavigator.AddNewItem = Nothing
        Me.TbllookupBindingNavigator.BindingSource = Me.TbllookupBindingSource
        Me.TbllookupBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TbllookupBindingNavigator.DeleteItem = Nothing
        Me.TbllookupBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.TbllookupBindingNavigatorSaveItem})
        Me.TbllookupBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TbllookupBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TbllookupBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TbllookupBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TbllookupBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TbllookupBindingNavigator.Name = "TbllookupBindingNavigator"
        Me.TbllookupBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TbllookupBindingNavigator.Size = New System.Drawing.Size(841, 25)
        Me.TbllookupBindingNavigator.TabIndex = 3
        Me.TbllookupBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TbllookupBindingNavigatorSaveItem
        '
        Me.TbllookupBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TbllookupBindingNavigatorSaveItem.Image = CType(resources.GetObject("TbllookupBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TbllookupBindingNavigatorSaveItem.Name = "TbllookupBindingNavigatorSaveItem"
        Me.TbllookupBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TbllookupBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LookupitemDataGridViewTextBoxColumn
        '
        Me.LookupitemDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LookupitemDataGridViewTextBoxColumn.DataPropertyName = "Lookupitem"
        Me.LookupitemDataGridViewTextBoxColumn.HeaderText = "Item"
        Me.LookupitemDataGridViewTextBoxColumn.Name = "LookupitemDataGridViewTextBoxColumn"
        '
        'category
        '
        Me.category.DataPropertyName = "category"
        Me.category.HeaderText = "category"
        Me.category.Items.AddRange(New Object() {"Action_Subtype", "Vendortype"})
        Me.category.Name = "category"
        Me.category.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Subcat
        '
        Me.Subcat.DataPropertyName = "Tag"
        Me.Subcat.HeaderText = "Subcategory"
        Me.Subcat.Name = "Subcat"
        '
        'Frm_Lookup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(841, 397)
        Me.Controls.Add(Me.TbllookupBindingNavigator)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Tbllookup1ComboBox)
        Me.Controls.Add(Me.TbllookupDataGridView)
        Me.Name = "Frm_Lookup"
        Me.RootElement.ApplyShapeToControl = True
        Me.Text = "DropList setting"
        CType(Me.TbllookupDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbllookup1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllookupBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbllookupBindingNavigator.ResumeLayout(False)
        Me.TbllookupBindingNavigator.PerformLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TbllookupDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents TbllookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbllookupTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tbllookupTableAdapter
    Friend WithEvents Tbllookup1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbllookup1TableAdapter As syvatia.syvatiadbDataSetTableAdapters.tbllookup1TableAdapter
    Friend WithEvents TableAdapterManager As syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tbllookup1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbllookupBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TbllookupBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LookupitemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents category As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Subcat As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
