''' <summary>
''' The main window: the MDI parent of every screen, with the tree of companies, buildings,
''' units, open contracts and tenants.
''' </summary>
Public Class frm_masterv1
    ''' <summary>Expand state, "Yes" or "No", indexed by node level and node Name (the key).</summary>
    Public arr(4, 10000) As String
    Public Reportname As String
    Public last_select_building As String
    Public last_select_Unit As String
    Public last_select_contract As String = "0"

    Private Sub frm_masterv1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        treeviewupdate(0, 0)
    End Sub

    Private Sub TreeView1_AfterCollapse(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterCollapse
        If ClearingNodes() Then Exit Sub
        arr(e.Node.Level, CInt(e.Node.Name)) = "No"
    End Sub

    Private Sub TreeView1_AfterExpand(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterExpand
        arr(e.Node.Level, CInt(e.Node.Name)) = "Yes"
    End Sub

    ''' <summary>Takes the building, unit and contract from the selected node and its parents.</summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        last_select_building = Nothing
        last_select_Unit = Nothing
        last_select_contract = "0"
        Dim node As TreeNode = e.Node
        Do While node IsNot Nothing
            Select Case node.Tag
                Case "building"
                    last_select_building = node.Name
                Case "unit"
                    last_select_Unit = node.Name
                Case "contract"
                    last_select_contract = node.Name
            End Select
            node = node.Parent
        Loop
    End Sub

    Private Sub ShowChild(child As Form)
        child.MdiParent = Me
        child.Show()
        child.Activate()
    End Sub

    Private Sub PaymentTrackingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentTrackingToolStripMenuItem.Click
        ShowChild(frm_paymenttrk)
    End Sub

    Private Sub ReportGeneratorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportGeneratorToolStripMenuItem.Click
        ShowChild(frm_rpt_paymenttrk)
    End Sub

    Private Sub LookupListsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LookupListsToolStripMenuItem.Click
        ShowChild(Frm_Lookup)
    End Sub

    Private Sub SearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchToolStripMenuItem.Click
        ShowChild(frm_search)
    End Sub

    ''' <summary>Opens the unit picked in the tree; an open one is closed first, as its Load reads Units_filter.</summary>
    Private Sub UnitsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnitsToolStripMenuItem.Click
        frm_Units.Close()
        frm_Units.Units_filter = CInt(last_select_Unit)
        ShowChild(frm_Units)
    End Sub

    Private Sub TenantDuesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TenantDuesToolStripMenuItem.Click
        ShowChild(tenant_dues)
    End Sub

    ''' <summary>Opens the report filters for the report in the item's Tag; an open one is closed first, as its Load reads Reportname.</summary>
    Private Sub ReportFilters_Click(sender As Object, e As EventArgs) Handles TenantDueDatesToolStripMenuItem.Click, FinancialPositionToolStripMenuItem.Click, SummaryFinancialPositionToolStripMenuItem.Click
        Reportname = sender.Tag
        frm_rpt_filters.Close()
        ShowChild(frm_rpt_filters)
    End Sub

    Private Sub VendorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VendorsToolStripMenuItem.Click
        ShowChild(frm_vendors)
    End Sub

    ''' <summary>Opens the building screen on the building, unit and contract picked in the tree.</summary>
    Private Sub BuildingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BuildingsToolStripMenuItem.Click
        ShowChild(frm_building)
        frm_building.showselected()
    End Sub

    Private Sub TreeView1_NodeMouseDoubleClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseDoubleClick
        TreeView1.SelectedNode = e.Node
        BuildingsToolStripMenuItem.PerformClick()
    End Sub

    Private Sub CompaniesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompaniesToolStripMenuItem.Click
        ShowChild(frm_company_info)
    End Sub
End Class
