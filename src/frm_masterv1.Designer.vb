<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_masterv1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PaymentTrackingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LookupListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TenantDuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TenantDueDatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinancialPositionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryFinancialPositionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VendorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuildingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompaniesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaymentTrackingToolStripMenuItem, Me.ReportGeneratorToolStripMenuItem, Me.LookupListsToolStripMenuItem, Me.SearchToolStripMenuItem, Me.UnitsToolStripMenuItem, Me.TenantDuesToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.VendorsToolStripMenuItem, Me.BuildingsToolStripMenuItem, Me.CompaniesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'PaymentTrackingToolStripMenuItem
        '
        Me.PaymentTrackingToolStripMenuItem.Name = "PaymentTrackingToolStripMenuItem"
        Me.PaymentTrackingToolStripMenuItem.Text = "Payment tracking"
        '
        'ReportGeneratorToolStripMenuItem
        '
        Me.ReportGeneratorToolStripMenuItem.Name = "ReportGeneratorToolStripMenuItem"
        Me.ReportGeneratorToolStripMenuItem.Text = "Report generator"
        '
        'LookupListsToolStripMenuItem
        '
        Me.LookupListsToolStripMenuItem.Name = "LookupListsToolStripMenuItem"
        Me.LookupListsToolStripMenuItem.Text = "Lookup lists"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Text = "Search"
        '
        'UnitsToolStripMenuItem
        '
        Me.UnitsToolStripMenuItem.Name = "UnitsToolStripMenuItem"
        Me.UnitsToolStripMenuItem.Text = "Units"
        '
        'TenantDuesToolStripMenuItem
        '
        Me.TenantDuesToolStripMenuItem.Name = "TenantDuesToolStripMenuItem"
        Me.TenantDuesToolStripMenuItem.Text = "Tenant dues"
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TenantDueDatesToolStripMenuItem, Me.FinancialPositionToolStripMenuItem, Me.SummaryFinancialPositionToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'TenantDueDatesToolStripMenuItem
        '
        Me.TenantDueDatesToolStripMenuItem.Name = "TenantDueDatesToolStripMenuItem"
        Me.TenantDueDatesToolStripMenuItem.Tag = "rpt_track"
        Me.TenantDueDatesToolStripMenuItem.Text = "Tenant due dates"
        '
        'FinancialPositionToolStripMenuItem
        '
        Me.FinancialPositionToolStripMenuItem.Name = "FinancialPositionToolStripMenuItem"
        Me.FinancialPositionToolStripMenuItem.Tag = "rpt_fposition"
        Me.FinancialPositionToolStripMenuItem.Text = "Financial position"
        '
        'SummaryFinancialPositionToolStripMenuItem
        '
        Me.SummaryFinancialPositionToolStripMenuItem.Name = "SummaryFinancialPositionToolStripMenuItem"
        Me.SummaryFinancialPositionToolStripMenuItem.Tag = "Srpt_fposition"
        Me.SummaryFinancialPositionToolStripMenuItem.Text = "Summary financial position"
        '
        'VendorsToolStripMenuItem
        '
        Me.VendorsToolStripMenuItem.Name = "VendorsToolStripMenuItem"
        Me.VendorsToolStripMenuItem.Text = "Vendors"
        '
        'BuildingsToolStripMenuItem
        '
        Me.BuildingsToolStripMenuItem.Name = "BuildingsToolStripMenuItem"
        Me.BuildingsToolStripMenuItem.Text = "Buildings"
        '
        'CompaniesToolStripMenuItem
        '
        Me.CompaniesToolStripMenuItem.Name = "CompaniesToolStripMenuItem"
        Me.CompaniesToolStripMenuItem.Text = "Companies"
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(0, 24)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(260, 737)
        Me.TreeView1.TabIndex = 1
        '
        'frm_masterv1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_masterv1"
        Me.Text = "syvatia"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PaymentTrackingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportGeneratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LookupListsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenantDuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TenantDueDatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinancialPositionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SummaryFinancialPositionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VendorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompaniesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
End Class
