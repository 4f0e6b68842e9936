''' <summary>
''' The building screen (frm_building) opened from the main window, the company screen and the
''' instalment editor (frm_ttp_edit), driven as a user does.
''' </summary>
Public Class BuildingTests
    Implements IDisposable

    ''' <summary>
    ''' A new TestDb for each test instance, so every test starts from the same seeded data; Dispose
    ''' releases it when the test ends.
    ''' </summary>
    Private ReadOnly db As New TestDb
    Private ReadOnly main As frm_masterv1

    ''' <summary>
    ''' Runs before each test: seeds the two companies the tests expect (Alpha and Beta), makes the
    ''' fil_img folder in the working directory (the attachment tests expect copies there and write
    ''' images into it), then shows the main window whose tree every Open call walks.
    ''' </summary>
    Public Sub New()
        db.SeedTwoCompanies()
        Directory.CreateDirectory("fil_img")
        main = TestDb.Forms.frm_masterv1
        TestDb.Show(main)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    ''' <summary>The tree node at the path of texts, e.g. "Alpha", "Tower", "A1 Occupied".</summary>
    Private Function Node(ParamArray texts() As String) As TreeNode
        ' Walks the tree one level per text. At each level it takes the first node whose text
        ' matches exactly and descends into that node's children. First throws when no node
        ' matches, so a wrong path fails the test at this point. With no texts given, it returns
        ' Nothing.
        Dim nodes = main.TreeView1.Nodes
        Dim found As TreeNode = Nothing
        For Each label In texts
            found = nodes.Cast(Of TreeNode).First(Function(n) n.Text = label)
            nodes = found.Nodes
        Next
        Return found
    End Function

    ''' <summary>Double-clicks the node: the building screen opens on it.</summary>
    Private Function Open(ParamArray texts() As String) As frm_building
        ' Invokes the TreeView's protected OnNodeMouseDoubleClick through reflection with a
        ' left-button, two-click event, so the main window's handler runs as it would for a real
        ' double click. DoEvents lets posted work finish before the screen is read back.
        GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(main.TreeView1, {New TreeNodeMouseClickEventArgs(Node(texts), MouseButtons.Left, 2, 0, 0)})
        Application.DoEvents()
        Return TestDb.Forms.frm_building
    End Function

    <Fact>
    Public Sub A_new_building_takes_the_company_picked_and_shows_under_it()
        ' Adding a company: companylast reads 1 while the new company is unsaved and 3 once it is
        ' saved, the key after the two seeded companies.
        main.CompaniesToolStripMenuItem.PerformClick()
        Dim companies = TestDb.Forms.frm_company_info
        companies.AddNewToolStripButton.PerformClick()
        companies.CompanynameTextBox.Text = "Gamma"
        Assert.Equal(1, companies.companylast)
        companies.SaveToolStripButton.PerformClick()
        Assert.Equal(3, companies.companylast)

        main.BuildingsToolStripMenuItem.PerformClick()
        Dim screen = TestDb.Forms.frm_building
        Assert.True(screen.MdiParent Is main)
        ' A new building leaves Button2 disabled until it is saved. Saving with no name only shows
        ' the message, and the count of buildings stays at the two seeded.
        screen.ToolStripButton7.PerformClick()
        Assert.False(screen.Button2.Enabled)
        Assert.Equal({"Property_name should not equal Null"}, TestDb.Answering(Sub() screen.ToolStripButton14.PerformClick()))
        Assert.Equal(2L, db.Scalar("SELECT COUNT(*) FROM tblbuildings"))
        screen.Property_nameTextBox.Text = "Villa"
        screen.LocationTextBox.Text = "North"
        screen.ToolStripButton14.PerformClick()

        ' fkcompany 3 is Gamma, the company just saved, so the new building is tied to it.
        Assert.Equal(3L, db.Scalar("SELECT fkcompany FROM tblbuildings WHERE Property_name = ? AND Location = ?", "Villa", "North"))
        Assert.True(screen.Button2.Enabled)
        ' Editing the address and saving again updates the row rather than adding one, so there
        ' are still three buildings afterwards.
        screen.ToolStripButton12.PerformClick()
        screen.Property_addressTextBox.Text = "1 Hill Road"
        screen.ToolStripButton14.PerformClick()
        Assert.Equal("1 Hill Road", db.Scalar("SELECT Property_address FROM tblbuildings WHERE Property_name = ?", "Villa"))
        Assert.Equal(3L, db.Scalar("SELECT COUNT(*) FROM tblbuildings"))
        ' The tree is rebuilt before the lookup. Node throws if Gamma or Villa is missing, so the
        ' assert mostly records the expected path.
        App_classes.treeviewupdate(0, 0)
        Assert.NotNull(Node("Gamma", "Villa"))
    End Sub

    <Fact>
    Public Sub Companies_added_show_once_each_in_the_company_list()
        main.CompaniesToolStripMenuItem.PerformClick()
        Dim companies = TestDb.Forms.frm_company_info
        ' DoEvents after each save lets the company grid refresh before the next company is added.
        ' The check then shows each name once, in the order it was added.
        For Each name In {"Gamma", "Delta"}
            companies.AddNewToolStripButton.PerformClick()
            companies.CompanynameTextBox.Text = name
            companies.SaveToolStripButton.PerformClick()
            Application.DoEvents()
        Next
        Assert.Equal({"Alpha", "Beta", "Gamma", "Delta"}, ColumnValues(companies.DataGridView1, 0))
        Assert.Equal(2L, db.Scalar("SELECT COUNT(*) FROM tblcompanyinfo WHERE Companyname IN ('Gamma', 'Delta')"))
    End Sub

    <Fact>
    Public Sub A_double_click_on_a_node_shows_its_building_unit_contract_and_tenant()
        ' The path runs company, building, unit (flat number and status), contract, tenant, and
        ' the screen loads each level's record.
        Dim screen = Open("Beta", "Block", "B1 Occupied", "C-2", "Mary")
        Assert.True(screen.MdiParent Is main)
        Assert.Equal({"Block", "B1", "C-2", "Mary"}, {screen.Property_nameTextBox.Text, screen.Flat_NumberTextBox.Text, screen.Contract_NumberTextBox.Text, screen.Telants_NameTextBox.Text})
        Assert.True(screen.Button13.Enabled)
        ' A unit with no open contract leaves none current, and no receipt voucher to show.
        Open("Alpha", "Tower", "A2 Vacant")
        Assert.Equal({"A2", ""}, {screen.Flat_NumberTextBox.Text, screen.Contract_NumberTextBox.Text})
        Assert.False(screen.Button13.Enabled)
    End Sub

    <Fact>
    Public Sub A_unit_is_added_to_the_building_picked_and_needs_a_number()
        ' Gives unit 1 the status and type values that the new unit picks later in this test.
        db.Execute("UPDATE tbl_units SET Unit_status = 'Vacant', Unit_type = 'Home' WHERE pkunits = 1")
        Dim screen = Open("Alpha", "Tower")
        ' Button4 starts a new unit. Saving it without a number is refused, and the unit count
        ' stays at 3.
        screen.Button4.PerformClick()
        Dim texts = TestDb.Answering(Sub() screen.ToolStripButton13.PerformClick())
        Assert.Equal({"Unit Number is invalid"}, texts)
        Assert.Equal(3L, db.Scalar("SELECT COUNT(*) FROM tbl_units"))

        screen.Flat_NumberTextBox.Text = "A3"
        Pick(screen.Unit_statusComboBox, "Vacant")
        Pick(screen.Unit_typeComboBox, "Home")
        screen.ToolStripButton13.PerformClick()
        ' PropertyID 1 is the Tower building the screen was opened on.
        Assert.Equal(1L, db.Scalar("SELECT PropertyID FROM tbl_units WHERE Flat_Number = ? AND Unit_status = ? AND Unit_type = ?", "A3", "Vacant", "Home"))
        Assert.True(screen.Button5.Enabled)
    End Sub

    <Fact>
    Public Sub A_contract_on_a_vacant_unit_needs_a_tenant_and_a_number_and_links_the_tenant()
        Dim screen = Open("Alpha", "Tower", "A2 Vacant")
        screen.TabControl1.SelectedTab = screen.TabPage2
        screen.Button5.PerformClick()
        ' Only the tenant Gone is offered for the new contract. Its key, 3, is the value picked
        ' below.
        Assert.Equal({"Gone"}, screen.TbltenantsBindingSourceAll.Cast(Of DataRowView).Select(Function(r) r("Telants_Name")))
        Assert.Equal("", screen.ComboBox1.Text)
        screen.Contract_NumberTextBox.Text = "C-4"
        ' The two checks are independent. With no tenant picked the save is refused even though a
        ' number is set; with a tenant picked and the number cleared it is refused for the number.
        ' Neither attempt adds a contract.
        Assert.Equal({"you should select tenant before save"}, TestDb.Answering(Sub() screen.ToolStripButton28.PerformClick()))
        screen.ComboBox1.SelectedValue = 3
        screen.Contract_NumberTextBox.Text = ""
        Assert.Equal({"Contract Number is invalid"}, TestDb.Answering(Sub() screen.ToolStripButton28.PerformClick()))
        Assert.Equal(3L, db.Scalar("SELECT COUNT(*) FROM tbl_contract"))

        screen.Contract_NumberTextBox.Text = "C-4"
        screen.ToolStripButton28.PerformClick()
        ' The saved contract points at unit 2 (A2) and tenant 3, and the tenant's fk_flat is set
        ' to unit 2.
        Assert.Equal({2L, 3L, 50L}, {db.Scalar("SELECT fk2unit FROM tbl_contract WHERE Contract_Number = 'C-4'"), db.Scalar("SELECT fK2Custmer FROM tbl_contract WHERE Contract_Number = 'C-4'"), db.Scalar("SELECT Status FROM tbl_contract WHERE Contract_Number = 'C-4'")})
        Assert.Equal(2L, db.Scalar("SELECT fk_flat FROM tbltenants WHERE Pktenants = 3"))
    End Sub

    <Fact>
    Public Sub An_active_contract_occupies_its_unit_and_closing_it_waits_for_the_instalments()
        ' Contract 4 is inserted directly with one pending instalment, and the tree is rebuilt so
        ' its node exists under A2.
        db.Execute("INSERT INTO tbl_contract (PKcontract, fk2unit, fK2Custmer, Contract_Number, Status) VALUES (4, 2, 3, 'C-4', 50)")
        db.Execute("UPDATE tbltenants SET fk_flat = 2 WHERE Pktenants = 3")
        db.Execute("INSERT INTO tblttp (FK2Contracts, Status, ContractItem) VALUES (4, 'pending', 'Yes')")
        App_classes.treeviewupdate(0, 0)
        Dim screen = Open("Alpha", "Tower", "A2 Vacant", "C-4")
        screen.TabControl1.SelectedTab = screen.TabPage3
        ' Saving status value 9 marks unit 2 Occupied.
        screen.StatusComboBox.SelectedValue = 9
        screen.ToolStripButton28.PerformClick()
        Assert.Equal("Occupied", db.Scalar("SELECT Unit_status FROM tbl_units WHERE pkunits = 2"))

        ' Status value 2 is refused while any instalment is pending. The unit, the tenant link and
        ' the stored status all stay as they were, and the combo box shows 9 again.
        screen.StatusComboBox.SelectedValue = 2
        Dim texts = TestDb.Answering(Sub() screen.ToolStripButton28.PerformClick())
        Assert.Equal({"You can not close the contract because till you have pending payment please solve this issue"}, texts)
        Assert.Equal({"Occupied", "2", "9"}, {db.Scalar("SELECT Unit_status FROM tbl_units WHERE pkunits = 2"), db.Scalar("SELECT fk_flat FROM tbltenants WHERE Pktenants = 3").ToString, db.Scalar("SELECT Status FROM tbl_contract WHERE PKcontract = 4").ToString})
        Assert.Equal(9, screen.StatusComboBox.SelectedValue)
        ' Refused after other edits, in either order: the box left with the focus is saved too,
        ' and in a new visit the row is being edited when the status is picked.
        Enter(screen.StatusComboBox, "SelectedValue", 2)
        screen.Remarks_ContractTextBox.Text = "close tried"
        TestDb.Answering(Sub() screen.ToolStripButton28.PerformClick())
        Assert.Equal({"9", "close tried"}, {db.Scalar("SELECT Status FROM tbl_contract WHERE PKcontract = 4").ToString, db.Scalar("SELECT Remarks_Contract FROM tbl_contract WHERE PKcontract = 4")})
        Assert.Equal(9, screen.StatusComboBox.SelectedValue)
        ' Reopening the contract and editing the total cost before picking Closed shows the other
        ' order: 18005 is saved, while the status, unit and tenant link stay unchanged.
        Open("Alpha", "Tower", "A2 Vacant", "C-4")
        Enter(screen.TotalcostTextBox, "Text", "18005")
        Pick(screen.StatusComboBox, "Closed")
        TestDb.Answering(Sub() screen.ToolStripButton28.PerformClick())
        Assert.Equal({"9", "18005", "Occupied", "2"}, {db.Scalar("SELECT Status FROM tbl_contract WHERE PKcontract = 4").ToString, db.Scalar("SELECT Totalcost FROM tbl_contract WHERE PKcontract = 4").ToString, db.Scalar("SELECT Unit_status FROM tbl_units WHERE pkunits = 2"), db.Scalar("SELECT fk_flat FROM tbltenants WHERE Pktenants = 3").ToString})
        Assert.Equal(9, screen.StatusComboBox.SelectedValue)

        ' Once every instalment is paid, closing succeeds: the unit becomes "Under maintenace" and
        ' the tenant's fk_flat is reset to 0.
        db.Execute("UPDATE tblttp SET Status = 'paid' WHERE FK2Contracts = 4")
        screen.StatusComboBox.SelectedValue = 2
        screen.ToolStripButton28.PerformClick()
        Assert.Equal({"Under maintenace", "0"}, {db.Scalar("SELECT Unit_status FROM tbl_units WHERE pkunits = 2"), db.Scalar("SELECT fk_flat FROM tbltenants WHERE Pktenants = 3").ToString})
    End Sub
    ''' <summary>Contract 4 on unit A2 for tenant 3, active, its schedule not generated yet.</summary>
    Private Function OpenNewActiveContract(termType As String, startDate As Date, endDate As Date) As frm_building
        ' Inserts an active contract (status value 9) that recurs, with term cost 100, other costs
        ' 20, insurance 50 and opening fee 10. Its dates and term type come from the caller.
        db.Execute("INSERT INTO tbl_contract (PKcontract, fk2unit, fK2Custmer, Contract_Number, Status, recur, type_of_term, Start_Date, End_Date, Term_Cost, OtherCosts, Insurance, Opening_contract) VALUES (4, 2, 3, 'C-4', 9, 1, ?, ?, ?, 100, 20, 50, 10)", termType, startDate, endDate)
        db.Execute("UPDATE tbltenants SET fk_flat = 2 WHERE Pktenants = 3")
        App_classes.treeviewupdate(0, 0)
        Dim screen = Open("Alpha", "Tower", "A2 Vacant", "C-4")
        screen.TabControl1.SelectedTab = screen.TabPage3
        Return screen
    End Function

    ''' <summary>The contract's schedule as "description status due-date" lines.</summary>
    Private Shared Function Schedule(contract As Integer) As String()
        ' Reads the rows through the same table adapter query the application uses,
        ' FillBycontractID. Each row becomes one line, with the due date cut to yyyy-MM-dd so that
        ' times do not matter.
        Dim rows As New syvatiadbDataSet.tblttpDataTable
        Call New syvatiadbDataSetTableAdapters.tblttpTableAdapter().FillBycontractID(rows, contract)
        Return rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Description") & " " & r("Status") & " " & CDate(r("Duedate")).ToString("yyyy-MM-dd"))).ToArray()
    End Function

    ''' <summary>
    ''' Every case starts on 2026-01-01, with the end date three terms later, so three rent rows are
    ''' expected. For example, Weekly ends 2026-01-22 (21 days), giving rents on 01-01, 01-08 and
    ''' 01-15. The fee rows come once, dated at the start, and the Payable_from row is dated at the
    ''' end. The term names are used as the screen spells them.
    ''' </summary>
    <Theory>
    <InlineData("Dailly", "2026-01-04", "2026-01-02", "2026-01-03")>
    <InlineData("Weekly", "2026-01-22", "2026-01-08", "2026-01-15")>
    <InlineData("Monthly", "2026-04-01", "2026-02-01", "2026-03-01")>
    <InlineData("Quarterly", "2026-10-01", "2026-04-01", "2026-07-01")>
    <InlineData("Half year", "2027-07-01", "2026-07-01", "2027-01-01")>
    <InlineData("Yearly", "2029-01-01", "2027-01-01", "2028-01-01")>
    Public Sub The_schedule_has_a_rent_row_a_term_and_the_fees(termType As String, endDate As String, secondRent As String, thirdRent As String)
        Dim screen = OpenNewActiveContract(termType, #2026-01-01#, CDate(endDate))
        screen.Button3.PerformClick()
        Assert.Equal({"Rental fee payment pending 2026-01-01", "Other Fees pending 2026-01-01", "Insurance Fee pending 2026-01-01",
                      "Insurance Fee Payable_from " & endDate, "Contract openning fee pending 2026-01-01",
                      "Rental fee payment pending " & secondRent, "Rental fee payment pending " & thirdRent}, Schedule(4))
        ' Generating the schedule also marks the unit Occupied and sets Noofrenew to 1.
        Assert.Equal({"Occupied", "1"}, {db.Scalar("SELECT Unit_status FROM tbl_units WHERE pkunits = 2"), db.Scalar("SELECT Noofrenew FROM tbl_contract WHERE PKcontract = 4")})
    End Sub
    <Fact>
    Public Sub Recurring_the_payment_needs_a_term_type_and_takes_empty_fees_for_none()
        ' With no term type, both Button3 and renewcont refuse with the same message, no
        ' instalment is written, and the start date stays as stored.
        Dim screen = OpenNewActiveContract("", #2026-01-01#, #2026-03-01#)
        Assert.Equal({"you should select type of term before recurring the payment"}, TestDb.Answering(Sub() screen.Button3.PerformClick()))
        Assert.Equal({"you should select type of term before recurring the payment"}, TestDb.Answering(Sub() screen.renewcont()))
        Assert.Empty(Schedule(4))
        Assert.Equal(#2026-01-01#, screen.Start_DateDateTimePicker.Value.Date)
        screen.Type_of_termComboBox.Text = "Monthly"
        ' Empty fee boxes produce no Other Fees or Insurance rows. The opening fee (10) still gets
        ' a row. Ending on 03-01 gives rents on 01-01 and 02-01 only.
        screen.OtherCostsTextBox.Text = ""
        screen.InsuranceTextBox.Text = ""
        screen.Button3.PerformClick()
        Assert.Equal({"Rental fee payment pending 2026-01-01", "Contract openning fee pending 2026-01-01", "Rental fee payment pending 2026-02-01"}, Schedule(4))
    End Sub
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub A_new_contract_s_dates_kept_to_the_millisecond_or_picked_give_its_schedule_a_rent_row_a_month(picked As Boolean)
        ' Covers both ways of setting the dates: picked in the pickers, or set with sub-second
        ' parts. In the second case the end is 860 ticks later in its second than the start.
        ' Either way the schedule gives one rent row per month, on the first day of each month.
        Dim screen = Open("Alpha", "Tower", "A2 Vacant")
        screen.TabControl1.SelectedTab = screen.TabPage2
        screen.Button5.PerformClick()
        screen.ComboBox1.SelectedValue = 3
        screen.Contract_NumberTextBox.Text = "C-4"
        screen.Type_of_termComboBox.Text = "Monthly"
        If picked Then
            PickDate(screen.Start_DateDateTimePicker, #2026-12-01#)
            PickDate(screen.End_DateDateTimePicker, #2027-03-01#)
            ' 2026-12-01 to 2027-03-01 is 31 + 31 + 28 = 90 days.
            Assert.Equal(90.0, (screen.End_DateDateTimePicker.Value - screen.Start_DateDateTimePicker.Value).TotalDays)
        Else
            screen.Start_DateDateTimePicker.Value = #2026-12-01 21:40:14#.AddTicks(9036430)
            screen.End_DateDateTimePicker.Value = #2027-03-01 21:40:14#.AddTicks(9037290)
        End If
        screen.Term_CostTextBox.Text = "100"
        screen.OtherCostsTextBox.Text = "0"
        screen.InsuranceTextBox.Text = "0"
        ' The contract is saved once as new, saved again as active with status value 9, and only
        ' then is the schedule generated.
        screen.ToolStripButton28.PerformClick()
        screen.StatusComboBox.SelectedValue = 9
        screen.ToolStripButton28.PerformClick()
        screen.Button3.PerformClick()
        Assert.Equal({"Rental fee payment pending 2026-12-01", "Rental fee payment pending 2027-01-01", "Rental fee payment pending 2027-02-01"}, Schedule(4).Where(Function(line) line.StartsWith("Rental")))
    End Sub

    ''' <summary>Double-clicks the instalment in the schedule: frm_ttp_edit opens on it.</summary>
    Private Shared Function EditInstalment(screen As frm_building, pkttp As Integer) As frm_ttp_edit
        ' Finds the row whose key cell (column 1) equals pkttp. Integer.Equals only matches a
        ' boxed Integer, so the cell must hold an Integer value, not a Long. First throws if no
        ' row has that key.
        Application.DoEvents()
        Return DoubleClick(screen, screen.DataGridView2.Rows.Cast(Of DataGridViewRow).First(Function(r) pkttp.Equals(r.Cells(1).Value)).Index)
    End Function

    ''' <summary>Double-clicks the schedule's row (in the column) as the mouse does; returns frm_ttp_edit, which opens.</summary>
    Private Shared Function DoubleClick(screen As frm_building, row As Integer, Optional column As Integer = 0) As frm_ttp_edit
        ' The cell is clicked first, so the current cell moves before the double click, as it does
        ' with a real mouse. The protected OnCellDoubleClick is then invoked through reflection.
        ClickRow(screen.DataGridView2, row, column)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(screen.DataGridView2, {New DataGridViewCellEventArgs(column, row)})
        Application.DoEvents()
        Return TestDb.Forms.frm_ttp_edit
    End Function

    ''' <summary>Sets the instalment paid (on the date, if any, by the type picked, if any) and saves it; returns the messages shown.</summary>
    Private Shared Function Pay(screen As frm_building, pkttp As Integer, paidOn As Date?, Optional paymentType As String = Nothing) As List(Of String)
        ' Status is set to paid, and the date picker is ticked only when a date is given. When a
        ' payment type is given, focus is moved into the combo box and then out of it, so the
        ' box's enter and leave handling runs around the pick. The messages are gathered from
        ' Button1 before Button2 is clicked.
        Dim editor = EditInstalment(screen, pkttp)
        editor.StatusComboBox.SelectedItem = "paid"
        editor.Payment_DateDateTimePicker.Checked = paidOn.HasValue
        If paidOn.HasValue Then editor.Payment_DateDateTimePicker.Value = paidOn.Value
        If paymentType IsNot Nothing Then
            editor.ComboBox1.Focus()
            Pick(editor.ComboBox1, paymentType)
            editor.TextBox1.Focus()
        End If
        Dim texts = TestDb.Answering(Sub() editor.Button1.PerformClick())
        editor.Button2.PerformClick()
        Return texts
    End Function

    ''' <summary>Clicks the grid's cell (column 0, or the one given) of the row as the mouse does; returns the row then current.</summary>
    Private Shared Function ClickRow(grid As DataGridView, row As Integer, Optional column As Integer = 0) As DataGridViewRow
        ' Aims 5 pixels inside the cell's left edge, at half its height. For a cell at X 41, Y 22,
        ' height 22, that gives the point (46, 33). Mouse down and mouse up are both invoked, so
        ' the grid handles a whole click.
        Dim cell = grid.GetCellDisplayRectangle(column, row, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + cell.Height \ 2, 0)
        For Each handler In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {e})
        Next
        Return grid.CurrentRow
    End Function

    <Fact>
    Public Sub A_schedule_is_made_once_also_for_a_contract_saved_first()
        ' Saving the contract before generating the schedule must not lead to a second schedule.
        ' Button3 is disabled once the schedule exists.
        Dim screen = OpenNewActiveContract("Monthly", #2026-01-01#, #2026-04-01#)
        screen.ToolStripButton28.PerformClick()
        screen.Button3.PerformClick()
        Assert.False(screen.Button3.Enabled)
    End Sub

    ''' <summary>Opens contract C-1, with one instalment (rent), on its schedule, the grid focused.</summary>
    Private Function OpenSchedule() As frm_building
        ' Contract 1 gets one locked rent instalment, so row 0 is rent and row 1 is the grid's new
        ' row. The grid is focused before any click.
        db.Execute("INSERT INTO tblttp (FK2Contracts, Status, Description, Lock) VALUES (1, 'pending', 'rent', 'True')")
        Dim screen = Open("Alpha", "Tower", "A1 Occupied", "C-1")
        screen.TabControl1.SelectedTab = screen.TabPage3
        Application.DoEvents()
        screen.DataGridView2.Focus()
        Return screen
    End Function

    <Fact>
    Public Sub A_double_click_on_the_schedule_s_new_row_adds_an_instalment_to_the_contract()
        Dim screen = OpenSchedule()
        ' Focus passes through the due date and the description without typing. The saved row
        ' therefore has no description, due date or payment date, and it takes Lock True.
        Dim editor = DoubleClick(screen, 1)
        ' The cursor leaves the due date as it was shown (none given).
        editor.DuedateDateTimePicker.Focus()
        editor.DescriptionTextBox.Focus()
        editor.Button1.PerformClick()
        Assert.Equal({"rent", ""}, ColumnValues(screen.DataGridView2, 0).Select(Function(v) v.ToString))
        Assert.Equal("True", db.Scalar("SELECT Lock FROM tblttp WHERE FK2Contracts = 1 AND Description IS NULL AND Duedate IS NULL AND Payment_Date IS NULL"))

        ' The second save, now with a description, updates the same instalment rather than adding
        ' a third row.
        Assert.True(editor.DescriptionTextBox.Enabled)
        editor.DescriptionTextBox.Text = "key money"
        editor.Button1.PerformClick()
        Assert.Equal({"rent", "key money"}, ColumnValues(screen.DataGridView2, 0))
        ' Again, clicked as its window comes back (the grid has no focus yet).
        editor.Button2.PerformClick()
        screen.Contract_NumberTextBox.Focus()
        Assert.Equal("1", DoubleClick(screen, 2).FK2ContractsTextBox.Text)
    End Sub

    <Fact>
    Public Sub A_click_on_another_cell_of_the_schedule_s_new_row_moves_there_and_its_double_click_adds_an_instalment()
        Dim screen = OpenSchedule()
        ' Clicking column 0 and then column 4 of the new row must leave column 4 current. The
        ' double click there adds exactly one instalment, and a later click on row 0 moves the
        ' current cell back to (0, 0).
        ClickRow(screen.DataGridView2, 1)
        ClickRow(screen.DataGridView2, 1, 4)
        Assert.Equal(New Drawing.Point(4, 1), screen.DataGridView2.CurrentCellAddress)
        Dim editor = DoubleClick(screen, 1, 4)
        Assert.Equal("1", editor.FK2ContractsTextBox.Text)
        editor.Button1.PerformClick()
        Assert.Equal(2L, db.Scalar("SELECT COUNT(*) FROM tblttp WHERE FK2Contracts = 1"))
        ClickRow(screen.DataGridView2, 0)
        Assert.Equal(New Drawing.Point(0, 0), screen.DataGridView2.CurrentCellAddress)
    End Sub

    <Fact>
    Public Sub A_click_on_the_schedule_after_an_instalment_was_saved_selects_its_row()
        ' After instalment 2 is saved and its editor closed, clicking row index 2 must select the
        ' row keyed 3, so the rows keep their key order after the refresh.
        Dim screen = OpenNewActiveContract("Monthly", #2026-01-01#, #2026-04-01#)
        screen.Button3.PerformClick()
        Dim editor = EditInstalment(screen, 2)
        editor.Button1.PerformClick()
        editor.Button2.PerformClick()
        Application.DoEvents()
        Assert.Equal(3, ClickRow(screen.DataGridView2, 2).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub The_schedule_shows_the_open_contracts_instalments_also_after_a_renewal()
        ' Contract 1 gets two extra instalments, and contract 2 is made a recurring monthly
        ' contract. C-1's schedule tab is shown first, then C-2 is opened, generated and renewed.
        ' The grid must list exactly contract 2's keys, with none left over from C-1.
        db.Execute("INSERT INTO tblttp (FK2Contracts, Status, Description) VALUES (1, 'pending', 'rent'), (1, 'pending', 'rent')")
        db.Execute("UPDATE tbl_contract SET recur = 1, type_of_term = 'Monthly', Start_Date = '2026-01-01', End_Date = '2026-03-01', Term_Cost = 70, OtherCosts = 0, Insurance = 0 WHERE PKcontract = 2")
        Open("Alpha", "Tower", "A1 Occupied", "C-1").TabControl1.SelectedTab = TestDb.Forms.frm_building.TabPage3
        Application.DoEvents()
        Dim screen = Open("Beta", "Block", "B1 Occupied", "C-2")
        screen.Button3.PerformClick()
        Application.DoEvents()
        screen.Button12.PerformClick()
        Application.DoEvents()
        Assert.Equal(db.Scalar("SELECT group_concat(PKTTP, ' ') FROM tblttp WHERE FK2Contracts = 2"),
                     String.Join(" ", ColumnValues(screen.DataGridView2, 1)))
    End Sub

    <Fact>
    Public Sub Paying_an_instalment_records_an_income_or_an_insurance_expense_and_needs_a_date()
        ' With the Monthly schedule, the keys run in the order of the lines above. Key 6 is the
        ' 02-01 rent and key 4 is the Payable_from insurance row. Paying key 6 with no date is
        ' refused, and nothing is tracked or changed.
        Dim screen = OpenNewActiveContract("Monthly", #2026-01-01#, #2026-04-01#)
        screen.Button3.PerformClick()
        Assert.Equal({"payment date is empty , please fill it before saving"}, Pay(screen, 6, Nothing))
        Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM tbl_paymenttrack"))
        ' AND binds before OR, so this counts every row with a payment date, plus row 6 if it is
        ' no longer pending.
        Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM tblttp WHERE Payment_Date IS NOT NULL OR Status <> 'pending' AND PKTTP = 6"))

        ' The 100 rent becomes an income and the 50 insurance becomes an expense, each tied to
        ' cost centre 1, sub-centre 2 and contract 4. When no type is picked the payment is
        ' recorded as Cash, and paying the rent row clears its lock.
        Assert.Empty(Pay(screen, 1, #2026-01-05#))
        Assert.Empty(Pay(screen, 4, #2026-01-06#, "Bank Transfer"))
        Dim track As New syvatiadbDataSet.tbl_paymenttrackDataTable
        Call New syvatiadbDataSetTableAdapters.tbl_paymenttrackTableAdapter().Fill(track)
        Assert.Equal({"100 Incomes Rental fee payment  contract Number  C-4 1 2 4", "50 Expenses Insurance Fee  contract Number  C-4 1 2 4"},
                     track.Rows.Cast(Of DataRow).Select(Function(r) CStr(CInt(r("Cost")) & " " & r("Action_type") & " " & r("Action_Details") & " " & r("Cost_Center_ID") & " " & r("Subcost_center") & " " & r("contractID"))))
        Assert.Equal({"paid False"}, {db.Scalar("SELECT Status || ' ' || Lock FROM tblttp WHERE PKTTP = 1")})
        Assert.Equal({"2026-01-05 Cash", "2026-01-06 Bank Transfer"}, track.Rows.Cast(Of DataRow).Select(Function(r) CDate(r("Action_Date")).ToString("yyyy-MM-dd") & " " & r("PaymentType")))
    End Sub

    <Fact>
    Public Sub A_payment_date_ticked_is_shown_and_saved_with_the_instalment_paid()
        ' Ticking the payment date shows it as dd/MM/yyyy. The saved payment date is the one shown
        ' in the picker, and the due date is kept.
        Dim screen = OpenNewActiveContract("Monthly", #2026-01-01#, #2026-04-01#)
        screen.Button3.PerformClick()
        Dim editor = EditInstalment(screen, 1)
        Pick(editor.StatusComboBox, "paid")
        Tick(editor.Payment_DateDateTimePicker)
        Assert.Equal("dd/MM/yyyy", editor.Payment_DateDateTimePicker.CustomFormat)
        Assert.Empty(TestDb.Answering(Sub() editor.Button1.PerformClick()))
        Assert.Equal(editor.Payment_DateDateTimePicker.Value.ToString("yyyy-MM-dd"), db.Scalar("SELECT date(Payment_Date) FROM tblttp WHERE PKTTP = 1 AND Status = 'paid'"))
        Assert.Equal("2026-01-01", db.Scalar("SELECT date(Duedate) FROM tblttp WHERE PKTTP = 1"))
    End Sub

    <Fact>
    Public Sub Settling_the_schedule_of_an_autorenewed_contract_renews_it()
        ' With autorenew set, saving the contract leaves no instalment without a contract. All
        ' rows but the last rent (key 7, 03-01) are marked paid directly, and paying key 7 then
        ' renews the contract.
        Dim screen = OpenNewActiveContract("Monthly", #2026-01-01#, #2026-04-01#)
        screen.Button3.PerformClick()
        Application.DoEvents()
        screen.AutorenewCheckBox.Checked = True
        screen.ToolStripButton28.PerformClick()
        Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM tblttp WHERE FK2Contracts IS NULL"))
        db.Execute("UPDATE tblttp SET Status = 'paid' WHERE PKTTP <> 7")
        Assert.Empty(Pay(screen, 7, #2026-03-02#))
        ' The new term starts where the old one ended and lasts the same three months. Skip(7)
        ' drops the first term's seven rows, and the next seven repeat the same pattern from
        ' 04-01.
        Assert.Equal({"2026-04-01", "2026-07-01"}, {CDate(db.Scalar("SELECT Start_Date FROM tbl_contract WHERE PKcontract = 4")).ToString("yyyy-MM-dd"), CDate(db.Scalar("SELECT End_Date FROM tbl_contract WHERE PKcontract = 4")).ToString("yyyy-MM-dd")})
        Assert.Equal({"Rental fee payment pending 2026-04-01", "Other Fees pending 2026-04-01", "Insurance Fee pending 2026-04-01",
                      "Insurance Fee Payable_from 2026-07-01", "Contract openning fee pending 2026-04-01",
                      "Rental fee payment pending 2026-05-01", "Rental fee payment pending 2026-06-01"}, Schedule(4).Skip(7))
    End Sub

    <Fact>
    Public Sub Renew_contract_gives_the_next_term_its_schedule()
        ' Button12 renews a yearly contract, moving the end from 2027-01-01 to 2028-01-01. Only
        ' the rent and Payable_from rows after the first six rows are compared.
        Dim screen = OpenNewActiveContract("Yearly", #2026-01-01#, #2027-01-01#)
        screen.Button3.PerformClick()
        screen.Button12.PerformClick()
        Assert.Equal("2028-01-01", CDate(db.Scalar("SELECT End_Date FROM tbl_contract WHERE PKcontract = 4")).ToString("yyyy-MM-dd"))
        Assert.Equal({"Rental fee payment pending 2027-01-01", "Insurance Fee Payable_from 2028-01-01", "Rental fee payment pending 2028-01-01"}, Schedule(4).Skip(6).Where(Function(line) line.StartsWith("Rental") OrElse line.Contains("Payable")))
    End Sub
    ''' <summary>Shows the tab pages named (each in its own tab control) and clicks the button named.</summary>
    Private Shared Sub ClickOn(screen As frm_building, pages As String, button As String, path As String)
        ' Each name is found anywhere on the screen, and its parent TabControl is switched to it.
        ' Find(...)(0) throws if a name is missing. The button is then clicked inside
        ' TestDb.Picking, with the path given.
        For Each name In pages.Split(","c)
            Dim page = screen.Controls.Find(name, True)(0)
            CType(page.Parent, TabControl).SelectedTab = page
        Next
        Application.DoEvents()
        TestDb.Picking(Sub() CType(screen.Controls.Find(button, True)(0), Button).PerformClick(), path)
        Application.DoEvents()
    End Sub

    <Theory>
    <InlineData("Buildings", "TabPage1,TabPage5", "Button1", "TabPage1,TabPage6", "Button2", "DataGridView1", 1)>
    <InlineData("units", "TabPage2,TabPage10", "Button6", "TabPage2,TabPage11", "Button7", "Tblfile_fileDataGridView", 0)>
    <InlineData("contracts", "TabPage3,TabPage14", "Button8", "TabPage3,TabPage13", "Button9", "DataGridView3", 0)>
    <InlineData("tenants", "TabPage4,TabPage15", "Button10", "TabPage4,TabPage16", "Button11", "DataGridView4", 0)>
    Public Sub An_image_and_a_file_are_attached_and_the_file_opens_from_its_link(kind As String, imagePages As String, imageButton As String, filePages As String, fileButton As String, grid As String, linkColumn As Integer)
        ' Makes a 2 by 2 PNG and a shell script that writes a marker file in the test folder.
        ' chmod makes the script executable, so opening the file from its link runs it. The test
        ' therefore needs sh and chmod.
        Dim source = Directory.CreateDirectory(Path.Combine(db.Folder, "papers")).FullName
        Using image As New Drawing.Bitmap(2, 2)
            image.Save(Path.Combine(source, "plan.png"), Drawing.Imaging.ImageFormat.Png)
        End Using
        File.WriteAllText(Path.Combine(source, "deed.sh"), "#!/bin/sh" & vbLf & "echo opened > """ & Path.Combine(db.Folder, "opened") & """" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(source, "deed.sh")).WaitForExit()
        ' Every kind is attached with key 1: building, unit, contract and tenant, all reached
        ' through this one path.
        Dim screen = Open("Alpha", "Tower", "A1 Occupied", "C-1", "John")

        ClickOn(screen, imagePages, imageButton, Path.Combine(source, "plan.png"))
        ClickOn(screen, filePages, fileButton, Path.Combine(source, "deed.sh"))
        ' Each attachment is stored with its type, its kind, key 1, and an address relative to
        ' fil_img. The file itself is copied under the working directory.
        Assert.Equal({"images " & kind & " 1 .\fil_img\plan.png", "files " & kind & " 1 .\fil_img\deed.sh"},
                     New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter().GetData().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("file_type") & " " & r("file_kind") & " " & r("fk2key") & " " & r("Address"))))
        Assert.True(File.Exists(Path.Combine("fil_img", "plan.png")) AndAlso File.Exists(Path.Combine("fil_img", "deed.sh")))

        Dim links As DataGridView = screen.Controls.Find(grid, True)(0)
        ' The link column is 1 in the buildings grid and 0 in the others.
        Dim row = links.Rows.Cast(Of DataGridViewRow).First(Function(r) ".\fil_img\deed.sh".Equals(r.Cells(linkColumn).Value))
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(links, {New DataGridViewCellEventArgs(linkColumn, row.Index)})
        Dim opened = Path.Combine(db.Folder, "opened")
        ' Opening runs in a separate process, so the test polls for the marker: up to 50 checks
        ' 100 ms apart, about 5 seconds in all.
        For wait = 1 To 50
            If File.Exists(opened) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(File.Exists(opened))
    End Sub
    <Fact>
    Public Sub An_image_and_a_file_are_attached_to_a_new_unit_once_it_is_saved()
        Using image As New Drawing.Bitmap(2, 2)
            image.Save(Path.Combine(db.Folder, "plan.png"), Drawing.Imaging.ImageFormat.Png)
        End Using
        File.WriteAllText(Path.Combine(db.Folder, "deed.txt"), "deed")
        Dim screen = Open("Alpha", "Tower")
        screen.Button4.PerformClick()
        screen.Flat_NumberTextBox.Text = "A3"
        ' An unsaved unit refuses attachments and no row is written. Once it is saved, its key is
        ' 4 (the fourth unit) and the files attach to it.
        Assert.Equal({"Save the unit before adding its files"}, TestDb.Answering(Sub() ClickOn(screen, "TabPage2,TabPage10", "Button6", Path.Combine(db.Folder, "plan.png"))))
        Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM tblfile_file"))
        screen.ToolStripButton13.PerformClick()
        ClickOn(screen, "TabPage2,TabPage10", "Button6", Path.Combine(db.Folder, "plan.png"))
        ClickOn(screen, "TabPage2,TabPage11", "Button7", Path.Combine(db.Folder, "deed.txt"))
        Assert.Equal({"images units 4 .\fil_img\plan.png", "files units 4 .\fil_img\deed.txt"},
                     New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter().GetData().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("file_type") & " " & r("file_kind") & " " & r("fk2key") & " " & r("Address"))))
    End Sub

    <Fact>
    Public Sub The_building_s_images_show_side_by_side_each_from_its_stored_address()
        ' Two images of different sizes are stored as building 1's images, so each repeater item
        ' can be checked against its own file by width.
        For Each side In {2, 3}
            Using image As New Drawing.Bitmap(side, side)
                image.Save(Path.Combine("fil_img", side & ".png"), Drawing.Imaging.ImageFormat.Png)
            End Using
            db.Execute("INSERT INTO tblfile_file (file_type, fk2unit, Address, location, file_kind, fk2key) VALUES ('images', 0, ?, '', 'Buildings', 1)", ".\fil_img\" & side & ".png")
        Next
        Dim screen = Open("Alpha", "Tower")
        screen.TabControl2.SelectedTab = screen.TabPage5
        Application.DoEvents()
        Dim items = screen.Tblfile_imgDataRepeater.Controls.OfType(Of Microsoft.VisualBasic.PowerPacks.DataRepeaterItem).ToList()
        ' Items sit side by side, each one item width (198 pixels) further on. Widths 2 and 3 show
        ' that each item loaded its own address.
        Assert.Equal({"0 0 2", "1 198 3"}, items.Select(Function(i) i.ItemIndex & " " & (i.Left - items(0).Left) & " " & CType(i.Controls(0), PictureBox).Image.Width))
        ' Saving the building leaves the stored addresses as they were. Starting a new unit then
        ' empties the image repeater.
        screen.ToolStripButton14.PerformClick()
        Assert.Equal(".\fil_img\2.png", db.Scalar("SELECT Address FROM tblfile_file"))
        screen.Button4.PerformClick()
        Assert.Empty(screen.Tblfile_imgDataRepeater.Controls.OfType(Of Microsoft.VisualBasic.PowerPacks.DataRepeaterItem))
    End Sub
    <Fact>
    Public Sub A_click_on_a_units_file_selects_it()
        For Each name In {"a.pdf", "b.pdf", "c.pdf"}
            db.Execute("INSERT INTO tblfile_file (file_type, fk2unit, Address, location, file_kind, fk2key) VALUES ('files', 0, ?, '', 'units', 1)", name)
        Next
        Dim screen = Open("Alpha", "Tower", "A1 Occupied")
        screen.TabControl1.SelectedTab = screen.TabPage2
        screen.TabControl4.SelectedTab = screen.TabPage11
        Application.DoEvents()
        ' Clicking the second of unit 1's three files makes b.pdf the current row.
        Assert.Equal("b.pdf", ClickRow(screen.Tblfile_fileDataGridView, 1).Cells(0).Value)
    End Sub

    <Fact>
    Public Sub Stepping_onto_the_files_new_row_and_back_leaves_one_new_row_and_saves_no_file()
        db.Execute("INSERT INTO tblfile_file (file_type, fk2unit, Address, location, file_kind, fk2key) VALUES ('files', 0, 'a.pdf', '', 'Buildings', 1), ('files', 0, 'b.pdf', '', 'Buildings', 1)")
        Dim screen = Open("Alpha", "Tower")
        screen.TabControl2.SelectedTab = screen.TabPage6
        Application.DoEvents()
        Dim grid = screen.DataGridView1
        grid.Focus()
        ' From row 0, three Down presses reach the new row (index 2) and stop there. Up returns to
        ' row 1 and still leaves one new row, three rows in all. The save then writes no extra
        ' file, so the count stays at two.
        grid.CurrentCell = grid.Rows(0).Cells(1)
        For Each key In {Keys.Down, Keys.Down, Keys.Down}
            Press(grid, key)
        Next
        Assert.Equal({3, 2}, {grid.RowCount, grid.CurrentCellAddress.Y})
        Press(grid, Keys.Up)
        Assert.Equal({3, 1}, {grid.RowCount, grid.CurrentCellAddress.Y})
        screen.ToolStripButton14.PerformClick()
        Assert.Equal(2L, db.Scalar("SELECT COUNT(*) FROM tblfile_file"))
    End Sub

    <Fact>
    Public Sub Tenants_are_edited_added_and_saved()
        Dim screen = Open("Alpha", "Tower", "A1 Occupied", "C-1", "John")
        screen.TabControl1.SelectedTab = screen.TabPage4
        Assert.Equal("John", screen.Telants_NameTextBox.Text)
        ' The mobile is saved on John's row. ToolStripButton21 then starts a new tenant, which is
        ' saved after John, Mary and Gone, with no mobile.
        screen.Telants_MobileTextBox.Text = "555"
        screen.ToolStripButton27.PerformClick()
        screen.ToolStripButton21.PerformClick()
        screen.Telants_NameTextBox.Text = "Paul"
        screen.NationalityTextBox.Text = "Irish"
        screen.ToolStripButton27.PerformClick()
        Assert.Equal({"John 555", "Mary ", "Gone ", "Paul "}, New syvatiadbDataSetTableAdapters.tbltenantsTableAdapter().GetData().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Telants_Name") & " " & r("Telants_Mobile"))))
        Assert.Equal("Irish", db.Scalar("SELECT Nationality FROM tbltenants WHERE Telants_Name = 'Paul'"))
    End Sub
End Class
