Public Class Frm_Lookup

    ''' <summary>Before a save: each bound control's value goes to its row, as on .NET (MonoBindings).</summary>
    Public Shadows Function Validate() As Boolean
        WriteValues(Me)
        Return True
    End Function

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        FixBindings(Me)
        MyBase.OnLoad(e)
    End Sub

    Private Sub Frm_Lookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tbllookup1TableAdapter.Fill(Me.SyvatiadbDataSet.tbllookup1)
        Me.TbllookupTableAdapter.Fill(Me.SyvatiadbDataSet.tbllookup)

    End Sub

    Private Sub Tbllookup1ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbllookup1ComboBox.SelectedIndexChanged
        ' Replaces the designer filter covering both categories, so the grid shows only the chosen
        ' category.
        Me.TbllookupBindingSource.Filter = "category= '" & Tbllookup1ComboBox.Text & "'"
    End Sub

    Private Sub TbllookupBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbllookupBindingNavigatorSaveItem.Click
        ' Validate and EndEdit put the grid's last edit, a new item too, into its row.
        ' Saves only tbllookup; tbllookup1 only feeds the filter list.
        Me.Validate()
        Me.TbllookupBindingSource.EndEdit()
        Me.TbllookupTableAdapter.Update(Me.SyvatiadbDataSet.tbllookup)
    End Sub
End Class
