''' <summary>
''' Checks the payment-tracking screen and its report screen. The constructor puts three
''' tbl_paymenttrack rows, three tblttp instalments and two tblvendoraccountttp costs over the two
''' seeded companies. On the payment screen a node click filters the grid, and Button1 deletes the
''' selected grid rows and rebuilds the tree with its expand state kept. On the report screen
''' ComboBox1 names a report and a node click runs it for that node, over all time while CheckBox1
''' is checked, otherwise between the two pickers.
''' </summary>
Public Class PaymentTests
    Implements IDisposable

    Private ReadOnly db As New TestDb

    Public Sub New()
        db.SeedTwoCompanies()
        Dim insert = New syvatiadbDataSetTableAdapters.tbl_paymenttrackTableAdapter()
        ' The sixth and seventh values are the building and unit keys that the node clicks filter
        ' on: rent A1 on 1/1, rent B1 on 2/3, repair A2 on 1/2.
        insert.Insert(100, "Incomes", "rent A1", 1, #2026-01-10#, 1, 1, "", 1, 1, "1", "cash", "")
        insert.Insert(70, "Incomes", "rent B1", 1, #2026-03-10#, 2, 3, "", 2, 1, "1", "cash", "")
        insert.Insert(30, "Expenses", "repair A2", 1, #2026-05-10#, 1, 2, "", 0, 1, "1", "cash", "")
        Dim ttp = New syvatiadbDataSetTableAdapters.tblttpTableAdapter()
        ttp.Insert(1, #2026-01-01#, 100, "paid", #2026-01-10#, "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(1, #2026-02-01#, 100, "pending", Nothing, "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(2, #2026-03-01#, 70, "paid", #2026-03-10#, "Rental fee payment", "T", "", "", "True", "", "Yes")
        db.Execute("INSERT INTO tblvendoraccountttp (Cost, Action_Details, Cost_Center_ID, SubCost_Center, Due_paid, payment_Status) VALUES (?, ?, ?, ?, ?, ?), (?, ?, ?, ?, ?, ?)",
                   30, "repair", 1, 2, #2026-05-01#, "pending", 40, "paint", 2, 3, #2026-06-01#, "pending")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    <Fact>
    Public Sub Payment_tracking_filters_by_node_and_deletes_the_selected_payments()
        Dim screen = TestDb.Forms.frm_paymenttrk
        TestDb.Show(screen)
        Assert.Equal({"Alpha", "Beta"}, screen.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        ' This tree names a unit by its number alone, unlike the main window's "A1 Occupied".
        Assert.Equal("A2", screen.TreeView1.Nodes(0).Nodes(0).Nodes(1).Text)
        Assert.Equal(3, screen.Payment_TrkBindingSource.Count)

        TestDb.ClickNode(screen.TreeView1.Nodes(0))
        ' Alpha keeps rent A1 and repair A2; rent B1 belongs to Beta.
        Assert.Equal(2, screen.Payment_TrkBindingSource.Count)
        TestDb.ClickNode(screen.TreeView1.Nodes(0).Nodes(0).Nodes(1))
        Assert.Equal("repair A2", screen.Payment_TrkBindingSource.Current("Action_Details"))

        screen.Payment_TrkDataGridView.Rows(0).Selected = True
        screen.Button1.PerformClick()
        Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM tbl_paymenttrack WHERE Action_Details = ?", "repair A2"))
        Assert.Equal(2L, db.Scalar("SELECT COUNT(*) FROM tbl_paymenttrack"))
    End Sub

    <Fact>
    Public Sub The_expanded_nodes_stay_expanded_after_a_delete_rebuilds_the_tree_also_for_keys_above_20()
        db.Execute("INSERT INTO tblcompanyinfo VALUES (21, 'Gamma')")
        db.Execute("INSERT INTO tblbuildings (ID, fkcompany, Property_name) VALUES (25, 21, 'Hall')")
        db.Execute("INSERT INTO tbl_units (pkunits, PropertyID, Flat_Number) VALUES (40, 25, 'H1')")
        Dim screen = TestDb.Forms.frm_paymenttrk
        TestDb.Show(screen)
        screen.TreeView1.Nodes(1).Expand()
        screen.TreeView1.Nodes(2).Expand()
        screen.TreeView1.Nodes(2).Nodes(0).Expand()
        screen.Payment_TrkDataGridView.Rows(0).Selected = True
        screen.Button1.PerformClick()
        ' The delete rebuilt the tree, yet both nodes stay expanded, also under company key 21 and
        ' building key 25.
        Assert.True(screen.TreeView1.Nodes(1).IsExpanded AndAlso screen.TreeView1.Nodes(2).Nodes(0).IsExpanded)

        Dim reports = TestDb.Forms.frm_rpt_paymenttrk
        TestDb.Show(reports)
        reports.TreeView1.Nodes(2).Nodes(0).Expand()
        ' The report screen records the expanded building Hall in arr under level 1 and its key
        ' 25.
        Assert.Equal("Yes", reports.arr(1, 25))
    End Sub

    ''' <summary>Runs a report of the report screen for a tree node; returns what its viewer shows.</summary>
    Private Shared Function Report(screen As frm_rpt_paymenttrk, name As String, node As TreeNode) As BindingSource
        screen.ComboBox1.Text = name
        TestDb.ClickNode(node)
        screen.ReportViewer1.RefreshReport()
        ' The viewer's first data source holds the rows the report was given; the theory compares
        ' their count.
        Return screen.ReportViewer1.LocalReport.DataSources(0).Value
    End Function

    <Theory>
    <InlineData("Payment_Tracking_Report", 2, 1, 1)>
    <InlineData("Payment_entitlements", 2, 1, 1)>
    <InlineData("Financial_position", 1, 1, 1)>
    <InlineData("Summary_Financial_position", 1, 1, 1)>
    <InlineData("Revenue acurred", 1, 1, 0)>
    <InlineData("Expenses acurred", 1, 1, 0)>
    Public Sub Each_report_shows_its_rows_for_a_node_and_a_date_range(name As String, allTime As Integer, inRange As Integer, otherCompanyInRange As Integer)
        Dim screen = TestDb.Forms.frm_rpt_paymenttrk
        TestDb.Show(screen)
        Dim alpha = screen.TreeView1.Nodes(0)
        Assert.True(screen.CheckBox1.Checked)
        ' For Payment_Tracking_Report, Alpha's all-time rows are rent A1 (10 Jan) and repair A2
        ' (10 May), so 2.
        Assert.Equal(allTime, Report(screen, name, alpha).Count)

        screen.CheckBox1.Checked = False
        screen.DateTimePicker1.Value = #2026-01-05#
        screen.DateTimePicker2.Value = #2026-05-05#
        ' Between 5 Jan and 5 May Alpha keeps only rent A1 and Beta keeps rent B1 (10 Mar).
        ' Payment_entitlements keeps Alpha's 1 Feb instalment but not 1 Jan, and Beta's 1 Mar. Run
        ' under en-GB, the same counts show the range is read the same with the day written first.
        DayFirst(Sub()
                     Assert.Equal(inRange, Report(screen, name, alpha).Count)
                     Assert.Equal(otherCompanyInRange, Report(screen, name, screen.TreeView1.Nodes(1)).Count)
                 End Sub)
    End Sub
End Class
