<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_rpt_track_due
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.TrackingduesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.syvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TrackingduesTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.TrackingduesTableAdapter()
        CType(Me.TrackingduesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.syvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TrackingduesBindingSource
        '
        Me.TrackingduesBindingSource.DataMember = "Trackingdues"
        Me.TrackingduesBindingSource.DataSource = Me.syvatiadbDataSet
        '
        'syvatiadbDataSet
        '
        Me.syvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.syvatiadbDataSet.EnforceConstraints = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.TrackingduesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.rpt_tracking_dues_c.rdlc"
        Me.ReportViewer1.Name = "ReportViewer1"
        '
        'frm_rpt_track_due
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 334)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frm_rpt_track_due"
        Me.Text = "frm_rpt_track_due"
        CType(Me.TrackingduesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.syvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TrackingduesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents syvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents TrackingduesTableAdapter As syvatia.syvatiadbDataSetTableAdapters.TrackingduesTableAdapter
End Class
