''' <summary>
''' Searches tenancy records shown in a grid and jumps from a record to its node in the master
''' form's tree. Loading the form fills the qry_4seach table. The search button turns the chosen
''' field and typed text into a contains filter on the binding source. Double-clicking a grid cell
''' looks up a stored path for that record's key and selects the matching node in
''' frm_masterv1.TreeView1. The public searcher field is 1 only while that selection is being made.
''' </summary>
Public Class frm_search
    ''' <summary>
    ''' Set to 1 during the double-click handler and back to 0 on both its normal and error exits.
    ''' </summary>
    Public searcher As Integer = 0

    ''' <summary>
    ''' Escapes text for a binding-source filter's Like pattern. The characters * % [ ] are wrapped
    ''' in brackets so they match literally, and a quote is doubled so it cannot end the string
    ''' literal. For example, 50%'s becomes 50[%]''s.
    ''' </summary>
    Private Function FilterText(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Each If tests ComboBox1.Text separately, so at most one branch runs. Unknown text leaves the
    ''' old filter in place.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        If ComboBox1.Text = "Unit_name" Then
            ' The stars around the escaped text make a contains match, so 12 gives Flat_Number
            ' Like '*12*'.
            Qry_4seachBindingSource.Filter = "Flat_Number Like '*" + FilterText(TextBox1.Text) + "*'"
            ' The refill reloads rows from the database, and the filter set just above applies to
            ' the new rows.
            Qry_4seachTableAdapter.Fill(SyvatiadbDataSet.qry_4seach)

        End If

        If ComboBox1.Text = "Building_Name" Then
            Qry_4seachBindingSource.Filter = "Property_name Like '*" + FilterText(TextBox1.Text) + "*'"
            Qry_4seachTableAdapter.Fill(SyvatiadbDataSet.qry_4seach)

        End If
        If ComboBox1.Text = "Tenant_name" Then

            Qry_4seachBindingSource.Filter = "Telants_Name Like '*" + FilterText(TextBox1.Text) + "*'"
            Qry_4seachTableAdapter.Fill(SyvatiadbDataSet.qry_4seach)

        End If

        If ComboBox1.Text = "Tenant_ID" Then

            Qry_4seachBindingSource.Filter = "Telants_ID Like '*" + FilterText(TextBox1.Text) + "*'"

        End If

        If ComboBox1.Text = "Tenant_Mobil" Then

            Qry_4seachBindingSource.Filter = "Telants_Mobile Like '*" + FilterText(TextBox1.Text) + "*'"
            Qry_4seachTableAdapter.Fill(SyvatiadbDataSet.qry_4seach)

        End If

        If ComboBox1.Text = "Tenant_Telphone_No." Then

            Qry_4seachBindingSource.Filter = "Tel_Fixed Like '*" + FilterText(TextBox1.Text) + "*'"
            Qry_4seachTableAdapter.Fill(SyvatiadbDataSet.qry_4seach)

        End If

        If ComboBox1.Text = "Contract_No." Then

            Qry_4seachBindingSource.Filter = "Contract_Number Like '*" + FilterText(TextBox1.Text) + "*'"
            Qry_4seachTableAdapter.Fill(SyvatiadbDataSet.qry_4seach)

        End If
    End Sub

    Private Sub frm_search_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Qry_4seachTableAdapter.Fill(SyvatiadbDataSet.qry_4seach)
        treeviewupdate(0, 0)
    End Sub
    ''' <summary>
    ''' Searches depth-first, checking each node before its children. It returns the first node
    ''' whose FullPath equals strText, or Nothing. FullPath joins the texts from root to node with
    ''' the tree's PathSeparator, so strText must be a whole path.
    ''' </summary>
    Private Function FindNode(ByVal tncoll As TreeNodeCollection, ByVal strText As String) As TreeNode
        For Each tnc As TreeNode In tncoll
            If tnc.FullPath = strText Then Return tnc
            Dim tn As TreeNode = FindNode(tnc.Nodes, strText)
            If tn IsNot Nothing Then Return tn
        Next
        Return Nothing
    End Function
    Private Sub Qry_searchDataGridView_CellDoubleClick(sender As System.Object, _
                                e As System.Windows.Forms.DataGridViewCellEventArgs) _
            Handles Qry_searchDataGridView.CellDoubleClick
        searcher = 1

        ' Any error, such as no tree row for the key at Rows(0), jumps to err, which resets
        ' searcher too.
        On Error GoTo err

        Dim dttreeTableAdapter As New syvatiadbDataSetTableAdapters.tbl_treeviewTableAdapter
        Dim treerows
        Dim fullpath = ""
        Dim key As String

        ' Only these five columns lead to a lookup. Any other column leaves fullpath empty.
        Select Case Qry_searchDataGridView.Columns(e.ColumnIndex).Name

            Case "CompanynameDataGridViewTextBoxColumn"
                ' Each case reads its key from a fixed cell index, so reordering the grid's
                ' columns changes which value is used as the key.
                key = Qry_searchDataGridView.Rows(e.RowIndex).Cells(2).Value
                treerows = dttreeTableAdapter.GetDataBykey("Company", key)

                ' The first matching tree row's level value is used as the node's full path.
                fullpath = treerows.Rows(0).Item("level")

            Case "PropertynameDataGridViewTextBoxColumn"
                key = Qry_searchDataGridView.Rows(e.RowIndex).Cells(11).Value
                treerows = dttreeTableAdapter.GetDataBykey("Building", key)

                fullpath = treerows.Rows(0).Item("level")

            Case "FlatNumberDataGridViewTextBoxColumn"
                key = Qry_searchDataGridView.Rows(e.RowIndex).Cells(9).Value
                treerows = dttreeTableAdapter.GetDataBykey("unit", key)

                fullpath = treerows.Rows(0).Item("level")

            Case "ContractNumberDataGridViewTextBoxColumn"
                key = Qry_searchDataGridView.Rows(e.RowIndex).Cells(0).Value
                treerows = dttreeTableAdapter.GetDataBykey("Contract", key)

                fullpath = treerows.Rows(0).Item("level")

            Case "TelantsNameDataGridViewTextBoxColumn"
                key = Qry_searchDataGridView.Rows(e.RowIndex).Cells(1).Value
                treerows = dttreeTableAdapter.GetDataBykey("tenant", key)

                fullpath = treerows.Rows(0).Item("level")

        End Select
        searcher = 1

        Dim thisNode = FindNode(frm_masterv1.TreeView1.Nodes, fullpath)

        ' Clearing first makes the next assignment a change even when the same node is already
        ' selected. A column with no node leaves the selection as it is.
        If thisNode IsNot Nothing Then
            frm_masterv1.TreeView1.SelectedNode = Nothing
            frm_masterv1.TreeView1.SelectedNode = thisNode
        End If

        ' The normal path also falls through to err, so searcher is reset again there.
        searcher = 0

err:
        searcher = 0
    End Sub

End Class
