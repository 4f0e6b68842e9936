<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_rpt_v_voucher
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
        Me.QryvendorvoucherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.QryvendorvoucherTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.QryvendorvoucherTableAdapter()
        CType(Me.QryvendorvoucherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QryvendorvoucherBindingSource
        '
        Me.QryvendorvoucherBindingSource.DataMember = "Qryvendorvoucher"
        Me.QryvendorvoucherBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.QryvendorvoucherBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(621, 334)
        Me.ReportViewer1.TabIndex = 0
        '
        'QryvendorvoucherTableAdapter
        '
        Me.QryvendorvoucherTableAdapter.ClearBeforeFill = True
        '
        'frm_rpt_v_voucher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 334)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frm_rpt_v_voucher"
        Me.Text = "Vendor voucher"
        CType(Me.QryvendorvoucherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents QryvendorvoucherBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents QryvendorvoucherTableAdapter As syvatia.syvatiadbDataSetTableAdapters.QryvendorvoucherTableAdapter
End Class
