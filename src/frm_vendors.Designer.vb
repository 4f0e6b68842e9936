<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_vendors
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
        Dim VendornameLabel As System.Windows.Forms.Label
        Dim PmtLabel As System.Windows.Forms.Label
        Dim Contact_nameLabel As System.Windows.Forms.Label
        Dim Phone1Label As System.Windows.Forms.Label
        Dim Phone2Label As System.Windows.Forms.Label
        Dim Phone3Label As System.Windows.Forms.Label
        Dim Phone4Label As System.Windows.Forms.Label
        Dim Email1Label As System.Windows.Forms.Label
        Dim Email2Label As System.Windows.Forms.Label
        Dim Email3Label As System.Windows.Forms.Label
        Dim Address1Label As System.Windows.Forms.Label
        Dim Address2Label As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim STLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim TaxIDLabel As System.Windows.Forms.Label
        Dim VendortypeLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_vendors))
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Pk_tblvendorsTextBox = New System.Windows.Forms.TextBox()
        Me.TblvendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.VendornameTextBox = New System.Windows.Forms.TextBox()
        Me.PmtTextBox = New System.Windows.Forms.TextBox()
        Me.Contact_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.Phone2TextBox = New System.Windows.Forms.TextBox()
        Me.Phone3TextBox = New System.Windows.Forms.TextBox()
        Me.Phone4TextBox = New System.Windows.Forms.TextBox()
        Me.Email1TextBox = New System.Windows.Forms.TextBox()
        Me.Email2TextBox = New System.Windows.Forms.TextBox()
        Me.Email3TextBox = New System.Windows.Forms.TextBox()
        Me.Address1TextBox = New System.Windows.Forms.TextBox()
        Me.Address2TextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.STTextBox = New System.Windows.Forms.TextBox()
        Me.ZipTextBox = New System.Windows.Forms.TextBox()
        Me.TaxIDTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.VendordsDataGridView = New ListDataGridView()
        Me.Pk2vendoraccountttp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.payment_Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Contract_Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Tblfile_fileDataGridView = New ListDataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tblfile_fileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TbllookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TblvendorsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TableAdapterManager = New syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager()
        Me.TblvendorsTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblvendorsTableAdapter()
        Me.VendordsTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.VendordsTableAdapter()
        Me.Tblfile_fileTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbllookupTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbllookupTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Tbl_contractBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tbl_contractBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        VendornameLabel = New System.Windows.Forms.Label()
        PmtLabel = New System.Windows.Forms.Label()
        Contact_nameLabel = New System.Windows.Forms.Label()
        Phone1Label = New System.Windows.Forms.Label()
        Phone2Label = New System.Windows.Forms.Label()
        Phone3Label = New System.Windows.Forms.Label()
        Phone4Label = New System.Windows.Forms.Label()
        Email1Label = New System.Windows.Forms.Label()
        Email2Label = New System.Windows.Forms.Label()
        Email3Label = New System.Windows.Forms.Label()
        Address1Label = New System.Windows.Forms.Label()
        Address2Label = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        STLabel = New System.Windows.Forms.Label()
        ZipLabel = New System.Windows.Forms.Label()
        TaxIDLabel = New System.Windows.Forms.Label()
        VendortypeLabel = New System.Windows.Forms.Label()
        CType(Me.TblvendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.VendordsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Tblfile_fileDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tblfile_fileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_contractBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tbl_contractBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'VendornameLabel
        '
        VendornameLabel.AutoSize = True
        VendornameLabel.Location = New System.Drawing.Point(171, 98)
        VendornameLabel.Name = "VendornameLabel"
        VendornameLabel.Size = New System.Drawing.Size(71, 13)
        VendornameLabel.TabIndex = 4
        VendornameLabel.Text = "Vendorname:"
        '
        'PmtLabel
        '
        PmtLabel.AutoSize = True
        PmtLabel.Location = New System.Drawing.Point(171, 124)
        PmtLabel.Name = "PmtLabel"
        PmtLabel.Size = New System.Drawing.Size(29, 13)
        PmtLabel.TabIndex = 6
        PmtLabel.Text = "pmt:"
        '
        'Contact_nameLabel
        '
        Contact_nameLabel.AutoSize = True
        Contact_nameLabel.Location = New System.Drawing.Point(171, 150)
        Contact_nameLabel.Name = "Contact_nameLabel"
        Contact_nameLabel.Size = New System.Drawing.Size(78, 13)
        Contact_nameLabel.TabIndex = 8
        Contact_nameLabel.Text = "Contact name:"
        '
        'Phone1Label
        '
        Phone1Label.AutoSize = True
        Phone1Label.Location = New System.Drawing.Point(171, 176)
        Phone1Label.Name = "Phone1Label"
        Phone1Label.Size = New System.Drawing.Size(47, 13)
        Phone1Label.TabIndex = 10
        Phone1Label.Text = "Phone1:"
        '
        'Phone2Label
        '
        Phone2Label.AutoSize = True
        Phone2Label.Location = New System.Drawing.Point(171, 202)
        Phone2Label.Name = "Phone2Label"
        Phone2Label.Size = New System.Drawing.Size(47, 13)
        Phone2Label.TabIndex = 12
        Phone2Label.Text = "Phone2:"
        '
        'Phone3Label
        '
        Phone3Label.AutoSize = True
        Phone3Label.Location = New System.Drawing.Point(740, 206)
        Phone3Label.Name = "Phone3Label"
        Phone3Label.Size = New System.Drawing.Size(47, 13)
        Phone3Label.TabIndex = 14
        Phone3Label.Text = "Phone3:"
        '
        'Phone4Label
        '
        Phone4Label.AutoSize = True
        Phone4Label.Location = New System.Drawing.Point(429, 210)
        Phone4Label.Name = "Phone4Label"
        Phone4Label.Size = New System.Drawing.Size(47, 13)
        Phone4Label.TabIndex = 16
        Phone4Label.Text = "Phone4:"
        '
        'Email1Label
        '
        Email1Label.AutoSize = True
        Email1Label.Location = New System.Drawing.Point(429, 65)
        Email1Label.Name = "Email1Label"
        Email1Label.Size = New System.Drawing.Size(41, 13)
        Email1Label.TabIndex = 18
        Email1Label.Text = "email1:"
        '
        'Email2Label
        '
        Email2Label.AutoSize = True
        Email2Label.Location = New System.Drawing.Point(742, 65)
        Email2Label.Name = "Email2Label"
        Email2Label.Size = New System.Drawing.Size(41, 13)
        Email2Label.TabIndex = 20
        Email2Label.Text = "email2:"
        '
        'Email3Label
        '
        Email3Label.AutoSize = True
        Email3Label.Location = New System.Drawing.Point(742, 94)
        Email3Label.Name = "Email3Label"
        Email3Label.Size = New System.Drawing.Size(41, 13)
        Email3Label.TabIndex = 22
        Email3Label.Text = "email3:"
        '
        'Address1Label
        '
        Address1Label.AutoSize = True
        Address1Label.Location = New System.Drawing.Point(429, 98)
        Address1Label.Name = "Address1Label"
        Address1Label.Size = New System.Drawing.Size(56, 13)
        Address1Label.TabIndex = 24
        Address1Label.Text = "Address1:"
        '
        'Address2Label
        '
        Address2Label.AutoSize = True
        Address2Label.Location = New System.Drawing.Point(742, 127)
        Address2Label.Name = "Address2Label"
        Address2Label.Size = New System.Drawing.Size(56, 13)
        Address2Label.TabIndex = 26
        Address2Label.Text = "Address2:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(433, 127)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(30, 13)
        CityLabel.TabIndex = 28
        CityLabel.Text = "City:"
        '
        'STLabel
        '
        STLabel.AutoSize = True
        STLabel.Location = New System.Drawing.Point(742, 153)
        STLabel.Name = "STLabel"
        STLabel.Size = New System.Drawing.Size(23, 13)
        STLabel.TabIndex = 30
        STLabel.Text = "ST:"
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Location = New System.Drawing.Point(429, 156)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(25, 13)
        ZipLabel.TabIndex = 32
        ZipLabel.Text = "Zip:"
        '
        'TaxIDLabel
        '
        TaxIDLabel.AutoSize = True
        TaxIDLabel.Location = New System.Drawing.Point(740, 180)
        TaxIDLabel.Name = "TaxIDLabel"
        TaxIDLabel.Size = New System.Drawing.Size(43, 13)
        TaxIDLabel.TabIndex = 34
        TaxIDLabel.Text = "Tax ID:"
        '
        'VendortypeLabel
        '
        VendortypeLabel.AutoSize = True
        VendortypeLabel.Location = New System.Drawing.Point(429, 180)
        VendortypeLabel.Name = "VendortypeLabel"
        VendortypeLabel.Size = New System.Drawing.Size(67, 13)
        VendortypeLabel.TabIndex = 36
        VendortypeLabel.Text = "Vendortype:"
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(131, 645)
        Me.TreeView1.TabIndex = 0
        '
        'Pk_tblvendorsTextBox
        '
        Me.Pk_tblvendorsTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.Pk_tblvendorsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Pk_tblvendorsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "pk_tblvendors", True))
        Me.Pk_tblvendorsTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.Pk_tblvendorsTextBox.Location = New System.Drawing.Point(255, 76)
        Me.Pk_tblvendorsTextBox.Name = "Pk_tblvendorsTextBox"
        Me.Pk_tblvendorsTextBox.Size = New System.Drawing.Size(146, 13)
        Me.Pk_tblvendorsTextBox.TabIndex = 100
        '
        'TblvendorsBindingSource
        '
        Me.TblvendorsBindingSource.DataMember = "tblvendors"
        Me.TblvendorsBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VendornameTextBox
        '
        Me.VendornameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Vendorname", True))
        Me.VendornameTextBox.Location = New System.Drawing.Point(255, 95)
        Me.VendornameTextBox.Name = "VendornameTextBox"
        Me.VendornameTextBox.Size = New System.Drawing.Size(146, 20)
        Me.VendornameTextBox.TabIndex = 1
        '
        'PmtTextBox
        '
        Me.PmtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "pmt", True))
        Me.PmtTextBox.Location = New System.Drawing.Point(255, 121)
        Me.PmtTextBox.Name = "PmtTextBox"
        Me.PmtTextBox.Size = New System.Drawing.Size(146, 20)
        Me.PmtTextBox.TabIndex = 7
        '
        'Contact_nameTextBox
        '
        Me.Contact_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Contact_name", True))
        Me.Contact_nameTextBox.Location = New System.Drawing.Point(255, 147)
        Me.Contact_nameTextBox.Name = "Contact_nameTextBox"
        Me.Contact_nameTextBox.Size = New System.Drawing.Size(146, 20)
        Me.Contact_nameTextBox.TabIndex = 9
        '
        'Phone1TextBox
        '
        Me.Phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Phone1", True))
        Me.Phone1TextBox.Location = New System.Drawing.Point(255, 173)
        Me.Phone1TextBox.Name = "Phone1TextBox"
        Me.Phone1TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Phone1TextBox.TabIndex = 11
        '
        'Phone2TextBox
        '
        Me.Phone2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Phone2", True))
        Me.Phone2TextBox.Location = New System.Drawing.Point(255, 199)
        Me.Phone2TextBox.Name = "Phone2TextBox"
        Me.Phone2TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Phone2TextBox.TabIndex = 13
        '
        'Phone3TextBox
        '
        Me.Phone3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Phone3", True))
        Me.Phone3TextBox.Location = New System.Drawing.Point(824, 203)
        Me.Phone3TextBox.Name = "Phone3TextBox"
        Me.Phone3TextBox.Size = New System.Drawing.Size(219, 20)
        Me.Phone3TextBox.TabIndex = 15
        '
        'Phone4TextBox
        '
        Me.Phone4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Phone4", True))
        Me.Phone4TextBox.Location = New System.Drawing.Point(513, 207)
        Me.Phone4TextBox.Name = "Phone4TextBox"
        Me.Phone4TextBox.Size = New System.Drawing.Size(221, 20)
        Me.Phone4TextBox.TabIndex = 17
        '
        'Email1TextBox
        '
        Me.Email1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "email1", True))
        Me.Email1TextBox.Location = New System.Drawing.Point(513, 62)
        Me.Email1TextBox.Name = "Email1TextBox"
        Me.Email1TextBox.Size = New System.Drawing.Size(219, 20)
        Me.Email1TextBox.TabIndex = 19
        '
        'Email2TextBox
        '
        Me.Email2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "email2", True))
        Me.Email2TextBox.Location = New System.Drawing.Point(826, 62)
        Me.Email2TextBox.Name = "Email2TextBox"
        Me.Email2TextBox.Size = New System.Drawing.Size(219, 20)
        Me.Email2TextBox.TabIndex = 21
        '
        'Email3TextBox
        '
        Me.Email3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "email3", True))
        Me.Email3TextBox.Location = New System.Drawing.Point(826, 91)
        Me.Email3TextBox.Name = "Email3TextBox"
        Me.Email3TextBox.Size = New System.Drawing.Size(219, 20)
        Me.Email3TextBox.TabIndex = 23
        '
        'Address1TextBox
        '
        Me.Address1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Address1", True))
        Me.Address1TextBox.Location = New System.Drawing.Point(513, 95)
        Me.Address1TextBox.Name = "Address1TextBox"
        Me.Address1TextBox.Size = New System.Drawing.Size(219, 20)
        Me.Address1TextBox.TabIndex = 25
        '
        'Address2TextBox
        '
        Me.Address2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Address2", True))
        Me.Address2TextBox.Location = New System.Drawing.Point(826, 124)
        Me.Address2TextBox.Name = "Address2TextBox"
        Me.Address2TextBox.Size = New System.Drawing.Size(219, 20)
        Me.Address2TextBox.TabIndex = 27
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(512, 124)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(219, 20)
        Me.CityTextBox.TabIndex = 29
        '
        'STTextBox
        '
        Me.STTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "ST", True))
        Me.STTextBox.Location = New System.Drawing.Point(826, 150)
        Me.STTextBox.Name = "STTextBox"
        Me.STTextBox.Size = New System.Drawing.Size(219, 20)
        Me.STTextBox.TabIndex = 31
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(513, 153)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(219, 20)
        Me.ZipTextBox.TabIndex = 33
        '
        'TaxIDTextBox
        '
        Me.TaxIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblvendorsBindingSource, "TaxID", True))
        Me.TaxIDTextBox.Location = New System.Drawing.Point(824, 177)
        Me.TaxIDTextBox.Name = "TaxIDTextBox"
        Me.TaxIDTextBox.Size = New System.Drawing.Size(219, 20)
        Me.TaxIDTextBox.TabIndex = 35
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(148, 233)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1153, 377)
        Me.TabControl1.TabIndex = 38
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.VendordsDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1145, 351)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Work order details"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'VendordsDataGridView
        '
        Me.VendordsDataGridView.AutoGenerateColumns = False
        Me.VendordsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VendordsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Pk2vendoraccountttp, Me.payment_Status, Me.Contract_Status, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn12})
        Me.VendordsDataGridView.DataSource = Me.VendordsBindingSource
        Me.VendordsDataGridView.Location = New System.Drawing.Point(6, 16)
        Me.VendordsDataGridView.Name = "VendordsDataGridView"
        Me.VendordsDataGridView.Size = New System.Drawing.Size(1131, 220)
        Me.VendordsDataGridView.TabIndex = 0
        '
        'Pk2vendoraccountttp
        '
        Me.Pk2vendoraccountttp.DataPropertyName = "Pk2vendoraccountttp"
        Me.Pk2vendoraccountttp.HeaderText = "Pk2vendoraccountttp"
        Me.Pk2vendoraccountttp.Name = "Pk2vendoraccountttp"
        Me.Pk2vendoraccountttp.Visible = False
        '
        'payment_Status
        '
        Me.payment_Status.DataPropertyName = "payment_Status"
        Me.payment_Status.HeaderText = "payment_Status"
        Me.payment_Status.Name = "payment_Status"
        '
        'Contract_Status
        '
        Me.Contract_Status.DataPropertyName = "Contract_Status"
        Me.Contract_Status.HeaderText = "Contract_Status"
        Me.Contract_Status.Name = "Contract_Status"
        Me.Contract_Status.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Action_type"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Action_type"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Due_paid"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Due_paid"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Action_Date"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Action_Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OnAccount"
        Me.DataGridViewTextBoxColumn4.HeaderText = "OnAccount"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Action_Details"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Action_Details"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Cost"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Contract_Number"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Contract_Number"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Telants_Name"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Telants_Name"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Flat_Number"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Flat_Number"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Lookupitem"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Lookupitem"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Property_name"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Property_name"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'VendordsBindingSource
        '
        Me.VendordsBindingSource.AllowNew = True
        Me.VendordsBindingSource.DataMember = "Vendords"
        Me.VendordsBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Tblfile_fileDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1145, 351)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Files"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(54, 294)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(133, 57)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Add new file"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Tblfile_fileDataGridView
        '
        Me.Tblfile_fileDataGridView.AutoGenerateColumns = False
        Me.Tblfile_fileDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tblfile_fileDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.Tblfile_fileDataGridView.DataSource = Me.Tblfile_fileBindingSource
        Me.Tblfile_fileDataGridView.Location = New System.Drawing.Point(22, 16)
        Me.Tblfile_fileDataGridView.Name = "Tblfile_fileDataGridView"
        Me.Tblfile_fileDataGridView.Size = New System.Drawing.Size(759, 276)
        Me.Tblfile_fileDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "location"
        Me.DataGridViewTextBoxColumn17.HeaderText = "location"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "file_kind"
        Me.DataGridViewTextBoxColumn18.HeaderText = "file_kind"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'Tblfile_fileBindingSource
        '
        Me.Tblfile_fileBindingSource.DataMember = "tblfile_file"
        Me.Tblfile_fileBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'ComboBox4
        '
        Me.ComboBox4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblvendorsBindingSource, "Vendortype", True))
        Me.ComboBox4.DataSource = Me.TbllookupBindingSource
        Me.ComboBox4.DisplayMember = "Lookupitem"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(513, 180)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(221, 21)
        Me.ComboBox4.TabIndex = 39
        Me.ComboBox4.ValueMember = "PKLookup"
        '
        'TbllookupBindingSource
        '
        Me.TbllookupBindingSource.DataMember = "tbllookup"
        Me.TbllookupBindingSource.DataSource = Me.SyvatiadbDataSet
        Me.TbllookupBindingSource.Filter = "category='Vendortype'"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Enabled = False
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of 0"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Enabled = False
        Me.BindingNavigatorMoveFirstItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Enabled = False
        Me.BindingNavigatorMoveLastItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Enabled = False
        Me.BindingNavigatorMoveNextItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Enabled = False
        Me.BindingNavigatorMovePreviousItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Enabled = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TblvendorsBindingNavigatorSaveItem
        '
        Me.TblvendorsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblvendorsBindingNavigatorSaveItem.Image = CType(ComponentResourceManager.GetObject("TblvendorsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblvendorsBindingNavigatorSaveItem.Name = "TblvendorsBindingNavigatorSaveItem"
        Me.TblvendorsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblvendorsBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.TableAdapterManager.tbllookupTableAdapter = Nothing
        Me.TableAdapterManager.tbltenants_uponlyTableAdapter = Nothing
        Me.TableAdapterManager.tbltenantsTableAdapter = Nothing
        Me.TableAdapterManager.tblttpTableAdapter = Nothing
        Me.TableAdapterManager.tblvendoraccountTableAdapter = Nothing
        Me.TableAdapterManager.tblvendoraccountttpTableAdapter = Nothing
        Me.TableAdapterManager.tblvendorsTableAdapter = Me.TblvendorsTableAdapter
        Me.TableAdapterManager.UpdateOrder = syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblvendorsTableAdapter
        '
        Me.TblvendorsTableAdapter.ClearBeforeFill = True
        '
        'VendordsTableAdapter
        '
        Me.VendordsTableAdapter.ClearBeforeFill = True
        '
        'Tblfile_fileTableAdapter
        '
        Me.Tblfile_fileTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(362, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 17)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Vendors Account and General information"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1126, 203)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(101, 27)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Voucher "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TreeView1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(131, 645)
        Me.Panel1.TabIndex = 43
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Location = New System.Drawing.Point(187, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(158, 26)
        Me.Panel2.TabIndex = 44
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BindingSource1
        Me.ComboBox1.DisplayMember = "Lookupitem"
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(0, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(158, 21)
        Me.ComboBox1.TabIndex = 40
        Me.ComboBox1.ValueMember = "PKLookup"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "tbllookup"
        Me.BindingSource1.DataSource = Me.SyvatiadbDataSet
        Me.BindingSource1.Filter = "category='Vendortype'"
        '
        'TbllookupTableAdapter
        '
        Me.TbllookupTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(137, 43)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 23)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "Filter"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Tbl_contractBindingNavigator
        '
        Me.Tbl_contractBindingNavigator.AddNewItem = Me.ToolStripButton1
        Me.Tbl_contractBindingNavigator.BindingSource = Me.TblvendorsBindingSource
        Me.Tbl_contractBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.Tbl_contractBindingNavigator.DeleteItem = Me.ToolStripButton2
        Me.Tbl_contractBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.Tbl_contractBindingNavigatorSaveItem})
        Me.Tbl_contractBindingNavigator.Location = New System.Drawing.Point(131, 0)
        Me.Tbl_contractBindingNavigator.MoveFirstItem = Me.ToolStripButton3
        Me.Tbl_contractBindingNavigator.MoveLastItem = Me.ToolStripButton6
        Me.Tbl_contractBindingNavigator.MoveNextItem = Me.ToolStripButton5
        Me.Tbl_contractBindingNavigator.MovePreviousItem = Me.ToolStripButton4
        Me.Tbl_contractBindingNavigator.Name = "Tbl_contractBindingNavigator"
        Me.Tbl_contractBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.Tbl_contractBindingNavigator.Size = New System.Drawing.Size(1170, 25)
        Me.Tbl_contractBindingNavigator.TabIndex = 46
        Me.Tbl_contractBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(ComponentResourceManager.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add new"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(ComponentResourceManager.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Delete"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(ComponentResourceManager.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move first"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(ComponentResourceManager.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(ComponentResourceManager.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Move next"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(ComponentResourceManager.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'Tbl_contractBindingNavigatorSaveItem
        '
        Me.Tbl_contractBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tbl_contractBindingNavigatorSaveItem.Image = CType(ComponentResourceManager.GetObject("Tbl_contractBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Tbl_contractBindingNavigatorSaveItem.Name = "Tbl_contractBindingNavigatorSaveItem"
        Me.Tbl_contractBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Tbl_contractBindingNavigatorSaveItem.Text = "Save Data"
        '
        'frm_vendors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1301, 645)
        Me.Controls.Add(Me.Tbl_contractBindingNavigator)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Pk_tblvendorsTextBox)
        Me.Controls.Add(VendornameLabel)
        Me.Controls.Add(Me.VendornameTextBox)
        Me.Controls.Add(PmtLabel)
        Me.Controls.Add(Me.PmtTextBox)
        Me.Controls.Add(Contact_nameLabel)
        Me.Controls.Add(Me.Contact_nameTextBox)
        Me.Controls.Add(Phone1Label)
        Me.Controls.Add(Me.Phone1TextBox)
        Me.Controls.Add(Phone2Label)
        Me.Controls.Add(Me.Phone2TextBox)
        Me.Controls.Add(Phone3Label)
        Me.Controls.Add(Me.Phone3TextBox)
        Me.Controls.Add(Phone4Label)
        Me.Controls.Add(Me.Phone4TextBox)
        Me.Controls.Add(Email1Label)
        Me.Controls.Add(Me.Email1TextBox)
        Me.Controls.Add(Email2Label)
        Me.Controls.Add(Me.Email2TextBox)
        Me.Controls.Add(Email3Label)
        Me.Controls.Add(Me.Email3TextBox)
        Me.Controls.Add(Address1Label)
        Me.Controls.Add(Me.Address1TextBox)
        Me.Controls.Add(Address2Label)
        Me.Controls.Add(Me.Address2TextBox)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(STLabel)
        Me.Controls.Add(Me.STTextBox)
        Me.Controls.Add(ZipLabel)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(TaxIDLabel)
        Me.Controls.Add(Me.TaxIDTextBox)
        Me.Controls.Add(VendortypeLabel)
        Me.Name = "frm_vendors"
        Me.Text = "Vendor Address Book"
        CType(Me.TblvendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.VendordsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.Tblfile_fileDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tblfile_fileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_contractBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tbl_contractBindingNavigator.ResumeLayout(False)
        Me.Tbl_contractBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents TableAdapterManager As syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Pk_tblvendorsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VendornameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Contact_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents STTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents VendordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendordsTableAdapter As syvatia.syvatiadbDataSetTableAdapters.VendordsTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents VendordsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblvendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblvendorsTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tblvendorsTableAdapter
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
    Friend WithEvents TblvendorsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tblfile_fileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tblfile_fileTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter
    Friend WithEvents Tblfile_fileDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TbllookupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TbllookupTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tbllookupTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_contractBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tbl_contractBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Pk2vendoraccountttp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents payment_Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Contract_Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
