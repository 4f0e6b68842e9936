''' <summary>
''' Four xUnit test classes drive the program's WinForms screens against a fresh TestDb. xUnit
''' builds a new class instance per test, so each test starts from the rows its constructor seeds
''' and ends with Dispose. Each test opens screens through TestDb.Forms and TestDb.Show and acts as
''' a user would: it focuses controls, sets selections, types into grid editors, presses keys and
''' clicks buttons. It then checks both what the bound sources and grids show and what db.Scalar
''' reads back from the tables. Where no control raises an event handler, the test calls that
''' private handler by reflection.
''' </summary>
Public Class LookupTests
    Implements IDisposable

    Private ReadOnly db As New TestDb

    Public Sub New()
        ' Two items go under Action_Subtype (keys 60, 61) and one under Vendortype (key 70); later
        ' tests find only the rows they add by asking for keys above 70.
        db.Execute("INSERT INTO tbllookup (PKLookup, Lookupitem, category) VALUES (?, ?, ?), (?, ?, ?), (?, ?, ?)",
                   60, "Repair", "Action_Subtype", 61, "Painting", "Action_Subtype", 70, "Cleaning", "Vendortype")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    <Fact>
    Public Sub Picking_a_category_lists_its_items_and_edits_and_new_items_are_saved()
        Dim screen = TestDb.Forms.Frm_Lookup
        TestDb.Show(screen)
        ' Although Action_Subtype has two rows, the category combo lists it once, so its source
        ' holds one entry per category.
        Assert.Equal({"Action_Subtype", "Vendortype"}, screen.Tbllookup1BindingSource.Cast(Of DataRowView).Select(Function(r) r("category")))

        Dim grid = screen.TbllookupDataGridView
        ' Index 1 is Vendortype and yields Cleaning; index 0 is Action_Subtype and yields Repair
        ' and Painting. Focus comes first so the selection change arrives as a user's would.
        Dim pick = Function(category As Integer)
                       screen.Tbllookup1ComboBox.Focus()
                       screen.Tbllookup1ComboBox.SelectedIndex = category
                       Return ColumnValues(grid, 0)
                   End Function
        Assert.Equal({"Cleaning"}, pick(1))
        Assert.Equal({"Repair", "Painting"}, pick(0))

        ' The text set here stays in the editor and is not committed; it reaches the row only when
        ' a later call, a key or Save moves or ends the edit.
        Dim type = Sub(row As Integer, column As Integer, text As String)
                       grid.Focus()
                       grid.CurrentCell = grid.Rows(row).Cells(column)
                       grid.BeginEdit(True)
                       grid.EditingControl.Text = text
                   End Sub
        ' Stepping onto the new-item row adds the new item; its cells are left for the next cell.
        type(2, 0, "Plumbing")
        ' This call moves off the name cell, committing Plumbing, and puts the category into the
        ' new row's second column.
        type(2, 1, "Action_Subtype")
        ' Leaving the new row for row 0 commits Action_Subtype, which ends the new item with a
        ' category.
        type(0, 0, "Fixing")
        ' Moving to row 1 commits Fixing to key 60; the empty text typed here is committed by the
        ' next move.
        type(1, 2, "")
        ' The last edit is still in its cell at Save.
        type(1, 0, "Deep painting")
        ' The assertions below show that Deep painting is saved, so Save commits the edit still
        ' open in the grid before writing.
        screen.TbllookupBindingNavigatorSaveItem.PerformClick()

        ' The edited rows keep their keys 60 and 61 and take the new names.
        Assert.Equal({"Fixing", "Deep painting"}, {db.Scalar("SELECT Lookupitem FROM tbllookup WHERE PKLookup = 60"), db.Scalar("SELECT Lookupitem FROM tbllookup WHERE PKLookup = 61")})
        Assert.Equal("Action_Subtype", db.Scalar("SELECT category FROM tbllookup WHERE Lookupitem = 'Plumbing'"))
        Assert.Equal(7L, db.Scalar("SELECT COUNT(*) FROM tbllookup"))
        ' After the save the grid still shows the Action_Subtype list, with the added Plumbing row
        ' after the edited rows.
        Assert.Equal({"Fixing", "Deep painting", "Plumbing"}, ColumnValues(grid, 0))
    End Sub

    <Fact>
    Public Sub New_items_left_by_Tab_out_of_the_last_cell_or_by_Enter_are_kept_also_after_a_save_and_no_blank_one()
        Dim screen = TestDb.Forms.Frm_Lookup
        TestDb.Show(screen)
        Dim grid = screen.TbllookupDataGridView
        grid.Focus()
        ' Both items are entered on the new row, one after the other, with a save between them.
        grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(0)
        For Each item In {"Wiring", "Plumbing"}
            grid.BeginEdit(True)
            grid.EditingControl.Text = item
            ' Tab commits the name and moves to the next column, whose editor is a ComboBox; the
            ' final query shows that index 0 stores Action_Subtype.
            Press(grid, Keys.Tab)
            CType(grid.EditingControl, ComboBox).SelectedIndex = 0
            If item = "Wiring" Then Press(grid, Keys.Tab)
            ' For Wiring, a second Tab leaves the last cell; for Plumbing, Enter leaves the row.
            ' Either way the row is ended before the save.
            Press(grid, If(item = "Wiring", Keys.Tab, Keys.Enter))
            ' The cursor is on the new row: the next item is typed there after a save.
            screen.TbllookupBindingNavigatorSaveItem.PerformClick()
        Next
        ' Only rows added here have keys above 70. ifnull keeps a row with no item name but with a
        ' category in the joined text, so a blank row would break the equality.
        Assert.Equal("Wiring Action_Subtype Plumbing Action_Subtype", db.Scalar("SELECT group_concat(ifnull(Lookupitem, '') || ' ' || category, ' ') FROM tbllookup WHERE PKLookup > 70"))
    End Sub

    <Fact>
    Public Sub A_new_item_left_without_the_category_shown_is_hidden_and_kept()
        Dim screen = TestDb.Forms.Frm_Lookup
        TestDb.Show(screen)
        Dim grid = screen.TbllookupDataGridView
        screen.Tbllookup1ComboBox.Focus()
        ' With Vendortype shown, the new row below is kept but is not listed under this category.
        Pick(screen.Tbllookup1ComboBox, "Vendortype")
        grid.Focus()
        grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(0)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "Paver"
        Press(grid, Keys.Tab)
        Press(grid, Keys.Enter)
        ' The grid still lists only Cleaning after the row is ended, so Paver is hidden; the count
        ' after the save shows it was still written once.
        Assert.Equal({"Cleaning"}, ColumnValues(grid, 0))
        screen.TbllookupBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tbllookup WHERE Lookupitem = 'Paver'"))
    End Sub
End Class

Public Class SearchTests
    Implements IDisposable

    Private ReadOnly db As New TestDb

    Public Sub New()
        db.SeedTwoCompanies()
        ' Tenant 1 gets an ID, a mobile number and a fixed number for the field searches.
        db.Execute("UPDATE tbltenants SET Telants_ID = ?, Telants_Mobile = ?, Tel_Fixed = ? WHERE Pktenants = 1", "ID-77", "0555", "0166")
        ' Tenant 2 gets a name with an apostrophe and a percent sign and the ID 50, the inputs for
        ' the quoting test.
        db.Execute("UPDATE tbltenants SET Telants_Name = ?, Telants_ID = ? WHERE Pktenants = 2", "O'Neil 50%", "50")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    ''' <summary>
    ''' The field names are the search combo's own texts, written as they stand, and each result is
    ''' reported by its Flat_Number.
    ''' </summary>
    Private Shared Function Search(screen As frm_search, field As String, text As String) As String()
        screen.ComboBox1.Text = field
        screen.TextBox1.Text = text
        screen.Button1.PerformClick()
        Return screen.Qry_4seachBindingSource.Cast(Of DataRowView).Select(Function(r) r("Flat_Number").ToString).ToArray
    End Function

    <Fact>
    Public Sub Each_field_of_the_list_finds_its_rows()
        Dim screen = TestDb.Forms.frm_search
        TestDb.Show(screen)
        Assert.Equal(3, screen.Qry_4seachBindingSource.Count)
        ' The matches are by part of the text: Joh, 77 in ID-77, 55 in 0555. Building_Name Tow
        ' finds more than one unit, and the last one is A2.
        Assert.Equal({"A2", "A2", "A1", "A1", "A1", "A1", "A1"},
                     {Search(screen, "Unit_name", "2").Single, Search(screen, "Building_Name", "Tow").Last, Search(screen, "Tenant_name", "Joh").Single,
                      Search(screen, "Tenant_ID", "77").Single, Search(screen, "Tenant_Mobil", "55").Single,
                      Search(screen, "Tenant_Telphone_No.", "016").Single, Search(screen, "Contract_No.", "C-1").Single})
    End Sub

    <Fact>
    Public Sub Quotes_and_percent_signs_are_searched_for_as_written()
        Dim screen = TestDb.Forms.frm_search
        TestDb.Show(screen)
        ' The apostrophe is matched literally, and 0% finds the name ending in 50%.
        Assert.Equal({"B1"}, Search(screen, "Tenant_name", "O'Neil"))
        Assert.Equal({"B1"}, Search(screen, "Tenant_name", "0%"))
        ' 5% does not match the ID 50, and Neil* finds nothing, so neither % nor * acts as a
        ' wildcard.
        Assert.Empty(Search(screen, "Tenant_ID", "5%"))
        Assert.Empty(Search(screen, "Tenant_name", "Neil*"))
    End Sub

    <Fact>
    Public Sub A_double_click_on_a_result_selects_its_node_in_the_main_tree()
        Dim main = TestDb.Forms.frm_masterv1
        TestDb.Show(main)
        main.SearchToolStripMenuItem.PerformClick()
        Dim screen = TestDb.Forms.frm_search
        Assert.Same(main, screen.MdiParent)
        Search(screen, "Unit_name", "B1")
        Dim grid = screen.Qry_searchDataGridView
        Dim selected = Function(column As String)
                           ' The handler is private and is invoked with the chosen column's index
                           ' in row 0. The selected node's path reads company, building, unit with
                           ' its status, contract, then tenant.
                           screen.GetType().GetMethod("Qry_searchDataGridView_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                               Invoke(screen, {grid, New DataGridViewCellEventArgs(grid.Columns(column).Index, 0)})
                           Return main.TreeView1.SelectedNode.FullPath
                       End Function
        Assert.Equal("Beta", selected("CompanynameDataGridViewTextBoxColumn"))
        Assert.Equal("Beta\Block", selected("PropertynameDataGridViewTextBoxColumn"))
        Assert.Equal("Beta\Block\B1 Occupied", selected("FlatNumberDataGridViewTextBoxColumn"))
        Assert.Equal("Beta\Block\B1 Occupied\C-2", selected("ContractNumberDataGridViewTextBoxColumn"))
        Assert.Equal("Beta\Block\B1 Occupied\C-2\O'Neil 50%", selected("TelantsNameDataGridViewTextBoxColumn"))
        ' Unit B1 has key 3 in the seeded data, the same key its files use in UnitsTests.
        Assert.Equal("3", main.last_select_Unit)
        Assert.Equal(0, screen.searcher)
        ' A row header has no column: nothing is found, and the search no longer drives the tree.
        screen.GetType().GetMethod("Qry_searchDataGridView_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(screen, {grid, New DataGridViewCellEventArgs(-1, 0)})
        Assert.Equal(0, screen.searcher)
    End Sub
End Class

Public Class UnitsTests
    Implements IDisposable

    Private ReadOnly db As New TestDb

    Public Sub New()
        db.SeedTwoCompanies()
        ' Unit 1 gets a files entry and an images entry, unit 3 gets a files entry, and building 3
        ' gets one.
        Dim files = New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter()
        files.Insert("files", 0, ".\fil_img\a1.pdf", "", "units", 1)
        files.Insert("images", 0, ".\fil_img\a1.png", "", "units", 1)
        files.Insert("files", 0, ".\fil_img\b1.pdf", "", "units", 3)
        files.Insert("files", 0, ".\fil_img\tower.pdf", "", "Buildings", 3)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    Private Shared Function Files(screen As frm_Units) As String()
        Return screen.Tblfile_fileBindingSource.Cast(Of DataRowView).Select(Function(r) r("Address").ToString).ToArray
    End Function

    <Fact>
    Public Sub The_unit_picked_in_the_tree_opens_with_its_files_and_edits_are_saved()
        Dim main = TestDb.Forms.frm_masterv1
        TestDb.Show(main)
        ' Company 0, building 0, unit 0 of the tree is unit A1.
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(0).Nodes(0).Nodes(0)
        main.UnitsToolStripMenuItem.PerformClick()
        Dim screen = TestDb.Forms.frm_Units
        Assert.Same(main, screen.MdiParent)
        Assert.Equal("A1", screen.Flat_NumberTextBox.Text)
        ' Only the files entry of unit 1 is listed: its images entry and the entries of other
        ' owners are left out.
        Assert.Equal({".\fil_img\a1.pdf"}, Files(screen))

        screen.Flat_NumberTextBox.Text = "A1-east"
        screen.Tbl_unitsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("A1-east", db.Scalar("SELECT Flat_Number FROM tbl_units WHERE pkunits = 1"))

        ' The same screen instance reloads when a unit of the second company is picked and the
        ' menu is clicked again.
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(1).Nodes(0).Nodes(0)
        main.UnitsToolStripMenuItem.PerformClick()
        Assert.Equal("B1", TestDb.Forms.frm_Units.Flat_NumberTextBox.Text)
    End Sub

    <Fact>
    Public Sub Add_new_contract_starts_a_contract_for_the_unit_shown_on_the_building_screen()
        Dim main = TestDb.Forms.frm_masterv1
        TestDb.Show(main)
        ' A company node is selected, not a unit, so the screen opens with no unit chosen.
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(1)
        main.UnitsToolStripMenuItem.PerformClick()
        Dim screen = TestDb.Forms.frm_Units
        screen.Button1.PerformClick()
        ' With no unit loaded, the button opens no building screen.
        Assert.DoesNotContain(TestDb.Forms.frm_building, Application.OpenForms.Cast(Of Form))

        ' Unit 3 and then unit 2 are loaded by key, with a button click after each load. The
        ' checks below show the building screen holds the last one, unit 2, which is A2 in Tower,
        ' building key 1.
        For Each unit In {"3", "2"}
            screen.PkunitsToolStripTextBox.Text = unit
            screen.FillBy1ToolStripButton.PerformClick()
            screen.Button1.PerformClick()
        Next

        Dim building = TestDb.Forms.frm_building
        Assert.Same(main, building.MdiParent)
        Assert.Equal({"2", "1"}, {main.last_select_Unit, main.last_select_building})
        Assert.Equal({"Tower", "A2"}, {building.Property_nameTextBox.Text, building.Flat_NumberTextBox.Text})
        ' The contract tab is shown with status 50 and a new, not yet added contract row as
        ' current.
        Assert.Same(building.TabPage3, building.TabControl1.SelectedTab)
        Assert.Equal(50, building.StatusComboBox.SelectedValue)
        Assert.True(CType(building.Tbl_contractBindingSource.Current, DataRowView).IsNew)
    End Sub

    <Fact>
    Public Sub A_key_that_finds_no_unit_empties_the_boxes_and_files_and_starts_no_contract()
        TestDb.Show(TestDb.Forms.frm_masterv1)
        Dim screen = TestDb.Forms.frm_Units
        ' The filter is set before Show, so the screen opens on unit 1 without any tree selection.
        screen.Units_filter = 1
        TestDb.Show(screen)
        Assert.Equal({".\fil_img\a1.pdf"}, Files(screen))
        ' No seeded unit has key 9.
        screen.PkunitsToolStripTextBox.Text = "9"
        screen.FillBy1ToolStripButton.PerformClick()
        screen.Button1.PerformClick()
        Assert.Equal("", screen.Flat_NumberTextBox.Text)
        Assert.Empty(Files(screen))
        ' Only the main form and the units screen are open, so no contract screen was started.
        Assert.Equal({"frm_masterv1", "frm_Units"}, Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name))
    End Sub

    <Fact>
    Public Sub A_key_typed_in_the_toolbar_loads_that_unit_and_one_that_is_not_a_number_is_refused()
        Dim screen = TestDb.Forms.frm_Units
        screen.Units_filter = 1
        TestDb.Show(screen)
        screen.PkunitsToolStripTextBox.Text = "3"
        screen.FillBy1ToolStripButton.PerformClick()
        Assert.Equal("B1", screen.Flat_NumberTextBox.Text)
        Assert.Equal({".\fil_img\b1.pdf"}, Files(screen))

        screen.PkunitsToolStripTextBox.Text = "B1"
        ' Answering collects the texts of the message boxes the click raises; there is one, and it
        ' names the refused text.
        Dim texts = TestDb.Answering(Sub() screen.FillBy1ToolStripButton.PerformClick())
        Assert.Single(texts)
        Assert.Contains("B1", texts(0))
        ' The unit loaded before the refusal stays on screen.
        Assert.Equal("B1", screen.Flat_NumberTextBox.Text)
    End Sub
End Class

Public Class TenantDuesTests
    Implements IDisposable

    Private ReadOnly db As New TestDb

    Public Sub New()
        db.SeedTwoCompanies()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    <Fact>
    Public Sub One_grid_lists_unpaid_dues_already_due_the_other_those_due_within_three_days()
        Dim ttp = New syvatiadbDataSetTableAdapters.tblttpTableAdapter()
        ' Only 101 (pending, due ten days ago) and 102 (pending, due in two days) appear. The
        ' asserts leave out 103 (due in five days), 104 (paid), 105 (which has a second date set)
        ' and 106 (Payable_from, Insurance Fee).
        ttp.Insert(1, Now.AddDays(-10), 101, "pending", Nothing, "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(2, Now.AddDays(2), 102, "pending", Nothing, "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(1, Now.AddDays(5), 103, "pending", Nothing, "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(1, Now.AddDays(-5), 104, "paid", Now.AddDays(-5), "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(2, Now.AddDays(-3), 105, "pending", Now.AddDays(-1), "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(2, Now.AddDays(1), 106, "Payable_from", Nothing, "Insurance Fee", "T", "", "", "True", "", "Yes")

        Dim main = TestDb.Forms.frm_masterv1
        TestDb.Show(main)
        DayFirst(Sub() main.TenantDuesToolStripMenuItem.PerformClick())
        Dim screen = TestDb.Forms.tenant_dues
        Dim values = Function(grid As DataGridView) grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(1).Value)).ToArray
        Assert.Equal({101}, values(screen.Qry_tenant_duesDataGridView))
        Assert.Equal({102}, values(screen.DataGridView1))
        ' Rows inserted with 1 show John and rows inserted with 2 show Mary in column 4.
        Assert.Equal("John", screen.Qry_tenant_duesDataGridView.Rows(0).Cells(4).Value)
        Assert.Equal("Mary", screen.DataGridView1.Rows(0).Cells(4).Value)
    End Sub
End Class
