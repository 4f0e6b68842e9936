''' <summary>
''' Checks the main window against the two seeded companies. Its tree must leave out closed
''' contracts and their tenants, store as many tbl_treeview rows as it has nodes, and keep each
''' node's expand state when App_classes.treeviewupdate rebuilds it. Selecting a node must turn it
''' into the last selected building, unit and contract keys. Each test shows the program's default
''' main window, so its Load builds the tree before any check, and its own TestDb closes the forms
''' and database afterwards. A last test reads the current user from tbl_sec_users.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly db As New TestDb

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    ''' <summary>
    ''' Walks the tree depth first, each parent before its children, so the list holds every level
    ''' for the comparison with tbl_treeview.
    ''' </summary>
    Private Shared Function AllNodes(nodes As TreeNodeCollection) As List(Of TreeNode)
        Dim found As New List(Of TreeNode)
        For Each node As TreeNode In nodes
            found.Add(node)
            found.AddRange(AllNodes(node.Nodes))
        Next
        Return found
    End Function

    <Fact>
    Public Sub Start_shows_the_tree_without_closed_contracts_and_saves_one_path_a_node()
        db.SeedTwoCompanies()
        Dim main = TestDb.Forms.frm_masterv1
        TestDb.Show(main)

        Assert.True(main.IsMdiContainer)
        Dim tree = main.TreeView1
        Assert.Equal({"Alpha", "Beta"}, tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Assert.Equal("A1 Occupied", tree.Nodes(0).Nodes(0).Nodes(0).Text)
        ' Under unit A1 hang contract C-1 and then tenant John, so the levels run company,
        ' building, unit, contract, tenant.
        Assert.Equal("John", tree.Nodes(0).Nodes(0).Nodes(0).Nodes(0).Nodes(0).Text)
        ' Unit A2's only contract, C-3, has Status 2 rather than the 9 of the open ones, so the
        ' unit gets no child.
        Assert.Equal(0, tree.Nodes(0).Nodes(0).Nodes(1).Nodes.Count)
        Assert.Equal("Mary", tree.Nodes(1).Nodes(0).Nodes(0).Nodes(0).Nodes(0).Text)
        Dim nodes = AllNodes(tree.Nodes)
        Assert.DoesNotContain(nodes, Function(n) n.Text = "C-3" OrElse n.Text = "Gone")
        Assert.Equal(CLng(nodes.Count), db.Scalar("SELECT COUNT(*) FROM tbl_treeview"))
        ' The stored level of contract 2 is its path from the company down, joined by backslashes.
        Assert.Equal("Beta\Block\B1 Occupied\C-2", New syvatiadbDataSetTableAdapters.tbl_treeviewTableAdapter().GetDataBykey("Contract", "2").Rows(0)("level"))
    End Sub

    <Fact>
    Public Sub Expand_state_is_kept_and_restored_when_the_tree_is_rebuilt()
        db.SeedTwoCompanies()
        Dim main = TestDb.Forms.frm_masterv1
        TestDb.Show(main)
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(0)
        main.TreeView1.Nodes(1).Expand()
        main.TreeView1.Nodes(1).Nodes(0).Expand()
        main.TreeView1.Nodes(0).Expand()
        main.TreeView1.Nodes(0).Collapse()
        ' The checks read arr by level and key: (1, 2) is building Block, left expanded, and (0,
        ' 1) is company Alpha, expanded and collapsed again.
        Assert.Equal("Yes", main.arr(1, 2))
        Assert.Equal("No", main.arr(0, 1))

        App_classes.treeviewupdate(0, 0)

        Assert.False(main.TreeView1.Nodes(0).IsExpanded)
        Assert.True(main.TreeView1.Nodes(1).IsExpanded)
        Assert.True(main.TreeView1.Nodes(1).Nodes(0).IsExpanded)
        Assert.False(main.TreeView1.Nodes(1).Nodes(0).Nodes(0).IsExpanded)
    End Sub

    <Fact>
    Public Sub Selecting_a_tenant_takes_its_contract_unit_and_building()
        db.SeedTwoCompanies()
        Dim main = TestDb.Forms.frm_masterv1
        TestDb.Show(main)
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(1).Nodes(0).Nodes(0).Nodes(0).Nodes(0)
        Assert.Equal({"2", "3", "2"}, {main.last_select_building, main.last_select_Unit, main.last_select_contract})
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(0).Nodes(0)
        ' A building node sets the building key, clears the unit to Nothing and puts the contract
        ' back to "0".
        Assert.Equal({"1", Nothing, "0"}, {main.last_select_building, main.last_select_Unit, main.last_select_contract})
    End Sub

    <Fact>
    Public Sub Getcurrent_app_usr_returns_the_user_flagged_yes()
        db.Execute("INSERT INTO tbl_sec_users VALUES (?, ?, ?, ?, ?), (?, ?, ?, ?, ?)", 1, "ann", "Ann", "Lee", "No", 2, "bob", "Bob", Nothing, "Yes")
        Dim user = App_classes.getcurrent_app_usr()
        ' Bob's NULL last name comes back as an empty string, and his key comes back as text.
        Assert.Equal({"bob", "Bob", "", "2"}, {user.user_name, user.frst_name, user.last_name, user.fkuser})
    End Sub
End Class
