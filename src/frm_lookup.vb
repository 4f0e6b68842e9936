Public Class Frm_Lookup

    Private Sub Frm_Lookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono a fill or a new filter moves the grid's current cell onto its new-item row,
        ' which adds a blank row and hides the others: that row is off meanwhile.
        Me.TbllookupDataGridView.AllowUserToAddRows = False
        Me.Tbllookup1TableAdapter.Fill(Me.SyvatiadbDataSet.tbllookup1)
        Me.TbllookupTableAdapter.Fill(Me.SyvatiadbDataSet.tbllookup)
        Me.TbllookupDataGridView.AllowUserToAddRows = True

    End Sub

    Private Sub Tbllookup1ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbllookup1ComboBox.SelectedIndexChanged
        ' Replaces the designer filter covering both categories, so the grid shows only the chosen
        ' category.
        Dim adding As Boolean = Me.TbllookupDataGridView.AllowUserToAddRows
        Me.TbllookupDataGridView.AllowUserToAddRows = False
        Me.TbllookupBindingSource.Filter = "category= '" & Tbllookup1ComboBox.Text & "'"
        Me.TbllookupDataGridView.AllowUserToAddRows = adding
    End Sub

    Private Sub TbllookupBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbllookupBindingNavigatorSaveItem.Click
        ' ValidateChildren and EndEdit push the grid's pending edit into the row, or the last typed
        ' value is not saved. Saves only tbllookup; tbllookup1 only feeds the filter list.
        Me.ValidateChildren()
        Me.TbllookupBindingSource.EndEdit()
        ' Mono's grid also adds blank rows as it steps onto its new-item row: they are dropped.
        For Each blank As DataRow In Me.SyvatiadbDataSet.tbllookup.Select("Lookupitem IS NULL AND category IS NULL AND Tag IS NULL", "", DataViewRowState.Added)
            blank.RejectChanges()
        Next
        Me.TbllookupTableAdapter.Update(Me.SyvatiadbDataSet.tbllookup)
    End Sub
End Class
