<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tenant_dues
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
        Me.Qry_tenant_duesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DuedateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymnetvalueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FlatNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelantsNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PropertynameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qry_tenant_duesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qry_tenant_duesBindingSourceby3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qry_tenant_duesTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.qry_tenant_duesTableAdapter()
        Me.TableAdapterManager = New syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager()
        CType(Me.Qry_tenant_duesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qry_tenant_duesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qry_tenant_duesBindingSourceby3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Qry_tenant_duesDataGridView
        '
        Me.Qry_tenant_duesDataGridView.AllowUserToAddRows = False
        Me.Qry_tenant_duesDataGridView.AllowUserToDeleteRows = False
        Me.Qry_tenant_duesDataGridView.AutoGenerateColumns = False
        Me.Qry_tenant_duesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Qry_tenant_duesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DuedateDataGridViewTextBoxColumn, Me.PaymnetvalueDataGridViewTextBoxColumn, Me.PaymentDateDataGridViewTextBoxColumn, Me.FlatNumberDataGridViewTextBoxColumn, Me.TelantsNameDataGridViewTextBoxColumn, Me.PropertynameDataGridViewTextBoxColumn})
        Me.Qry_tenant_duesDataGridView.DataSource = Me.Qry_tenant_duesBindingSource
        Me.Qry_tenant_duesDataGridView.Location = New System.Drawing.Point(52, 74)
        Me.Qry_tenant_duesDataGridView.Name = "Qry_tenant_duesDataGridView"
        Me.Qry_tenant_duesDataGridView.ReadOnly = True
        Me.Qry_tenant_duesDataGridView.Size = New System.Drawing.Size(646, 220)
        Me.Qry_tenant_duesDataGridView.TabIndex = 1
        '
        'DuedateDataGridViewTextBoxColumn
        '
        Me.DuedateDataGridViewTextBoxColumn.DataPropertyName = "Duedate"
        Me.DuedateDataGridViewTextBoxColumn.HeaderText = "Duedate"
        Me.DuedateDataGridViewTextBoxColumn.Name = "DuedateDataGridViewTextBoxColumn"
        Me.DuedateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymnetvalueDataGridViewTextBoxColumn
        '
        Me.PaymnetvalueDataGridViewTextBoxColumn.DataPropertyName = "Paymnetvalue"
        Me.PaymnetvalueDataGridViewTextBoxColumn.HeaderText = "Paymnetvalue"
        Me.PaymnetvalueDataGridViewTextBoxColumn.Name = "PaymnetvalueDataGridViewTextBoxColumn"
        Me.PaymnetvalueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaymentDateDataGridViewTextBoxColumn
        '
        Me.PaymentDateDataGridViewTextBoxColumn.DataPropertyName = "Payment_Date"
        Me.PaymentDateDataGridViewTextBoxColumn.HeaderText = "Payment_Date"
        Me.PaymentDateDataGridViewTextBoxColumn.Name = "PaymentDateDataGridViewTextBoxColumn"
        Me.PaymentDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FlatNumberDataGridViewTextBoxColumn
        '
        Me.FlatNumberDataGridViewTextBoxColumn.DataPropertyName = "Flat_Number"
        Me.FlatNumberDataGridViewTextBoxColumn.HeaderText = "Flat_Number"
        Me.FlatNumberDataGridViewTextBoxColumn.Name = "FlatNumberDataGridViewTextBoxColumn"
        Me.FlatNumberDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TelantsNameDataGridViewTextBoxColumn
        '
        Me.TelantsNameDataGridViewTextBoxColumn.DataPropertyName = "Telants_Name"
        Me.TelantsNameDataGridViewTextBoxColumn.HeaderText = "Telants_Name"
        Me.TelantsNameDataGridViewTextBoxColumn.Name = "TelantsNameDataGridViewTextBoxColumn"
        Me.TelantsNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PropertynameDataGridViewTextBoxColumn
        '
        Me.PropertynameDataGridViewTextBoxColumn.DataPropertyName = "Property_name"
        Me.PropertynameDataGridViewTextBoxColumn.HeaderText = "Property_name"
        Me.PropertynameDataGridViewTextBoxColumn.Name = "PropertynameDataGridViewTextBoxColumn"
        Me.PropertynameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Qry_tenant_duesBindingSource
        '
        Me.Qry_tenant_duesBindingSource.DataMember = "qry_tenant_dues"
        Me.Qry_tenant_duesBindingSource.DataSource = Me.SyvatiadbDataSet
        Me.Qry_tenant_duesBindingSource.Filter = ""
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Tenant Reminder"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label2.Location = New System.Drawing.Point(250, 319)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(359, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Tenant nearly Maturity Date  by 3 days"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label3.Location = New System.Drawing.Point(250, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(282, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Tenant Exceed Maturity Date  "
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DataGridView1.DataSource = Me.Qry_tenant_duesBindingSourceby3
        Me.DataGridView1.Location = New System.Drawing.Point(52, 357)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(646, 220)
        Me.DataGridView1.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Duedate"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Duedate"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Paymnetvalue"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Paymnetvalue"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Payment_Date"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Payment_Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Flat_Number"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Flat_Number"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Telants_Name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Telants_Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Property_name"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Property_name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Qry_tenant_duesBindingSourceby3
        '
        Me.Qry_tenant_duesBindingSourceby3.DataMember = "qry_tenant_dues"
        Me.Qry_tenant_duesBindingSourceby3.DataSource = Me.SyvatiadbDataSet
        Me.Qry_tenant_duesBindingSourceby3.Filter = ""
        '
        'Qry_tenant_duesTableAdapter
        '
        Me.Qry_tenant_duesTableAdapter.ClearBeforeFill = True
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
        'tenant_dues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(858, 619)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Qry_tenant_duesDataGridView)
        Me.Name = "tenant_dues"
        Me.Text = "tenant_dues"
        CType(Me.Qry_tenant_duesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qry_tenant_duesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qry_tenant_duesBindingSourceby3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents Qry_tenant_duesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Qry_tenant_duesTableAdapter As syvatia.syvatiadbDataSetTableAdapters.qry_tenant_duesTableAdapter
    Friend WithEvents TableAdapterManager As syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Qry_tenant_duesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Qry_tenant_duesBindingSourceby3 As System.Windows.Forms.BindingSource
    Friend WithEvents DuedateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymnetvalueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlatNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelantsNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PropertynameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
