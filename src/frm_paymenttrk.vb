Public Class frm_paymenttrk
    Public arr(4, 10000) As String
    Private Sub Tbl_paymenttrackBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frm_paymenttrk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Payment_TrkTableAdapter.Fill(SyvatiadbDataSet.payment_Trk)
        App_classes.treeviewupdatepayment()
    End Sub

    Private Sub TreeView1_AfterCollapse(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterCollapse
        ' Node Name is parsed as an integer and, with the node Level, indexes arr, so the key must
        ' fall within 0 to 10000, as in the main window. A non-numeric Name throws.
        If ClearingNodes() Then Exit Sub
        arr(e.Node.Level, CInt(e.Node.Name)) = "No"
    End Sub

    Private Sub TreeView1_AfterExpand(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterExpand
        arr(e.Node.Level, CInt(e.Node.Name)) = "Yes"
    End Sub

    Private Sub TreeView1_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        Select Case e.Node.Tag
            Case "building"
                ' Node Name is inserted directly as the numeric key in the filter. Tags not listed
                ' here leave the current filter unchanged.
                Me.Payment_TrkBindingSource.Filter = "Cost_Center_ID = " & e.Node.Name
            Case "company"
                Me.Payment_TrkBindingSource.Filter = "fkcompany = " & e.Node.Name
            Case "unit"
                Me.Payment_TrkBindingSource.Filter = "Subcost_center = " & e.Node.Name
            Case "contract"
                Me.Payment_TrkBindingSource.Filter = "contractID = " & e.Node.Name

        End Select
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For Each row In Payment_TrkDataGridView.SelectedRows
            ' Each selected row is deleted by its hidden pkrep key, one adapter call per row. The
            ' payments and the tree are reloaded afterwards.
            Dim deleterep As Integer = row.cells("pkrep").value
            Dim paymentadapter As New syvatiadbDataSetTableAdapters.tbl_paymenttrackTableAdapter()
            paymentadapter.Delete(deleterep)

        Next
        Payment_TrkTableAdapter.Fill(SyvatiadbDataSet.payment_Trk)
        App_classes.treeviewupdatepayment()
    End Sub
End Class
