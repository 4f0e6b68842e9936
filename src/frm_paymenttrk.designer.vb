<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_paymenttrk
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
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.Payment_TrkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Payment_TrkTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.payment_TrkTableAdapter()
        Me.Payment_TrkDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.pkrep = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Payment_TrkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Payment_TrkDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(168, 461)
        Me.TreeView1.TabIndex = 0
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Payment_TrkBindingSource
        '
        Me.Payment_TrkBindingSource.DataMember = "payment_Trk"
        Me.Payment_TrkBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'Payment_TrkTableAdapter
        '
        Me.Payment_TrkTableAdapter.ClearBeforeFill = True
        '
        'Payment_TrkDataGridView
        '
        Me.Payment_TrkDataGridView.AllowUserToAddRows = False
        Me.Payment_TrkDataGridView.AutoGenerateColumns = False
        Me.Payment_TrkDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Payment_TrkDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn16, Me.pkrep})
        Me.Payment_TrkDataGridView.DataSource = Me.Payment_TrkBindingSource
        Me.Payment_TrkDataGridView.Location = New System.Drawing.Point(185, 65)
        Me.Payment_TrkDataGridView.Name = "Payment_TrkDataGridView"
        Me.Payment_TrkDataGridView.Size = New System.Drawing.Size(1061, 335)
        Me.Payment_TrkDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Cost"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Action_type"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Action_type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Action_Details"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Action_Details"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Action_Date"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Action_Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Action_Subtype"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Action_Subtype"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Account"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Account"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Contract_Number"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Contract_Number"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Flat_Number"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Flat_Number"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Property_name"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Property_name"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Companyname"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Companyname"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(597, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 19)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Payment Tracking "
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(223, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'pkrep
        '
        Me.pkrep.DataPropertyName = "pkrep"
        Me.pkrep.HeaderText = "pkrep"
        Me.pkrep.Name = "pkrep"
        Me.pkrep.Visible = False
        '
        'frm_paymenttrk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1246, 461)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Payment_TrkDataGridView)
        Me.Controls.Add(Me.TreeView1)
        Me.Name = "frm_paymenttrk"
        Me.Text = "frm_paymenttrk"
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Payment_TrkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Payment_TrkDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents Payment_TrkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Payment_TrkTableAdapter As syvatia.syvatiadbDataSetTableAdapters.payment_TrkTableAdapter
    Friend WithEvents Payment_TrkDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents pkrep As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
