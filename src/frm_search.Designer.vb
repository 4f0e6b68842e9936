<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_search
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Qry_searchDataGridView = New System.Windows.Forms.DataGridView()
        Me.PKcontract = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pktenant = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PKcompanyInfoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelFixedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelantsIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelantsMobileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PKcontractDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelantsNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContractNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PkunitsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FlatNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PropertynameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanynameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qry_4seachBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RadLabel1 = New Telerik.WinControls.UI.RadLabel()
        Me.Qry_4seachTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.qry_4seachTableAdapter()
        Me.TableAdapterManager = New syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager()
        Me.Panel1.SuspendLayout()
        CType(Me.Qry_searchDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qry_4seachBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Tenant_name", "Tenant_ID", "Tenant_Mobil", "Tenant_Telphone_No.", "Contract_No.", "Building_Name", "Unit_name"})
        Me.ComboBox1.Location = New System.Drawing.Point(161, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(69, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "search By"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(334, 33)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(280, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Qry_searchDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(12, 92)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(851, 370)
        Me.Panel1.TabIndex = 3
        '
        'Qry_searchDataGridView
        '
        Me.Qry_searchDataGridView.AllowUserToAddRows = False
        Me.Qry_searchDataGridView.AllowUserToDeleteRows = False
        Me.Qry_searchDataGridView.AutoGenerateColumns = False
        Me.Qry_searchDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Qry_searchDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PKcontract, Me.Pktenant, Me.PKcompanyInfoDataGridViewTextBoxColumn, Me.TelFixedDataGridViewTextBoxColumn, Me.TelantsIDDataGridViewTextBoxColumn, Me.TelantsMobileDataGridViewTextBoxColumn, Me.PKcontractDataGridViewTextBoxColumn, Me.TelantsNameDataGridViewTextBoxColumn, Me.ContractNumberDataGridViewTextBoxColumn, Me.PkunitsDataGridViewTextBoxColumn, Me.FlatNumberDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.PropertynameDataGridViewTextBoxColumn, Me.CompanynameDataGridViewTextBoxColumn})
        Me.Qry_searchDataGridView.DataSource = Me.Qry_4seachBindingSource
        Me.Qry_searchDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Qry_searchDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.Qry_searchDataGridView.Name = "Qry_searchDataGridView"
        Me.Qry_searchDataGridView.ReadOnly = True
        Me.Qry_searchDataGridView.Size = New System.Drawing.Size(851, 370)
        Me.Qry_searchDataGridView.TabIndex = 0
        '
        'PKcontract
        '
        Me.PKcontract.DataPropertyName = "PKcontract"
        Me.PKcontract.HeaderText = "PKcontract"
        Me.PKcontract.Name = "PKcontract"
        Me.PKcontract.ReadOnly = True
        Me.PKcontract.Visible = False
        '
        'Pktenant
        '
        Me.Pktenant.DataPropertyName = "Pktenants"
        Me.Pktenant.HeaderText = "Pktenant"
        Me.Pktenant.Name = "Pktenant"
        Me.Pktenant.ReadOnly = True
        Me.Pktenant.Visible = False
        '
        'PKcompanyInfoDataGridViewTextBoxColumn
        '
        Me.PKcompanyInfoDataGridViewTextBoxColumn.DataPropertyName = "PKcompanyInfo"
        Me.PKcompanyInfoDataGridViewTextBoxColumn.HeaderText = "PKcompanyInfo"
        Me.PKcompanyInfoDataGridViewTextBoxColumn.Name = "PKcompanyInfoDataGridViewTextBoxColumn"
        Me.PKcompanyInfoDataGridViewTextBoxColumn.ReadOnly = True
        Me.PKcompanyInfoDataGridViewTextBoxColumn.Visible = False
        '
        'TelFixedDataGridViewTextBoxColumn
        '
        Me.TelFixedDataGridViewTextBoxColumn.DataPropertyName = "Tel_Fixed"
        Me.TelFixedDataGridViewTextBoxColumn.HeaderText = "Tel_Fixed"
        Me.TelFixedDataGridViewTextBoxColumn.Name = "TelFixedDataGridViewTextBoxColumn"
        Me.TelFixedDataGridViewTextBoxColumn.ReadOnly = True
        Me.TelFixedDataGridViewTextBoxColumn.Visible = False
        '
        'TelantsIDDataGridViewTextBoxColumn
        '
        Me.TelantsIDDataGridViewTextBoxColumn.DataPropertyName = "Telants_ID"
        Me.TelantsIDDataGridViewTextBoxColumn.HeaderText = "Telants_ID"
        Me.TelantsIDDataGridViewTextBoxColumn.Name = "TelantsIDDataGridViewTextBoxColumn"
        Me.TelantsIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.TelantsIDDataGridViewTextBoxColumn.Visible = False
        '
        'TelantsMobileDataGridViewTextBoxColumn
        '
        Me.TelantsMobileDataGridViewTextBoxColumn.DataPropertyName = "Telants_Mobile"
        Me.TelantsMobileDataGridViewTextBoxColumn.HeaderText = "Telants_Mobile"
        Me.TelantsMobileDataGridViewTextBoxColumn.Name = "TelantsMobileDataGridViewTextBoxColumn"
        Me.TelantsMobileDataGridViewTextBoxColumn.ReadOnly = True
        Me.TelantsMobileDataGridViewTextBoxColumn.Visible = False
        '
        'PKcontractDataGridViewTextBoxColumn
        '
        Me.PKcontractDataGridViewTextBoxColumn.DataPropertyName = "PKcontract"
        Me.PKcontractDataGridViewTextBoxColumn.HeaderText = "PKcontract"
        Me.PKcontractDataGridViewTextBoxColumn.Name = "PKcontractDataGridViewTextBoxColumn"
        Me.PKcontractDataGridViewTextBoxColumn.ReadOnly = True
        Me.PKcontractDataGridViewTextBoxColumn.Visible = False
        '
        'TelantsNameDataGridViewTextBoxColumn
        '
        Me.TelantsNameDataGridViewTextBoxColumn.DataPropertyName = "Telants_Name"
        Me.TelantsNameDataGridViewTextBoxColumn.HeaderText = "Telants_Name"
        Me.TelantsNameDataGridViewTextBoxColumn.Name = "TelantsNameDataGridViewTextBoxColumn"
        Me.TelantsNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ContractNumberDataGridViewTextBoxColumn
        '
        Me.ContractNumberDataGridViewTextBoxColumn.DataPropertyName = "Contract_Number"
        Me.ContractNumberDataGridViewTextBoxColumn.HeaderText = "Contract_Number"
        Me.ContractNumberDataGridViewTextBoxColumn.Name = "ContractNumberDataGridViewTextBoxColumn"
        Me.ContractNumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PkunitsDataGridViewTextBoxColumn
        '
        Me.PkunitsDataGridViewTextBoxColumn.DataPropertyName = "pkunits"
        Me.PkunitsDataGridViewTextBoxColumn.HeaderText = "pkunits"
        Me.PkunitsDataGridViewTextBoxColumn.Name = "PkunitsDataGridViewTextBoxColumn"
        Me.PkunitsDataGridViewTextBoxColumn.ReadOnly = True
        Me.PkunitsDataGridViewTextBoxColumn.Visible = False
        '
        'FlatNumberDataGridViewTextBoxColumn
        '
        Me.FlatNumberDataGridViewTextBoxColumn.DataPropertyName = "Flat_Number"
        Me.FlatNumberDataGridViewTextBoxColumn.HeaderText = "Flat_Number"
        Me.FlatNumberDataGridViewTextBoxColumn.Name = "FlatNumberDataGridViewTextBoxColumn"
        Me.FlatNumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'PropertynameDataGridViewTextBoxColumn
        '
        Me.PropertynameDataGridViewTextBoxColumn.DataPropertyName = "Property_name"
        Me.PropertynameDataGridViewTextBoxColumn.HeaderText = "Property_name"
        Me.PropertynameDataGridViewTextBoxColumn.Name = "PropertynameDataGridViewTextBoxColumn"
        Me.PropertynameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CompanynameDataGridViewTextBoxColumn
        '
        Me.CompanynameDataGridViewTextBoxColumn.DataPropertyName = "Companyname"
        Me.CompanynameDataGridViewTextBoxColumn.HeaderText = "Companyname"
        Me.CompanynameDataGridViewTextBoxColumn.Name = "CompanynameDataGridViewTextBoxColumn"
        Me.CompanynameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Qry_4seachBindingSource
        '
        Me.Qry_4seachBindingSource.DataMember = "qry_4seach"
        Me.Qry_4seachBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(48, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadLabel1
        '
        Me.RadLabel1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RadLabel1.Location = New System.Drawing.Point(626, 12)
        Me.RadLabel1.Name = "RadLabel1"
        Me.RadLabel1.Size = New System.Drawing.Size(111, 23)
        Me.RadLabel1.TabIndex = 5
        Me.RadLabel1.Text = "Search Engine"
        '
        'Qry_4seachTableAdapter
        '
        Me.Qry_4seachTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.tblvendorsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frm_search
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 753)
        Me.Controls.Add(Me.RadLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "frm_search"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_search"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Qry_searchDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qry_4seachBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents Qry_searchDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents Qry_4seachBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qry_4seachTableAdapter As syvatia.syvatiadbDataSetTableAdapters.qry_4seachTableAdapter
    Friend WithEvents TableAdapterManager As syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PKcontract As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pktenant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PKcompanyInfoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelFixedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelantsIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelantsMobileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PKcontractDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelantsNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContractNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PkunitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlatNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PropertynameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompanynameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
