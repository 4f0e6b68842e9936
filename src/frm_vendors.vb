''' <summary>
''' Shows vendors as a flat list of tree nodes and, for the vendor selected, its detail record, its
''' Vendords rows and its attached files, all by filtering binding sources on the node's key. Load
''' fills the dataset tables and builds the tree, selecting a node refills and refilters, the
''' Tbl_contract save item writes the dataset and rebuilds the tree, and Button3 rebuilds it by
''' vendor type. Double-clicking a Vendords row opens frm_Edit_ttp_vendor, and when this form
''' regains focus with that form's Runform at 1, Vendords is refilled for its vendorkey. Button2
''' copies a file into fil_img and records it, and Button1 opens a voucher report filtered to the
''' selected Vendords rows.
''' </summary>
Public Class frm_vendors
    ''' <summary>
    ''' Set by the Vendords double-click: 0 for the placeholder row, otherwise the
    ''' Pk2vendoraccountttp of the row double-clicked.
    ''' </summary>
    Public workorderkey As Integer

    ''' <summary>Before a save: each bound control's value goes to its row, as on .NET (MonoBindings).</summary>
    Public Shadows Function Validate() As Boolean
        ' Me.Validate() in the save handler reaches this method because Me is typed as this class;
        ' a call through a Form reference reaches the base Validate instead. The result is always
        ' True.
        WriteValues(Me)
        Return True
    End Function

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Runs before MyBase.OnLoad raises Load, so FixBindings(Me) is done before
        ' frm_vendors_Load fills the tables.
        FixBindings(Me)
        MyBase.OnLoad(e)
    End Sub
    Private Sub frm_vendors_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' Runform is reset to 0 below, so each time it is set to 1 the refill happens once.
        If frm_Edit_ttp_vendor.Runform = 1 Then
            VendordsTableAdapter.Fill(SyvatiadbDataSet.Vendords)
            ' This filter uses the edit form's vendorkey, not the tree selection.
            VendordsBindingSource.Filter = "VendorID = " & frm_Edit_ttp_vendor.vendorkey
            frm_Edit_ttp_vendor.Runform = 0
        End If
    End Sub
    Private Sub frm_vendors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbllookupTableAdapter.Fill(Me.SyvatiadbDataSet.tbllookup)
        Me.Tblfile_fileTableAdapter.Fill(Me.SyvatiadbDataSet.tblfile_file)
        Me.VendordsTableAdapter.Fill(Me.SyvatiadbDataSet.Vendords)
        Me.TblvendorsTableAdapter.Fill(Me.SyvatiadbDataSet.tblvendors)
        Dim vendoradapter As New syvatiadbDataSetTableAdapters.tblvendorsTableAdapter
        Dim vendors As syvatiadbDataSet.tblvendorsDataTable
        vendors = vendoradapter.GetData
        ' One root node per vendor: its text is Vendorname, its Name is the Pk_tblvendors key that
        ' AfterSelect puts into its filters, and its Tag is "vendor". Both save handlers and
        ' Button3 repeat this loop.
        For rowcounter As Integer = 0 To vendors.Rows.Count - 1
            Dim Nd As TreeNode
            Nd = New TreeNode(vendors.Rows(rowcounter).Item("Vendorname"))
            Nd.Tag = "vendor"
            Nd.Name = vendors.Rows(rowcounter).Item("Pk_tblvendors")
            TreeView1.Nodes.Add(Nd)
        Next
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Exits when ClearingNodes() returns True, so no filter is built in that case.
        If ClearingNodes() Then Exit Sub
        Me.TblvendorsTableAdapter.Fill(Me.SyvatiadbDataSet.tblvendors)
        ' The node Name is the vendor key, so for a node named 7 the filters read "Pk_tblvendors =
        ' 7", "VendorID = 7" and "fk2key = 7 And file_kind ='vendors'". tblfile_file is only
        ' refiltered here, not refilled.
        Me.TblvendorsBindingSource.Filter = "Pk_tblvendors = " & Me.TreeView1.SelectedNode.Name
        Me.VendordsTableAdapter.Fill(Me.SyvatiadbDataSet.Vendords)
        Me.VendordsBindingSource.Filter = "VendorID = " & Me.TreeView1.SelectedNode.Name
        Me.Tblfile_fileBindingSource.Filter = "fk2key = " & TreeView1.SelectedNode.Name _
            & " And  file_kind ='vendors'"
    End Sub

    ''' <summary>
    ''' Has no Handles clause. It writes the dataset and rebuilds the tree as the Tbl_contract save
    ''' item does, but without Validate or EndEdit first.
    ''' </summary>
    Private Sub TblvendorsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)
        Dim vendoradapter As New syvatiadbDataSetTableAdapters.tblvendorsTableAdapter
        Dim vendors As syvatiadbDataSet.tblvendorsDataTable
        vendors = vendoradapter.GetData
        Me.TreeView1.Nodes.Clear()
        For rowcounter As Integer = 0 To vendors.Rows.Count - 1
            Dim Nd As TreeNode
            Nd = New TreeNode(vendors.Rows(rowcounter).Item("Vendorname"))
            Nd.Tag = "vendor"
            Nd.Name = vendors.Rows(rowcounter).Item("Pk_tblvendors")
            TreeView1.Nodes.Add(Nd)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' No event reaches this handler (Button1_Click_1 handles Button1); there is no frm_Action_type.
        'frm_Action_type.MdiParent = frm_masterv1
        'frm_Action_type.Show()
    End Sub

    Private Sub TblvendoraccountttpDataRepeater_CurrentItemIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TblvendorsBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblvendorsBindingNavigatorSaveItem.Click
    End Sub


    Private Sub VendordsDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendordsDataGridView.CellDoubleClick
        ' The placeholder row opens the edit form in add mode. A real row puts its hidden key into
        ' workorderkey. A double-click on a header opens nothing.
        If e.RowIndex < 0 Then Exit Sub
        If VendordsDataGridView.CurrentRow.IsNewRow Then
            ' No key of an order opened before: the edit form shows the new order alone.
            Me.workorderkey = 0
            frm_Edit_ttp_vendor.form2status = "Add_new"
            frm_Edit_ttp_vendor.Show()
            frm_Edit_ttp_vendor.TblvendoraccountttpBindingSource.AddNew()
        Else
            Me.workorderkey = Me.VendordsDataGridView.Rows(e.RowIndex).Cells("Pk2vendoraccountttp").Value
            frm_Edit_ttp_vendor.Show()
        End If
        ' Runs in both branches: the edit form's vendor label gets the key shown in this form's
        ' Pk_tblvendorsTextBox.
        frm_Edit_ttp_vendor.VendorIDLabel1.Text = Me.Pk_tblvendorsTextBox.Text
    End Sub

    Private Sub frm_vendors_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Shown fires after Load, so both tables are read a second time once the form is visible.
        Me.TblvendorsTableAdapter.Fill(Me.SyvatiadbDataSet.tblvendors)
        Me.VendordsTableAdapter.Fill(Me.SyvatiadbDataSet.Vendords)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim fid As New OpenFileDialog
        fid.InitialDirectory = "C:\My Documents" '<----- starting folder visible 
        ' RestoreDirectory puts the process's current directory back when the dialog closes.
        ' GetCurrentDirectory below then returns the folder from before browsing, which is the one
        ' the stored relative path resolves against.
        fid.RestoreDirectory = True
        If fid.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim fpath As String = fid.FileName
        Dim fname As String = fid.SafeFileName
        Dim curr_dir As String
        ' The file is copied into fil_img under this directory, which must already exist.
        curr_dir = System.IO.Directory.GetCurrentDirectory()
        'copy file to filder
        FileCopy(fpath, curr_dir & "/fil_img/" & fname)
        'write file into file database
        Dim vendorrow As syvatiadbDataSet.tblvendorsRow
        Dim fileadapter As New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter
        ' Current is the vendor row the binding source shows, which AfterSelect filtered to the
        ' selected node.
        vendorrow = CType(TblvendorsBindingSource.Current, DataRowView).Row
        Dim FK1key As Object = vendorrow.pk_tblvendors
        ' A negative key marks a vendor row not yet written to the database: its files are added
        ' once it is saved.
        If vendorrow.pk_tblvendors < 0 Then
            MsgBox("Save the vendor before adding its files")
            Exit Sub
        End If
        ' The path is stored relative to the current directory, as .\fil_img\ plus the file name,
        ' together with "vendors" and the vendor key.
        fileadapter.Insert("files", 0, ".\fil_img\" & fname, "", "vendors", FK1key)

        ' Refilling shows the new row through the file filter AfterSelect already set.
        Me.Tblfile_fileTableAdapter.Fill(Me.SyvatiadbDataSet.tblfile_file)
    End Sub

    Private Sub Tblfile_fileDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Tblfile_fileDataGridView.CellContentClick
        Dim s As String
        ' Cells(0) is the Address column, where Button2 records the path (location stays empty).
        ' A relative path there resolves against the current directory, so it must match the one
        ' used when the file was added.
        s = Tblfile_fileDataGridView.Rows(e.RowIndex).Cells(0).Value
        ' Process.Start opens the path with the program associated with its file type.
        Process.Start(s)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim filter As String = ""
        Dim i As Integer = 0
        ' Cells(0) is the hidden Pk2vendoraccountttp column, the first one added to the grid. With
        ' no rows selected, filter stays empty and the report's filter is cleared.
        For Each row As System.Windows.Forms.DataGridViewRow In Me.VendordsDataGridView.SelectedRows
            ' With keys 5 and 9 selected, the first row gives " Pk2vendoraccountttp=5" and each
            ' later row appends an Or clause for its own key.
            If i = 0 Then
                filter = " Pk2vendoraccountttp=" & row.Cells(0).Value
            Else
                filter = filter & "Or Pk2vendoraccountttp=" & row.Cells(0).Value
            End If
            i = i + 1
        Next
        ' The filter is set on the report form's default instance before Show.
        frm_rpt_v_voucher.QryvendorvoucherBindingSource.Filter = filter
        frm_rpt_v_voucher.MdiParent = frm_masterv1
        frm_rpt_v_voucher.WindowState = FormWindowState.Maximized
        frm_rpt_v_voucher.Show()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim vendoradapter As New syvatiadbDataSetTableAdapters.tblvendorsTableAdapter
        ' vendors has no declared type, so the Rows calls below are late-bound.
        Dim vendors
        ' "All" loads every vendor. Any other choice passes ComboBox1.SelectedValue to
        ' GetDataBytype.
        If ComboBox1.Text = "All" Then
            vendors = vendoradapter.GetData()
        Else
            vendors = vendoradapter.GetDataBytype(ComboBox1.SelectedValue)
        End If
        Me.TreeView1.Nodes.Clear()
        For rowcounter = 0 To vendors.Rows.Count - 1
            Dim NewNode As TreeNode
            NewNode = New TreeNode(vendors.Rows(rowcounter).Item("Vendorname"))
            NewNode.Tag = "vendor"
            NewNode.Name = vendors.Rows(rowcounter).Item("Pk_tblvendors")
            TreeView1.Nodes.Add(NewNode)
        Next
    End Sub

    Private Sub Tbl_contractBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Tbl_contractBindingNavigatorSaveItem.Click
        ' Order matters: Validate pushes control values into their rows, EndEdit commits the
        ' pending edit on the vendor row, and only then does UpdateAll write the dataset.
        Me.Validate()
        TblvendorsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)
        Dim vendoradapter As New syvatiadbDataSetTableAdapters.tblvendorsTableAdapter
        Dim vendors As syvatiadbDataSet.tblvendorsDataTable
        ' Rebuilding from a fresh database query makes the tree list newly saved vendors under
        ' their stored keys.
        vendors = vendoradapter.GetData
        Me.TreeView1.Nodes.Clear()
        For rowcounter As Integer = 0 To vendors.Rows.Count - 1
            Dim Nd As TreeNode
            Nd = New TreeNode(vendors.Rows(rowcounter).Item("Vendorname"))
            Nd.Tag = "vendor"
            Nd.Name = vendors.Rows(rowcounter).Item("Pk_tblvendors")
            TreeView1.Nodes.Add(Nd)
        Next
    End Sub

End Class
