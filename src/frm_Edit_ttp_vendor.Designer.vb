<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Edit_ttp_vendor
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CostLabel As System.Windows.Forms.Label
        Dim Action_typeLabel As System.Windows.Forms.Label
        Dim Action_DetailsLabel As System.Windows.Forms.Label
        Dim Cost_Center_IDLabel As System.Windows.Forms.Label
        Dim SubCost_CenterLabel As System.Windows.Forms.Label
        Dim Action_SubtypeLabel As System.Windows.Forms.Label
        Dim ContractIDLabel As System.Windows.Forms.Label
        Dim Due_paidLabel As System.Windows.Forms.Label
        Dim Action_DateLabel As System.Windows.Forms.Label
        Dim OnAccountLabel As System.Windows.Forms.Label
        Dim Payment_StatusLabel As System.Windows.Forms.Label
        Dim FkcreditLabel As System.Windows.Forms.Label
        Dim PaymentTypeLabel As System.Windows.Forms.Label
        Dim Payment_RefLabel As System.Windows.Forms.Label
        Dim TtpvendorRemarksLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Edit_ttp_vendor))
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.TblvendoraccountttpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblvendoraccountttpTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblvendoraccountttpTableAdapter()
        Me.TableAdapterManager = New syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager()
        Me.Tbl_contractTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbl_contractTableAdapter()
        Me.Tbl_unitsTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter()
        Me.TblbuildingsTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblbuildingsTableAdapter()
        Me.TbllookupTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbllookupTableAdapter()
        Me.TblvendoraccountttpBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblvendoraccountttpBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Pk2vendoraccountttpTextBox = New System.Windows.Forms.TextBox()
        Me.CostTextBox = New System.Windows.Forms.TextBox()
        Me.Action_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.TbllookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Action_DetailsTextBox = New System.Windows.Forms.TextBox()
        Me.Cost_Center_IDComboBox = New System.Windows.Forms.ComboBox()
        Me.TblbuildingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubCost_CenterComboBox = New TextChangedComboBox()
        Me.TblunitsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Action_SubtypeTextBox = New System.Windows.Forms.TextBox()
        Me.ContractIDComboBox = New System.Windows.Forms.ComboBox()
        Me.TblcontractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Due_paidDateTimePicker = New CheckBoxDateTimePicker()
        Me.Action_DateDateTimePicker = New CheckBoxDateTimePicker()
        Me.OnAccountComboBox = New System.Windows.Forms.ComboBox()
        Me.Payment_StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.FkcreditTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.VendorIDLabel1 = New System.Windows.Forms.TextBox()
        Me.PaymentTypeTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TtpvendorRemarksTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CostLabel = New System.Windows.Forms.Label()
        Action_typeLabel = New System.Windows.Forms.Label()
        Action_DetailsLabel = New System.Windows.Forms.Label()
        Cost_Center_IDLabel = New System.Windows.Forms.Label()
        SubCost_CenterLabel = New System.Windows.Forms.Label()
        Action_SubtypeLabel = New System.Windows.Forms.Label()
        ContractIDLabel = New System.Windows.Forms.Label()
        Due_paidLabel = New System.Windows.Forms.Label()
        Action_DateLabel = New System.Windows.Forms.Label()
        OnAccountLabel = New System.Windows.Forms.Label()
        Payment_StatusLabel = New System.Windows.Forms.Label()
        FkcreditLabel = New System.Windows.Forms.Label()
        PaymentTypeLabel = New System.Windows.Forms.Label()
        Payment_RefLabel = New System.Windows.Forms.Label()
        TtpvendorRemarksLabel = New System.Windows.Forms.Label()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblvendoraccountttpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblvendoraccountttpBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblvendoraccountttpBindingNavigator.SuspendLayout()
        CType(Me.TbllookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblbuildingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblunitsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblcontractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(-2, 18)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(33, 13)
        CostLabel.TabIndex = 3
        CostLabel.Text = "Cost:"
        '
        'Action_typeLabel
        '
        Action_typeLabel.AutoSize = True
        Action_typeLabel.Location = New System.Drawing.Point(-2, 44)
        Action_typeLabel.Name = "Action_typeLabel"
        Action_typeLabel.Size = New System.Drawing.Size(66, 13)
        Action_typeLabel.TabIndex = 5
        Action_typeLabel.Text = "Action type:"
        '
        'Action_DetailsLabel
        '
        Action_DetailsLabel.AutoSize = True
        Action_DetailsLabel.Location = New System.Drawing.Point(-2, 71)
        Action_DetailsLabel.Name = "Action_DetailsLabel"
        Action_DetailsLabel.Size = New System.Drawing.Size(76, 13)
        Action_DetailsLabel.TabIndex = 7
        Action_DetailsLabel.Text = "Action Details:"
        '
        'Cost_Center_IDLabel
        '
        Cost_Center_IDLabel.AutoSize = True
        Cost_Center_IDLabel.Location = New System.Drawing.Point(-2, 97)
        Cost_Center_IDLabel.Name = "Cost_Center_IDLabel"
        Cost_Center_IDLabel.Size = New System.Drawing.Size(83, 13)
        Cost_Center_IDLabel.TabIndex = 9
        Cost_Center_IDLabel.Text = "Cost Center ID:"
        '
        'SubCost_CenterLabel
        '
        SubCost_CenterLabel.AutoSize = True
        SubCost_CenterLabel.Location = New System.Drawing.Point(-2, 124)
        SubCost_CenterLabel.Name = "SubCost_CenterLabel"
        SubCost_CenterLabel.Size = New System.Drawing.Size(90, 13)
        SubCost_CenterLabel.TabIndex = 11
        SubCost_CenterLabel.Text = "Sub Cost Center:"
        '
        'Action_SubtypeLabel
        '
        Action_SubtypeLabel.AutoSize = True
        Action_SubtypeLabel.Location = New System.Drawing.Point(-2, 151)
        Action_SubtypeLabel.Name = "Action_SubtypeLabel"
        Action_SubtypeLabel.Size = New System.Drawing.Size(84, 13)
        Action_SubtypeLabel.TabIndex = 13
        Action_SubtypeLabel.Text = "Action Subtype:"
        '
        'ContractIDLabel
        '
        ContractIDLabel.AutoSize = True
        ContractIDLabel.Location = New System.Drawing.Point(-2, 177)
        ContractIDLabel.Name = "ContractIDLabel"
        ContractIDLabel.Size = New System.Drawing.Size(67, 13)
        ContractIDLabel.TabIndex = 15
        ContractIDLabel.Text = "Contract ID:"
        '
        'Due_paidLabel
        '
        Due_paidLabel.AutoSize = True
        Due_paidLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Due_paidLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Due_paidLabel.Location = New System.Drawing.Point(344, 22)
        Due_paidLabel.Name = "Due_paidLabel"
        Due_paidLabel.Size = New System.Drawing.Size(59, 13)
        Due_paidLabel.TabIndex = 19
        Due_paidLabel.Text = "Due paid:"
        '
        'Action_DateLabel
        '
        Action_DateLabel.AutoSize = True
        Action_DateLabel.Location = New System.Drawing.Point(344, 48)
        Action_DateLabel.Name = "Action_DateLabel"
        Action_DateLabel.Size = New System.Drawing.Size(67, 13)
        Action_DateLabel.TabIndex = 21
        Action_DateLabel.Text = "Action Date:"
        '
        'OnAccountLabel
        '
        OnAccountLabel.AutoSize = True
        OnAccountLabel.Location = New System.Drawing.Point(344, 73)
        OnAccountLabel.Name = "OnAccountLabel"
        OnAccountLabel.Size = New System.Drawing.Size(67, 13)
        OnAccountLabel.TabIndex = 23
        OnAccountLabel.Text = "On Account:"
        '
        'Payment_StatusLabel
        '
        Payment_StatusLabel.AutoSize = True
        Payment_StatusLabel.Location = New System.Drawing.Point(344, 100)
        Payment_StatusLabel.Name = "Payment_StatusLabel"
        Payment_StatusLabel.Size = New System.Drawing.Size(87, 13)
        Payment_StatusLabel.TabIndex = 25
        Payment_StatusLabel.Text = "payment Status:"
        '
        'FkcreditLabel
        '
        FkcreditLabel.AutoSize = True
        FkcreditLabel.Location = New System.Drawing.Point(344, 127)
        FkcreditLabel.Name = "FkcreditLabel"
        FkcreditLabel.Size = New System.Drawing.Size(49, 13)
        FkcreditLabel.TabIndex = 27
        FkcreditLabel.Text = "Fkcredit:"
        FkcreditLabel.Visible = False
        '
        'PaymentTypeLabel
        '
        PaymentTypeLabel.AutoSize = True
        PaymentTypeLabel.Location = New System.Drawing.Point(337, 182)
        PaymentTypeLabel.Name = "PaymentTypeLabel"
        PaymentTypeLabel.Size = New System.Drawing.Size(80, 13)
        PaymentTypeLabel.TabIndex = 31
        PaymentTypeLabel.Text = "Payment Type:"
        '
        'Payment_RefLabel
        '
        Payment_RefLabel.AutoSize = True
        Payment_RefLabel.Location = New System.Drawing.Point(338, 157)
        Payment_RefLabel.Name = "Payment_RefLabel"
        Payment_RefLabel.Size = New System.Drawing.Size(73, 13)
        Payment_RefLabel.TabIndex = 32
        Payment_RefLabel.Text = "Payment Ref:"
        '
        'TtpvendorRemarksLabel
        '
        TtpvendorRemarksLabel.AutoSize = True
        TtpvendorRemarksLabel.Location = New System.Drawing.Point(-2, 212)
        TtpvendorRemarksLabel.Name = "TtpvendorRemarksLabel"
        TtpvendorRemarksLabel.Size = New System.Drawing.Size(52, 13)
        TtpvendorRemarksLabel.TabIndex = 88
        TtpvendorRemarksLabel.Text = "Remarks:"
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblvendoraccountttpBindingSource
        '
        Me.TblvendoraccountttpBindingSource.DataMember = "tblvendoraccountttp"
        Me.TblvendoraccountttpBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'TblvendoraccountttpTableAdapter
        '
        Me.TblvendoraccountttpTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_actTableAdapter = Nothing
        Me.TableAdapterManager.tbl_contractTableAdapter = Me.Tbl_contractTableAdapter
        Me.TableAdapterManager.tbl_paymenttrackTableAdapter = Nothing
        Me.TableAdapterManager.tbl_sec_usersTableAdapter = Nothing
        Me.TableAdapterManager.tbl_treeviewTableAdapter = Nothing
        Me.TableAdapterManager.tbl_unitsTableAdapter = Me.Tbl_unitsTableAdapter
        Me.TableAdapterManager.tblbuildingsTableAdapter = Me.TblbuildingsTableAdapter
        Me.TableAdapterManager.tblcompanyinfoTableAdapter = Nothing
        Me.TableAdapterManager.tblfile_fileTableAdapter = Nothing
        Me.TableAdapterManager.tblfile_imgTableAdapter = Nothing
        Me.TableAdapterManager.tbllookupTableAdapter = Me.TbllookupTableAdapter
        Me.TableAdapterManager.tbltenants_uponlyTableAdapter = Nothing
        Me.TableAdapterManager.tbltenantsTableAdapter = Nothing
        Me.TableAdapterManager.tblttpTableAdapter = Nothing
        Me.TableAdapterManager.tblvendoraccountTableAdapter = Nothing
        Me.TableAdapterManager.tblvendoraccountttpTableAdapter = Me.TblvendoraccountttpTableAdapter
        Me.TableAdapterManager.tblvendorsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tbl_contractTableAdapter
        '
        Me.Tbl_contractTableAdapter.ClearBeforeFill = True
        '
        'Tbl_unitsTableAdapter
        '
        Me.Tbl_unitsTableAdapter.ClearBeforeFill = True
        '
        'TblbuildingsTableAdapter
        '
        Me.TblbuildingsTableAdapter.ClearBeforeFill = True
        '
        'TbllookupTableAdapter
        '
        Me.TbllookupTableAdapter.ClearBeforeFill = True
        '
        'TblvendoraccountttpBindingNavigator
        '
        Me.TblvendoraccountttpBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblvendoraccountttpBindingNavigator.BindingSource = Me.TblvendoraccountttpBindingSource
        Me.TblvendoraccountttpBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblvendoraccountttpBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblvendoraccountttpBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblvendoraccountttpBindingNavigatorSaveItem})
        Me.TblvendoraccountttpBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblvendoraccountttpBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblvendoraccountttpBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblvendoraccountttpBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblvendoraccountttpBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblvendoraccountttpBindingNavigator.Name = "TblvendoraccountttpBindingNavigator"
        Me.TblvendoraccountttpBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblvendoraccountttpBindingNavigator.Size = New System.Drawing.Size(770, 25)
        Me.TblvendoraccountttpBindingNavigator.TabIndex = 0
        Me.TblvendoraccountttpBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        'TblvendoraccountttpBindingNavigatorSaveItem
        '
        Me.TblvendoraccountttpBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblvendoraccountttpBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblvendoraccountttpBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblvendoraccountttpBindingNavigatorSaveItem.Name = "TblvendoraccountttpBindingNavigatorSaveItem"
        Me.TblvendoraccountttpBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblvendoraccountttpBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Pk2vendoraccountttpTextBox
        '
        Me.Pk2vendoraccountttpTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Pk2vendoraccountttpTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Pk2vendoraccountttpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "Pk2vendoraccountttp", True))
        Me.Pk2vendoraccountttpTextBox.Enabled = False
        Me.Pk2vendoraccountttpTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.Pk2vendoraccountttpTextBox.Location = New System.Drawing.Point(340, 162)
        Me.Pk2vendoraccountttpTextBox.Name = "Pk2vendoraccountttpTextBox"
        Me.Pk2vendoraccountttpTextBox.Size = New System.Drawing.Size(200, 13)
        Me.Pk2vendoraccountttpTextBox.TabIndex = 2
        '
        'CostTextBox
        '
        Me.CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "Cost", True))
        Me.CostTextBox.Location = New System.Drawing.Point(118, 15)
        Me.CostTextBox.Name = "CostTextBox"
        Me.CostTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CostTextBox.TabIndex = 4
        '
        'Action_typeComboBox
        '
        Me.Action_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblvendoraccountttpBindingSource, "Action_type", True))
        Me.Action_typeComboBox.DataSource = Me.TbllookupBindingSource
        Me.Action_typeComboBox.DisplayMember = "Lookupitem"
        Me.Action_typeComboBox.FormattingEnabled = True
        Me.Action_typeComboBox.Location = New System.Drawing.Point(118, 41)
        Me.Action_typeComboBox.Name = "Action_typeComboBox"
        Me.Action_typeComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Action_typeComboBox.TabIndex = 6
        Me.Action_typeComboBox.ValueMember = "PKLookup"
        '
        'TbllookupBindingSource
        '
        Me.TbllookupBindingSource.DataMember = "tbllookup"
        Me.TbllookupBindingSource.DataSource = Me.SyvatiadbDataSet
        Me.TbllookupBindingSource.Filter = ""
        '
        'Action_DetailsTextBox
        '
        Me.Action_DetailsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "Action_Details", True))
        Me.Action_DetailsTextBox.Location = New System.Drawing.Point(118, 68)
        Me.Action_DetailsTextBox.Name = "Action_DetailsTextBox"
        Me.Action_DetailsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Action_DetailsTextBox.TabIndex = 8
        '
        'Cost_Center_IDComboBox
        '
        Me.Cost_Center_IDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblvendoraccountttpBindingSource, "Cost_Center_ID", True))
        Me.Cost_Center_IDComboBox.DataSource = Me.TblbuildingsBindingSource
        Me.Cost_Center_IDComboBox.DisplayMember = "Property_name"
        Me.Cost_Center_IDComboBox.FormattingEnabled = True
        Me.Cost_Center_IDComboBox.Location = New System.Drawing.Point(118, 94)
        Me.Cost_Center_IDComboBox.Name = "Cost_Center_IDComboBox"
        Me.Cost_Center_IDComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Cost_Center_IDComboBox.TabIndex = 10
        Me.Cost_Center_IDComboBox.ValueMember = "ID"
        '
        'TblbuildingsBindingSource
        '
        Me.TblbuildingsBindingSource.DataMember = "tblbuildings"
        Me.TblbuildingsBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'SubCost_CenterComboBox
        '
        Me.SubCost_CenterComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblvendoraccountttpBindingSource, "SubCost_Center", True))
        Me.SubCost_CenterComboBox.DataSource = Me.TblunitsBindingSource
        Me.SubCost_CenterComboBox.DisplayMember = "Flat_Number"
        Me.SubCost_CenterComboBox.FormattingEnabled = True
        Me.SubCost_CenterComboBox.Location = New System.Drawing.Point(118, 121)
        Me.SubCost_CenterComboBox.Name = "SubCost_CenterComboBox"
        Me.SubCost_CenterComboBox.Size = New System.Drawing.Size(200, 21)
        Me.SubCost_CenterComboBox.TabIndex = 12
        Me.SubCost_CenterComboBox.ValueMember = "pkunits"
        '
        'TblunitsBindingSource
        '
        Me.TblunitsBindingSource.DataMember = "tbl_units"
        Me.TblunitsBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'Action_SubtypeTextBox
        '
        Me.Action_SubtypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "Action_Subtype", True))
        Me.Action_SubtypeTextBox.Location = New System.Drawing.Point(118, 148)
        Me.Action_SubtypeTextBox.Name = "Action_SubtypeTextBox"
        Me.Action_SubtypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Action_SubtypeTextBox.TabIndex = 14
        '
        'ContractIDComboBox
        '
        Me.ContractIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblvendoraccountttpBindingSource, "ContractID", True))
        Me.ContractIDComboBox.DataSource = Me.TblcontractBindingSource
        Me.ContractIDComboBox.DisplayMember = "Contract_Number"
        Me.ContractIDComboBox.Enabled = False
        Me.ContractIDComboBox.FormattingEnabled = True
        Me.ContractIDComboBox.Location = New System.Drawing.Point(118, 174)
        Me.ContractIDComboBox.Name = "ContractIDComboBox"
        Me.ContractIDComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ContractIDComboBox.TabIndex = 16
        Me.ContractIDComboBox.ValueMember = "PKcontract"
        '
        'TblcontractBindingSource
        '
        Me.TblcontractBindingSource.DataMember = "tbl_contract"
        Me.TblcontractBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'Due_paidDateTimePicker
        '
        Me.Due_paidDateTimePicker.Checked = False
        Me.Due_paidDateTimePicker.CustomFormat = " "
        Me.Due_paidDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblvendoraccountttpBindingSource, "Due_paid", True))
        Me.Due_paidDateTimePicker.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Due_paidDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Due_paidDateTimePicker.Location = New System.Drawing.Point(464, 18)
        Me.Due_paidDateTimePicker.Name = "Due_paidDateTimePicker"
        Me.Due_paidDateTimePicker.ShowCheckBox = True
        Me.Due_paidDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.Due_paidDateTimePicker.TabIndex = 20
        '
        'Action_DateDateTimePicker
        '
        Me.Action_DateDateTimePicker.Checked = False
        Me.Action_DateDateTimePicker.CustomFormat = "  "
        Me.Action_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblvendoraccountttpBindingSource, "Action_Date", True))
        Me.Action_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Action_DateDateTimePicker.Location = New System.Drawing.Point(464, 44)
        Me.Action_DateDateTimePicker.Name = "Action_DateDateTimePicker"
        Me.Action_DateDateTimePicker.ShowCheckBox = True
        Me.Action_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Action_DateDateTimePicker.TabIndex = 22
        Me.Action_DateDateTimePicker.UseWaitCursor = True
        '
        'OnAccountComboBox
        '
        Me.OnAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "OnAccount", True))
        Me.OnAccountComboBox.FormattingEnabled = True
        Me.OnAccountComboBox.Items.AddRange(New Object() {"Owner"})
        Me.OnAccountComboBox.Location = New System.Drawing.Point(464, 70)
        Me.OnAccountComboBox.Name = "OnAccountComboBox"
        Me.OnAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.OnAccountComboBox.TabIndex = 24
        '
        'Payment_StatusComboBox
        '
        Me.Payment_StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "payment_Status", True))
        Me.Payment_StatusComboBox.FormattingEnabled = True
        Me.Payment_StatusComboBox.Items.AddRange(New Object() {"pending", "paid"})
        Me.Payment_StatusComboBox.Location = New System.Drawing.Point(464, 97)
        Me.Payment_StatusComboBox.Name = "Payment_StatusComboBox"
        Me.Payment_StatusComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Payment_StatusComboBox.TabIndex = 26
        '
        'FkcreditTextBox
        '
        Me.FkcreditTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "Fkcredit", True))
        Me.FkcreditTextBox.Location = New System.Drawing.Point(464, 124)
        Me.FkcreditTextBox.Name = "FkcreditTextBox"
        Me.FkcreditTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FkcreditTextBox.TabIndex = 28
        Me.FkcreditTextBox.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(223, 330)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 39)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(394, 330)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 39)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'VendorIDLabel1
        '
        Me.VendorIDLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.VendorIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.VendorIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "VendorID", True))
        Me.VendorIDLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.VendorIDLabel1.Location = New System.Drawing.Point(429, 178)
        Me.VendorIDLabel1.Name = "VendorIDLabel1"
        Me.VendorIDLabel1.Size = New System.Drawing.Size(100, 13)
        Me.VendorIDLabel1.TabIndex = 31
        Me.VendorIDLabel1.TabStop = False
        '
        'PaymentTypeTextBox
        '
        Me.PaymentTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "Payment_Ref", True))
        Me.PaymentTypeTextBox.Location = New System.Drawing.Point(464, 150)
        Me.PaymentTypeTextBox.Name = "PaymentTypeTextBox"
        Me.PaymentTypeTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PaymentTypeTextBox.TabIndex = 32
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "PaymentType", True))
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Cash", "Bank Transfer", "Check"})
        Me.ComboBox1.Location = New System.Drawing.Point(464, 179)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 88
        '
        'TtpvendorRemarksTextBox
        '
        Me.TtpvendorRemarksTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendoraccountttpBindingSource, "ttpvendorRemarks", True))
        Me.TtpvendorRemarksTextBox.Location = New System.Drawing.Point(113, 209)
        Me.TtpvendorRemarksTextBox.Multiline = True
        Me.TtpvendorRemarksTextBox.Name = "TtpvendorRemarksTextBox"
        Me.TtpvendorRemarksTextBox.Size = New System.Drawing.Size(280, 37)
        Me.TtpvendorRemarksTextBox.TabIndex = 89
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CostTextBox)
        Me.Panel1.Controls.Add(TtpvendorRemarksLabel)
        Me.Panel1.Controls.Add(Me.FkcreditTextBox)
        Me.Panel1.Controls.Add(Me.TtpvendorRemarksTextBox)
        Me.Panel1.Controls.Add(FkcreditLabel)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Payment_StatusComboBox)
        Me.Panel1.Controls.Add(Payment_RefLabel)
        Me.Panel1.Controls.Add(Payment_StatusLabel)
        Me.Panel1.Controls.Add(PaymentTypeLabel)
        Me.Panel1.Controls.Add(Me.OnAccountComboBox)
        Me.Panel1.Controls.Add(Me.PaymentTypeTextBox)
        Me.Panel1.Controls.Add(OnAccountLabel)
        Me.Panel1.Controls.Add(Me.VendorIDLabel1)
        Me.Panel1.Controls.Add(Me.Action_DateDateTimePicker)
        Me.Panel1.Controls.Add(Action_DateLabel)
        Me.Panel1.Controls.Add(Me.Due_paidDateTimePicker)
        Me.Panel1.Controls.Add(Me.Pk2vendoraccountttpTextBox)
        Me.Panel1.Controls.Add(Due_paidLabel)
        Me.Panel1.Controls.Add(CostLabel)
        Me.Panel1.Controls.Add(Me.ContractIDComboBox)
        Me.Panel1.Controls.Add(ContractIDLabel)
        Me.Panel1.Controls.Add(Action_typeLabel)
        Me.Panel1.Controls.Add(Me.Action_SubtypeTextBox)
        Me.Panel1.Controls.Add(Me.Action_typeComboBox)
        Me.Panel1.Controls.Add(Action_SubtypeLabel)
        Me.Panel1.Controls.Add(Action_DetailsLabel)
        Me.Panel1.Controls.Add(Me.SubCost_CenterComboBox)
        Me.Panel1.Controls.Add(Me.Action_DetailsTextBox)
        Me.Panel1.Controls.Add(SubCost_CenterLabel)
        Me.Panel1.Controls.Add(Cost_Center_IDLabel)
        Me.Panel1.Controls.Add(Me.Cost_Center_IDComboBox)
        Me.Panel1.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.TblvendoraccountttpBindingSource, "venordlock", True))
        Me.Panel1.Location = New System.Drawing.Point(12, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(721, 277)
        Me.Panel1.TabIndex = 90
        '
        'frm_Edit_ttp_vendor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 410)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TblvendoraccountttpBindingNavigator)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frm_Edit_ttp_vendor"
        Me.Text = "frm_Edit_ttp_vendor"
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblvendoraccountttpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblvendoraccountttpBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblvendoraccountttpBindingNavigator.ResumeLayout(False)
        Me.TblvendoraccountttpBindingNavigator.PerformLayout()
        CType(Me.TbllookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblbuildingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblunitsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblcontractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents TblvendoraccountttpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblvendoraccountttpTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tblvendoraccountttpTableAdapter
    Friend WithEvents TableAdapterManager As syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblvendoraccountttpBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblvendoraccountttpBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TbllookupTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tbllookupTableAdapter
    Friend WithEvents Pk2vendoraccountttpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Action_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Action_DetailsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cost_Center_IDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SubCost_CenterComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Action_SubtypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContractIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Due_paidDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OnAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Payment_StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FkcreditTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TbllookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblbuildingsTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tblbuildingsTableAdapter
    Friend WithEvents TblbuildingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_unitsTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
    Friend WithEvents TblunitsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_contractTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tbl_contractTableAdapter
    Friend WithEvents TblcontractBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents VendorIDLabel1 As System.Windows.Forms.TextBox
    Friend WithEvents Action_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PaymentTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TtpvendorRemarksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
