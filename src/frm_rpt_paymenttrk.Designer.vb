<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_rpt_paymenttrk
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.qry_fpositionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.Payment_TrkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Payment_TrkTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.payment_TrkTableAdapter()
        Me.Duereport = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrackingduesTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.TrackingduesTableAdapter()
        Me.qry_fpositionTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.qry_fpositionTableAdapter()
        Me.Expenses_accureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Expenses_accureTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.expenses_accureTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.qry_fpositionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Payment_TrkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Duereport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Expenses_accureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(168, 723)
        Me.TreeView1.TabIndex = 0
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.qry_fpositionBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.rpt_f_postion.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(983, 536)
        Me.ReportViewer1.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ReportViewer1)
        Me.Panel1.Location = New System.Drawing.Point(196, 85)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(983, 536)
        Me.Panel1.TabIndex = 5
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(1068, 13)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox1.TabIndex = 20
        Me.CheckBox1.Text = "كل الوقت"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1003, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "End date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1003, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Start date"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = " "
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(782, 39)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 17
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = " "
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(782, 13)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 16
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(687, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Run Report"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Payment_Tracking_Report", "Payment_entitlements", "Financial_position", "Summary_Financial_position", "Revenue acurred", "Expenses acurred"})
        Me.ComboBox1.Location = New System.Drawing.Point(229, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(443, 21)
        Me.ComboBox1.TabIndex = 22
        Me.ComboBox1.Text = "Financial_position"
        '
        'qry_fpositionBindingSource
        '
        Me.qry_fpositionBindingSource.DataMember = "qry_fposition"
        Me.qry_fpositionBindingSource.DataSource = Me.SyvatiadbDataSet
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
        'Duereport
        '
        Me.Duereport.DataMember = "Trackingdues"
        Me.Duereport.DataSource = Me.SyvatiadbDataSet
        Me.Duereport.Filter = ""
        '
        'TrackingduesTableAdapter
        '
        Me.TrackingduesTableAdapter.ClearBeforeFill = True
        '
        'qry_fpositionTableAdapter
        '
        Me.qry_fpositionTableAdapter.ClearBeforeFill = True
        '
        'Expenses_accureBindingSource
        '
        Me.Expenses_accureBindingSource.DataMember = "expenses_accure"
        Me.Expenses_accureBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'Expenses_accureTableAdapter
        '
        Me.Expenses_accureTableAdapter.ClearBeforeFill = True
        '
        'frm_rpt_paymenttrk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1191, 723)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TreeView1)
        Me.Name = "frm_rpt_paymenttrk"
        Me.Text = "Report Generator"
        Me.Panel1.ResumeLayout(False)
        CType(Me.qry_fpositionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Payment_TrkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Duereport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Expenses_accureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents Payment_TrkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Payment_TrkTableAdapter As syvatia.syvatiadbDataSetTableAdapters.payment_TrkTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Duereport As System.Windows.Forms.BindingSource
    Friend WithEvents TrackingduesTableAdapter As syvatia.syvatiadbDataSetTableAdapters.TrackingduesTableAdapter
    Friend WithEvents qry_fpositionTableAdapter As syvatia.syvatiadbDataSetTableAdapters.qry_fpositionTableAdapter
    Friend WithEvents qry_fpositionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Expenses_accureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Expenses_accureTableAdapter As syvatia.syvatiadbDataSetTableAdapters.expenses_accureTableAdapter
End Class
