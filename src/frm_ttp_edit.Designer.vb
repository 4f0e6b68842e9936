<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ttp_edit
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
        Dim DuedateLabel As System.Windows.Forms.Label
        Dim PaymnetvalueLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim Payment_DateLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim TtpRemarksLabel As System.Windows.Forms.Label
        Me.PKTTPTextBox = New System.Windows.Forms.TextBox
        Me.TblttpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet
        Me.FK2ContractsTextBox = New System.Windows.Forms.TextBox
        Me.DuedateDateTimePicker = New CheckBoxDateTimePicker()
        Me.PaymnetvalueTextBox = New System.Windows.Forms.TextBox
        Me.StatusComboBox = New System.Windows.Forms.ComboBox
        Me.Payment_DateDateTimePicker = New CheckBoxDateTimePicker()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.AccountTextBox = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TblttpTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblttpTableAdapter
        Me.TableAdapterManager = New syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager
        Me.Button2 = New System.Windows.Forms.Button
        Me.TtpRemarksTextBox = New System.Windows.Forms.TextBox
        DuedateLabel = New System.Windows.Forms.Label
        PaymnetvalueLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        Payment_DateLabel = New System.Windows.Forms.Label
        DescriptionLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        TtpRemarksLabel = New System.Windows.Forms.Label
        CType(Me.TblttpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DuedateLabel
        '
        DuedateLabel.AutoSize = True
        DuedateLabel.Location = New System.Drawing.Point(39, 41)
        DuedateLabel.Name = "DuedateLabel"
        DuedateLabel.Size = New System.Drawing.Size(52, 13)
        DuedateLabel.TabIndex = 5
        DuedateLabel.Text = "Duedate:"
        '
        'PaymnetvalueLabel
        '
        PaymnetvalueLabel.AutoSize = True
        PaymnetvalueLabel.Location = New System.Drawing.Point(39, 66)
        PaymnetvalueLabel.Name = "PaymnetvalueLabel"
        PaymnetvalueLabel.Size = New System.Drawing.Size(82, 13)
        PaymnetvalueLabel.TabIndex = 7
        PaymnetvalueLabel.Text = "Paymnet value:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(49, 96)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(42, 13)
        StatusLabel.TabIndex = 9
        StatusLabel.Text = "Status:"
        '
        'Payment_DateLabel
        '
        Payment_DateLabel.AutoSize = True
        Payment_DateLabel.Location = New System.Drawing.Point(332, 38)
        Payment_DateLabel.Name = "Payment_DateLabel"
        Payment_DateLabel.Size = New System.Drawing.Size(79, 13)
        Payment_DateLabel.TabIndex = 11
        Payment_DateLabel.Text = "Payment Date:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(332, 63)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(64, 13)
        DescriptionLabel.TabIndex = 13
        DescriptionLabel.Text = "Description:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(29, 126)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(80, 13)
        Label1.TabIndex = 86
        Label1.Text = "Payment Type:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(337, 95)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(52, 13)
        Label2.TabIndex = 89
        Label2.Text = "Ref. No.:"
        '
        'TtpRemarksLabel
        '
        TtpRemarksLabel.AutoSize = True
        TtpRemarksLabel.Location = New System.Drawing.Point(40, 159)
        TtpRemarksLabel.Name = "TtpRemarksLabel"
        TtpRemarksLabel.Size = New System.Drawing.Size(52, 13)
        TtpRemarksLabel.TabIndex = 90
        TtpRemarksLabel.Text = "Remarks:"
        '
        'PKTTPTextBox
        '
        Me.PKTTPTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.PKTTPTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PKTTPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "PKTTP", True))
        Me.PKTTPTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.PKTTPTextBox.Location = New System.Drawing.Point(444, 178)
        Me.PKTTPTextBox.Name = "PKTTPTextBox"
        Me.PKTTPTextBox.Size = New System.Drawing.Size(200, 13)
        Me.PKTTPTextBox.TabIndex = 0
        Me.PKTTPTextBox.TabStop = False
        '
        'TblttpBindingSource
        '
        Me.TblttpBindingSource.DataMember = "tblttp"
        Me.TblttpBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FK2ContractsTextBox
        '
        Me.FK2ContractsTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.FK2ContractsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FK2ContractsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "FK2Contracts", True))
        Me.FK2ContractsTextBox.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FK2ContractsTextBox.Location = New System.Drawing.Point(12, 12)
        Me.FK2ContractsTextBox.Name = "FK2ContractsTextBox"
        Me.FK2ContractsTextBox.Size = New System.Drawing.Size(27, 13)
        Me.FK2ContractsTextBox.TabIndex = 0
        Me.FK2ContractsTextBox.TabStop = False
        '
        'DuedateDateTimePicker
        '
        Me.DuedateDateTimePicker.Checked = False
        Me.DuedateDateTimePicker.CustomFormat = " "
        Me.DuedateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblttpBindingSource, "Duedate", True))
        Me.DuedateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.TblttpBindingSource, "Lock", True))
        Me.DuedateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DuedateDateTimePicker.Location = New System.Drawing.Point(124, 37)
        Me.DuedateDateTimePicker.Name = "DuedateDateTimePicker"
        Me.DuedateDateTimePicker.ShowCheckBox = True
        Me.DuedateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DuedateDateTimePicker.TabIndex = 6
        '
        'PaymnetvalueTextBox
        '
        Me.PaymnetvalueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "Paymnetvalue", True))
        Me.PaymnetvalueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.TblttpBindingSource, "Lock", True))
        Me.PaymnetvalueTextBox.Location = New System.Drawing.Point(124, 63)
        Me.PaymnetvalueTextBox.Name = "PaymnetvalueTextBox"
        Me.PaymnetvalueTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PaymnetvalueTextBox.TabIndex = 8
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "Status", True))
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.TblttpBindingSource, "Lock", True))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {"pending", "paid", "Payable_from"})
        Me.StatusComboBox.Location = New System.Drawing.Point(124, 89)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusComboBox.TabIndex = 10
        '
        'Payment_DateDateTimePicker
        '
        Me.Payment_DateDateTimePicker.Checked = False
        Me.Payment_DateDateTimePicker.CustomFormat = " "
        Me.Payment_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblttpBindingSource, "Payment_Date", True))
        Me.Payment_DateDateTimePicker.Enabled = False
        Me.Payment_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Payment_DateDateTimePicker.Location = New System.Drawing.Point(417, 37)
        Me.Payment_DateDateTimePicker.Name = "Payment_DateDateTimePicker"
        Me.Payment_DateDateTimePicker.ShowCheckBox = True
        Me.Payment_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Payment_DateDateTimePicker.TabIndex = 12
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "Description", True))
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.TblttpBindingSource, "Lock", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(417, 63)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DescriptionTextBox.TabIndex = 14
        '
        'AccountTextBox
        '
        Me.AccountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "Account", True))
        Me.AccountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.TblttpBindingSource, "Lock", True))
        Me.AccountTextBox.Location = New System.Drawing.Point(532, 181)
        Me.AccountTextBox.Name = "AccountTextBox"
        Me.AccountTextBox.Size = New System.Drawing.Size(76, 20)
        Me.AccountTextBox.TabIndex = 16
        Me.AccountTextBox.Visible = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button1.Location = New System.Drawing.Point(124, 221)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 45)
        Me.Button1.TabIndex = 85
        Me.Button1.Text = "Save"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "paymenttype", True))
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Cash", "Bank Transfer", "Check"})
        Me.ComboBox1.Location = New System.Drawing.Point(124, 118)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 87
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "RefNo", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(417, 93)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 88
        '
        'TblttpTableAdapter
        '
        Me.TblttpTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tblttpTableAdapter = Me.TblttpTableAdapter
        Me.TableAdapterManager.tblvendoraccountTableAdapter = Nothing
        Me.TableAdapterManager.tblvendoraccountttpTableAdapter = Nothing
        Me.TableAdapterManager.tblvendorsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button2.Location = New System.Drawing.Point(335, 221)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 45)
        Me.Button2.TabIndex = 90
        Me.Button2.Text = "Cancel"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TtpRemarksTextBox
        '
        Me.TtpRemarksTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblttpBindingSource, "ttpRemarks", True))
        Me.TtpRemarksTextBox.Location = New System.Drawing.Point(124, 156)
        Me.TtpRemarksTextBox.Multiline = True
        Me.TtpRemarksTextBox.Name = "TtpRemarksTextBox"
        Me.TtpRemarksTextBox.Size = New System.Drawing.Size(360, 45)
        Me.TtpRemarksTextBox.TabIndex = 91
        '
        'frm_ttp_edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 298)
        Me.Controls.Add(TtpRemarksLabel)
        Me.Controls.Add(Me.TtpRemarksTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PKTTPTextBox)
        Me.Controls.Add(Me.FK2ContractsTextBox)
        Me.Controls.Add(DuedateLabel)
        Me.Controls.Add(Me.DuedateDateTimePicker)
        Me.Controls.Add(PaymnetvalueLabel)
        Me.Controls.Add(Me.PaymnetvalueTextBox)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.StatusComboBox)
        Me.Controls.Add(Payment_DateLabel)
        Me.Controls.Add(Me.Payment_DateDateTimePicker)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.AccountTextBox)
        Me.Name = "frm_ttp_edit"
        Me.Text = "frm_ttp_edit"
        Me.TopMost = True
        CType(Me.TblttpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents TblttpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblttpTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tblttpTableAdapter
    Friend WithEvents TableAdapterManager As syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PKTTPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FK2ContractsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DuedateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PaymnetvalueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Payment_DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TtpRemarksTextBox As System.Windows.Forms.TextBox
End Class
