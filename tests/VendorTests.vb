''' <summary>
''' Checks the vendor screen and its work-order edit screen. The constructor seeds vendor types, two
''' vendors with four work orders and two file records, then opens the vendor screen from the main
''' window's menu. Tests pick a vendor in the tree and drive the grid through Raise, Click,
''' OpenWorkOrder, NewWorkOrder and the UserInput helpers, so events and data bindings run as they
''' do for a user's input. The checks read the database afterwards: vendor names, attached files,
''' work orders, the expense a paid order writes to tbl_paymenttrack and the instalment a tenant's
''' order adds to tblttp.
''' </summary>
Public Class VendorTests
    Implements IDisposable

    Private ReadOnly db As New TestDb
    Private ReadOnly main As frm_masterv1 = TestDb.Forms.frm_masterv1
    ''' <summary>
    ''' Read only after the menu click, so it is the instance the main window opened.
    ''' </summary>
    Private ReadOnly screen As frm_vendors

    ''' <summary>
    ''' Vendors Pipes (Plumbing; work orders 1, 2 and 3, one file) and Sparks (Electric; work
    ''' order 4) over the two companies; the vendor screen open.
    ''' </summary>
    Public Sub New()
        db.SeedTwoCompanies()
        ' Type 103 "All" is the filter that lists every vendor, and 201 "Repair" is the action
        ' type whose Lookupitem the grid's rows show.
        db.Execute("INSERT INTO tbllookup (PKLookup, Lookupitem, category) VALUES (?, ?, ?), (?, ?, ?), (?, ?, ?), (?, ?, ?)",
                   101, "Plumbing", "Vendortype", 102, "Electric", "Vendortype", 103, "All", "Vendortype", 201, "Repair", "Action_Subtype")
        db.Execute("INSERT INTO tblvendors (pk_tblvendors, Vendorname, Vendortype, City) VALUES (?, ?, ?, ?), (?, ?, ?, ?)", 1, "Pipes", 101, "Oran", 2, "Sparks", 102, "Tlemcen")
        ' Orders 1 to 3 (tap, pipe, drain) belong to Pipes, on units 1, 2 and 3; order 4 (wiring)
        ' belongs to Sparks. All four start pending with venordlock 'True'.
        db.Execute("INSERT INTO tblvendoraccountttp (Pk2vendoraccountttp, Cost, Action_type, Action_Details, Cost_Center_ID, SubCost_Center, Due_paid, Action_Date, OnAccount, payment_Status, VendorID, venordlock) VALUES " &
                   "(1, 30, 201, 'tap', 1, 1, '2026-05-01', '2026-04-01', 'Owner', 'pending', 1, 'True'), (2, 40, 201, 'pipe', 1, 2, '2026-05-02', '2026-04-02', 'Owner', 'pending', 1, 'True'), " &
                   "(3, 45, 201, 'drain', 2, 3, '2026-05-03', '2026-04-03', 'Owner', 'pending', 1, 'True'), (4, 50, 201, 'wiring', 2, 3, '2026-05-04', '2026-04-04', 'Owner', 'pending', 2, 'True')")
        ' Both files have fk2key 1, but only the one of kind "vendors" belongs to vendor Pipes;
        ' the "Buildings" one must stay out of its list.
        db.Execute("INSERT INTO tblfile_file (file_type, fk2unit, Address, location, file_kind, fk2key) VALUES (?, ?, ?, ?, ?, ?), (?, ?, ?, ?, ?, ?)",
                   "files", 0, ".\fil_img\offer.pdf", "", "vendors", 1, "files", 0, ".\fil_img\plan.pdf", "", "Buildings", 1)
        TestDb.Show(main)
        main.VendorsToolStripMenuItem.PerformClick()
        ' Lets the vendor screen load before its default instance is read.
        Application.DoEvents()
        screen = TestDb.Forms.frm_vendors
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    Private Function Names() As String()
        Return screen.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray()
    End Function

    ''' <summary>Raises a grid's event for a cell as the mouse does (OnCellDoubleClick, OnCellContentClick).</summary>
    Private Shared Sub Raise(grid As DataGridView, handler As String, row As Integer, column As Integer)
        ' The current cell is moved to the event's cell, where a mouse click would leave it.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>Clicks the grid's cell with the mouse, through the window's own handling of the messages.</summary>
    Private Shared Sub Click(grid As DataGridView, row As Integer, column As Integer)
        Dim cell = grid.GetCellDisplayRectangle(column, row, False)
        ' This WndProc is a shared method that takes the handle, the message and its two words;
        ' the message parameter is an enum, so each number is converted to that type.
        Dim send = GetType(NativeWindow).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        ' The left button's down and then its up message, as one click sends them.
        For Each message In {&H201, &H202}
            ' The position word packs y above x. A cell at X 40, Y 20 and 22 high is pressed at x
            ' 45, y 31, that is (31 << 16) Or 45.
            send.Invoke(Nothing, {grid.Handle, [Enum].ToObject(send.GetParameters()(1).ParameterType, message), New IntPtr(1), New IntPtr((cell.Y + cell.Height \ 2) << 16 Or (cell.X + 5))})
        Next
    End Sub

    ''' <summary>Opens a work order in the edit screen as a double-click on its row does (the last row: a new one).</summary>
    Private Function OpenWorkOrder(row As Integer) As frm_Edit_ttp_vendor
        ' The first click of the two makes the cell current as well, the second begins to edit it.
        screen.VendordsDataGridView.CurrentCell = screen.VendordsDataGridView.Rows(row).Cells(1)
        screen.VendordsDataGridView.BeginEdit(True)
        ' Double-clicks column 1 of the row; on the new row this opens an empty order.
        Raise(screen.VendordsDataGridView, "OnCellDoubleClick", row, 1)
        Application.DoEvents()
        ' The default instance is the edit screen that the double-click opened.
        Return TestDb.Forms.frm_Edit_ttp_vendor
    End Function

    ''' <summary>Opens a new work order from the new row and enters its cost and details, on cost center 1 and its sub center 1.</summary>
    Private Function NewWorkOrder(cost As String, details As String) As frm_Edit_ttp_vendor
        Dim edit = OpenWorkOrder(screen.VendordsDataGridView.NewRowIndex)
        Enter(edit.CostTextBox, "Text", cost)
        Enter(edit.Action_DetailsTextBox, "Text", details)
        ' Cost center 1 is building Tower and sub center 1 is unit A1 of the seed.
        Enter(edit.Cost_Center_IDComboBox, "SelectedValue", 1)
        Enter(edit.SubCost_CenterComboBox, "SelectedValue", 1)
        Return edit
    End Function

    <Fact>
    Public Sub The_tree_lists_the_vendors_shows_the_picked_one_and_filters_by_type()
        Assert.Same(main, screen.MdiParent)
        ' One root node per vendor.
        Assert.Equal({"Pipes", "Sparks"}, Names())
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(0)
        Assert.Equal({"Pipes", "Oran"}, {screen.VendornameTextBox.Text, screen.CityTextBox.Text})
        ' Only the three orders of Pipes appear, not Sparks' wiring.
        Assert.Equal({"tap", "pipe", "drain"}, screen.VendordsBindingSource.Cast(Of DataRowView).Select(Function(r) r("Action_Details")))
        Assert.Equal("Repair", screen.VendordsBindingSource(0)("Lookupitem"))
        Assert.Equal({".\fil_img\offer.pdf"}, screen.Tblfile_fileBindingSource.Cast(Of DataRowView).Select(Function(r) r("Address")))

        screen.ComboBox1.SelectedValue = 102
        ' Button3 applies the type in ComboBox1: 102 (Electric) leaves Sparks alone, and 103 (All)
        ' brings both back.
        screen.Button3.PerformClick()
        Assert.Equal({"Sparks"}, Names())
        screen.ComboBox1.SelectedValue = 103
        screen.Button3.PerformClick()
        Assert.Equal({"Pipes", "Sparks"}, Names())
    End Sub

    <Fact>
    Public Sub A_saved_vendor_shows_its_new_name_in_the_tree()
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(1)
        screen.VendornameTextBox.Text = "Sparks Ltd"
        screen.Tbl_contractBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Sparks Ltd", db.Scalar("SELECT Vendorname FROM tblvendors WHERE pk_tblvendors = 2"))
        ' The save both stores the new name and shows it on the vendor's node.
        Assert.Equal({"Pipes", "Sparks Ltd"}, Names())
    End Sub

    <Fact>
    Public Sub The_vendor_shown_stays_shown_after_a_save_or_a_filter()
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(0)
        screen.VendornameTextBox.Text = "Pipes Co"
        screen.Tbl_contractBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Pipes Co", screen.VendornameTextBox.Text)
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(0)
        Pick(screen.ComboBox1, "All")
        screen.Button3.PerformClick()
        ' The edited vendor stays shown, also when the filter is picked from the list with the
        ' mouse.
        Assert.Equal("Pipes Co", screen.VendornameTextBox.Text)
    End Sub

    <Fact>
    Public Sub Filter_at_start_lists_the_vendors_of_the_type_shown()
        screen.Button3.PerformClick()
        ' ComboBox1 shows Plumbing as the screen opens, and Button3 filters by it to Pipes alone.
        Assert.Equal({"Plumbing", "Pipes"}, {screen.ComboBox1.Text, Names().Single})
    End Sub

    <Fact>
    Public Sub An_attached_file_is_copied_recorded_and_opened_from_the_grid()
        ' A file with a unique name outside the test folder, so the screen must copy it in.
        Dim chosen = Path.Combine(Path.GetTempPath(), "quote-" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllText(chosen, "quote")
        ' The copy lands in fil_img under the test folder, which TestDb made the current
        ' directory.
        Directory.CreateDirectory(Path.Combine(db.Folder, "fil_img"))
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(0)
        screen.TabControl1.SelectedTab = screen.TabPage2
        TestDb.Picking(Sub() screen.Button2.PerformClick(), chosen)
        ' Deleted at once, so the text read below can come only from the copy.
        File.Delete(chosen)

        Dim name = Path.GetFileName(chosen)
        Assert.Equal("quote", File.ReadAllText(Path.Combine(db.Folder, "fil_img", name)))
        ' The record keeps the relative address .\fil_img\ plus the name, kind "vendors" and
        ' Pipes' key 1.
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tblfile_file WHERE Address = ? AND file_kind = 'vendors' AND fk2key = 1", ".\fil_img\" & name))
        Dim grid = screen.Tblfile_fileDataGridView
        Application.DoEvents()
        ' The grid lists the seeded offer.pdf and then the new copy.
        Assert.Equal({".\fil_img\offer.pdf", ".\fil_img\" & name}, ColumnValues(grid, 0))
        ' Mono hands no document to a program here: the system's refusal of the named file shows
        ' as .NET's default shows an exception that a handler leaves, once the program has started,
        ' and the program goes on.
        Dim app As New syvatia.My.MyApplication
        Dim shown As New List(Of String)
        TestDb.WhileRunning(Sub() Click(grid, 1, 0), "ThreadExceptionDialog",
            Sub(dialog)
                shown.AddRange(dialog.Controls.Cast(Of Control).Select(Function(c) c.Text))
                ' Ignore lets the program go on instead of ending.
                dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "&Ignore").PerformClick()
            End Sub)
        Assert.Contains("Access denied", shown)
        Assert.False(screen.IsDisposed)
        ' Detaches the UnhandledException handler that the MyApplication instance made above wired
        ' to its own event.
        RemoveHandler app.UnhandledException, [Delegate].CreateDelegate(GetType(ApplicationServices.UnhandledExceptionEventHandler), app, app.GetType().GetMethod("MyApplication_UnhandledException", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance))
    End Sub

    <Fact>
    Public Sub A_file_is_attached_to_a_new_vendor_once_it_is_saved()
        Dim chosen = Path.Combine(db.Folder, "terms.txt")
        File.WriteAllText(chosen, "terms")
        Directory.CreateDirectory(Path.Combine(db.Folder, "fil_img"))
        screen.ToolStripButton1.PerformClick()
        screen.VendornameTextBox.Text = "Bricks"
        screen.TabControl1.SelectedTab = screen.TabPage2
        ' Before the new vendor is saved, the attach shows one message and records nothing: the
        ' count stays at the seeded offer.pdf.
        Assert.Equal({"Save the vendor before adding its files"}, TestDb.Answering(Sub() TestDb.Picking(Sub() screen.Button2.PerformClick(), chosen)))
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tblfile_file WHERE file_kind = 'vendors'"))
        ' Once saved, the new vendor takes key 3 after the seeded 1 and 2, and the same file is
        ' then attached under it.
        screen.Tbl_contractBindingNavigatorSaveItem.PerformClick()
        TestDb.Picking(Sub() screen.Button2.PerformClick(), chosen)
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tblfile_file WHERE Address = '.\fil_img\terms.txt' AND file_kind = 'vendors' AND fk2key = 3"))
    End Sub

    <Fact>
    Public Sub A_work_order_added_from_the_new_row_is_saved_for_the_vendor_once_it_has_a_due_date()
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(1)
        ' Sparks is selected, so the new order belongs to vendor 2.
        Dim edit = OpenWorkOrder(screen.VendordsDataGridView.NewRowIndex)
        Assert.True(edit.Panel1.Enabled)
        Enter(edit.CostTextBox, "Text", "75")
        Enter(edit.Action_DetailsTextBox, "Text", "socket")
        Enter(edit.Action_typeComboBox, "SelectedValue", 201)
        Enter(edit.Cost_Center_IDComboBox, "SelectedValue", 2)
        Enter(edit.SubCost_CenterComboBox, "SelectedValue", 3)
        Enter(edit.Payment_StatusComboBox, "SelectedItem", "pending")
        Enter(edit.OnAccountComboBox, "SelectedItem", "Owner")
        ' Without a due date the save shows one message and adds no row: the count stays at the
        ' four seeded orders.
        Dim texts = TestDb.Answering(Sub() edit.Button1.PerformClick())
        Assert.Equal({"payment date is empty , please fill it before saving"}, texts)
        Assert.Equal(4L, db.Scalar("SELECT COUNT(*) FROM tblvendoraccountttp"))

        Enter(edit.Due_paidDateTimePicker, "Checked", True)
        Enter(edit.Due_paidDateTimePicker, "Value", #2026-07-01#)
        edit.Button1.PerformClick()
        Application.DoEvents()
        ' Saved pending, the order keeps venordlock 'True'.
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tblvendoraccountttp WHERE VendorID = 2 AND Cost = 75 AND Action_Details = 'socket' AND Action_type = 201 AND SubCost_Center = 3 AND date(Due_paid) = '2026-07-01' AND venordlock = 'True'"))
        ' The grid lists Sparks' wiring and the new socket; with its new row that makes three grid
        ' rows.
        Assert.Equal({"wiring", "socket"}, screen.VendordsBindingSource.Cast(Of DataRowView).Select(Function(r) r("Action_Details")))
        Assert.Equal(3, screen.VendordsDataGridView.Rows.Count)
        ' An order on the owner's account adds no instalment to tblttp.
        Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM tblttp"))
    End Sub

    <Fact>
    Public Sub A_new_work_order_shows_no_action_type_or_cost_center_until_they_are_picked()
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(1)
        Dim edit = OpenWorkOrder(screen.VendordsDataGridView.NewRowIndex)
        Assert.Equal({"", ""}, {edit.Action_typeComboBox.Text, edit.Cost_Center_IDComboBox.Text})
    End Sub

    <Fact>
    Public Sub A_pick_of_the_unit_already_selected_shows_it_and_offers_its_tenant()
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(1)
        Dim edit = OpenWorkOrder(screen.VendordsDataGridView.NewRowIndex)
        Pick(edit.Cost_Center_IDComboBox, "Block")
        Pick(edit.SubCost_CenterComboBox, "B1")
        ' Picked again, the building empties the unit box.
        Pick(edit.Cost_Center_IDComboBox, "Block")
        Pick(edit.SubCost_CenterComboBox, "B1")
        Pick(edit.OnAccountComboBox, "Tenant")
        Assert.Equal({"B1", "Tenant"}, {edit.SubCost_CenterComboBox.Text, edit.OnAccountComboBox.Text})
        ' Unit B1 is unit 3, so its contract C-2 is the one offered.
        Assert.Equal({"C-2"}, edit.TblcontractBindingSource.Cast(Of DataRowView).Select(Function(r) r("Contract_Number")))
    End Sub

    <Fact>
    Public Sub Paying_a_work_order_records_the_expense_but_not_without_its_action_date()
        ' Order 1 loses its action date, which the paid save then asks for.
        db.Execute("UPDATE tblvendoraccountttp SET Action_Date = NULL WHERE Pk2vendoraccountttp = 1")
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(0)
        ' A double-click on a column's header (as .NET's grid raises it), an order's row current, opens no order.
        screen.VendordsDataGridView.CurrentCell = screen.VendordsDataGridView.Rows(0).Cells(1)
        ' Row -1 in the event's arguments stands for the header row.
        screen.GetType().GetMethod("VendordsDataGridView_CellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(screen, {screen.VendordsDataGridView, New DataGridViewCellEventArgs(1, -1)})
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is frm_Edit_ttp_vendor)
        Dim edit = OpenWorkOrder(0)
        Assert.Equal("tap", edit.Action_DetailsTextBox.Text)
        Enter(edit.Payment_StatusComboBox, "SelectedItem", "paid")
        ' Marking the order paid puts Cash in the payment type box without any pick.
        Assert.Equal("Cash", edit.ComboBox1.Text)
        Enter(edit.ComboBox1, "Text", "Cash")
        Dim texts = TestDb.Answering(Sub() edit.Button1.PerformClick())
        ' This message has two spaces after "payment", unlike the due date's, and no expense row
        ' is written.
        Assert.Equal({"payment  date is empty , please fill it before saving"}, texts)
        Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM tbl_paymenttrack"))

        ' Tick checks the picker by a mouse press on its check box; the day is then picked from
        ' its calendar.
        Tick(edit.Action_DateDateTimePicker)
        PickDate(edit.Action_DateDateTimePicker, #2026-04-20#)
        edit.Button1.PerformClick()
        Application.DoEvents()
        ' The expense carries the order's cost, its building and unit, and the new action date
        ' into tbl_paymenttrack as Expenses, with the details followed by "  contract Number  ".
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tbl_paymenttrack WHERE Cost = 30 AND Action_type = 'Expenses' AND Action_Details LIKE 'tap  contract Number  %' AND Cost_Center_ID = 1 AND Subcost_center = 1 AND date(Action_Date) = '2026-04-20'"))
        ' The order itself turns paid with Cash and venordlock 'False'.
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tblvendoraccountttp WHERE Pk2vendoraccountttp = 1 AND payment_Status = 'paid' AND PaymentType = 'Cash' AND date(Action_Date) = '2026-04-20' AND venordlock = 'False'"))
        Assert.Equal("paid", screen.VendordsDataGridView.Rows(0).Cells("payment_Status").Value)
    End Sub

    <Fact>
    Public Sub A_new_work_order_saved_paid_after_a_paid_one_was_opened_records_its_expense_and_reopens_locked()
        db.Execute("UPDATE tblvendoraccountttp SET payment_Status = 'paid' WHERE Pk2vendoraccountttp = 1")
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(0)
        ' A paid order is opened and left through Button2 first; the new order that follows must
        ' still record its expense.
        OpenWorkOrder(0).Button2.PerformClick()
        Dim edit = NewWorkOrder("80", "boiler")
        Enter(edit.Payment_StatusComboBox, "SelectedItem", "paid")
        Enter(edit.Action_DateDateTimePicker, "Checked", True)
        ' Both dates are only checked, so they keep the pickers' own values.
        Enter(edit.Due_paidDateTimePicker, "Checked", True)
        edit.Button1.PerformClick()
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tbl_paymenttrack WHERE Cost = 80 AND Action_Details LIKE 'boiler  contract Number%'"))
        Assert.Equal("False", db.Scalar("SELECT venordlock FROM tblvendoraccountttp WHERE Action_Details = 'boiler'"))
        ' Row 3 is the new boiler order after tap, pipe and drain; saved paid, it reopens with
        ' Panel1 disabled.
        Assert.False(OpenWorkOrder(3).Panel1.Enabled)
    End Sub

    <Fact>
    Public Sub A_work_order_on_account_of_the_tenant_charges_the_contract_a_pending_instalment()
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(0)
        Dim edit = NewWorkOrder("60", "paint")
        Enter(edit.OnAccountComboBox, "SelectedItem", "Tenant")
        ' The tenant's account enables the contract box.
        Assert.True(edit.ContractIDComboBox.Enabled)
        Enter(edit.ContractIDComboBox, "SelectedValue", 1)
        Enter(edit.Payment_StatusComboBox, "SelectedItem", "pending")
        Enter(edit.Due_paidDateTimePicker, "Checked", True)
        Enter(edit.Due_paidDateTimePicker, "Value", #2026-08-01#)
        edit.Button1.PerformClick()

        ' The tenant's order adds a pending instalment to contract 1: due 1 Aug, value 60, no
        ' payment date, the details as description and ContractItem 'No'.
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tblttp WHERE FK2Contracts = 1 AND date(Duedate) = '2026-08-01' AND Paymnetvalue = 60 AND Status = 'pending' AND Payment_Date IS NULL AND Description = 'paint' AND ContractItem = 'No'"))
        Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM tblvendoraccountttp WHERE VendorID = 1 AND OnAccount = 'Tenant' AND ContractID = 1"))
        ' The new order's grid row shows its contract's number.
        Assert.Equal("C-1", screen.VendordsBindingSource.Cast(Of DataRowView).Last()("Contract_Number"))
    End Sub

    <Fact>
    Public Sub Vouchers_show_just_the_selected_work_orders()
        screen.TreeView1.SelectedNode = screen.TreeView1.Nodes(0)
        Application.DoEvents()
        screen.VendordsDataGridView.Rows(0).Selected = True
        ' Rows 0 and 2 are orders 1 (tap) and 3 (drain); order 2 is left out.
        screen.VendordsDataGridView.Rows(2).Selected = True
        screen.Button1.PerformClick()
        Application.DoEvents()

        Dim voucher = TestDb.Forms.frm_rpt_v_voucher
        Assert.Same(main, voucher.MdiParent)
        ' The viewer's grid is bound to the voucher screen's own binding source.
        Dim shown As BindingSource = voucher.ReportViewer1.Grid.DataSource
        Assert.Same(voucher.QryvendorvoucherBindingSource, shown)
        ' Sorted, since the check does not rely on the row order.
        Assert.Equal({1, 3}, shown.Cast(Of DataRowView).Select(Function(r) CInt(r("Pk2vendoraccountttp"))).OrderBy(Function(k) k))
        Assert.Equal("Pipes", shown(0)("Vendorname"))
    End Sub
End Class
