''' <summary>
''' Checks the main window's report menu. Each item opens the frm_rpt_filters dialog. Its Button1
''' opens the named report screen as a child of the main window, with rows limited to the picked
''' days or taken from the whole period, and its Button2 opens nothing. The constructor seeds three
''' tblttp dues (1 Jan, 1 Feb and 1 Mar; the first and third paid) and shows the main window, whose
''' menu Run goes through.
''' </summary>
Public Class ReportFilterTests
    Implements IDisposable

    Private ReadOnly db As New TestDb
    Private ReadOnly main As frm_masterv1 = TestDb.Forms.frm_masterv1

    Public Sub New()
        db.SeedTwoCompanies()
        Dim ttp = New syvatiadbDataSetTableAdapters.tblttpTableAdapter()
        ttp.Insert(1, #2026-01-01#, 100, "paid", #2026-01-10#, "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(1, #2026-02-01#, 100, "pending", Nothing, "Rental fee payment", "T", "", "", "True", "", "Yes")
        ttp.Insert(2, #2026-03-01#, 70, "paid", #2026-03-10#, "Rental fee payment", "T", "", "", "True", "", "Yes")
        TestDb.Show(main)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the filters from the menu item, runs them for the days 2026-01-10..2026-03-01 picked at
    ''' a time of day (or the whole period) and returns the viewer of the report screen that opened.
    ''' </summary>
    Private Function Run(item As ToolStripMenuItem, report As String, wholePeriod As Boolean) As Microsoft.Reporting.WinForms.ReportViewer
        item.PerformClick()
        Dim filters = TestDb.Forms.frm_rpt_filters
        filters.CheckBox1.Checked = wholePeriod
        filters.DateTimePicker1.Value = #2026-01-10 13:30#
        filters.DateTimePicker2.Value = #2026-03-01 09:15#
        filters.Button1.PerformClick()
        ' Lets the report screen open and load before it is looked up.
        Application.DoEvents()
        Assert.Equal(0, CInt(filters.durationfilter))
        ' The report screen is fetched by its My.Forms property name, the theory's second value.
        Dim screen As Form = CallByName(TestDb.Forms, report, CallType.Get)
        Assert.Same(main, screen.MdiParent)
        Return screen.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer).Single()
    End Function

    <Theory>
    <InlineData("Financial position", "frm_rpt_fposition", "syvatia.rpt_f_postion.rdlc", 1, 2)>
    <InlineData("Summary financial position", "frm_rpt_sfposition", "syvatia.Srpt_f_postion.rdlc", 1, 2)>
    <InlineData("Tenant due dates", "frm_rpt_track_due", "syvatia.rpt_tracking_dues_c.rdlc", 2, 3)>
    Public Sub Each_report_shows_the_rows_of_the_days_in_the_range_or_the_whole_period(item As String, report As String, definition As String, inRange As Integer, whole As Integer)
        Dim menuItem = main.ReportsToolStripMenuItem.DropDownItems.Cast(Of ToolStripMenuItem).Single(Function(i) i.Text = item)
        Dim viewer = Run(menuItem, report, False)
        Assert.Equal(definition, viewer.LocalReport.ReportEmbeddedResource)
        ' Tenant due dates keeps 1 Feb and 1 Mar of the three dues: 1 Mar counts although its
        ' picker holds 09:15, and 1 Jan falls before 10 Jan.
        Assert.Equal(inRange, viewer.Grid.Rows.Count)
        ' Closing disposes this default instance, so the whole-period run gets a new screen.
        viewer.FindForm().Close()

        Assert.Equal(whole, Run(menuItem, report, True).Grid.Rows.Count)
    End Sub

    <Fact>
    Public Sub Closing_the_dialog_opens_no_report()
        main.FinancialPositionToolStripMenuItem.PerformClick()
        TestDb.Forms.frm_rpt_filters.Button2.PerformClick()
        Application.DoEvents()
        ' Closing the dialog with Button2 leaves the main window with no child.
        Assert.Empty(main.MdiChildren)
    End Sub

    <Fact>
    Public Sub Another_report_from_the_menu_retitles_an_open_dialog()
        main.TenantDueDatesToolStripMenuItem.PerformClick()
        main.SummaryFinancialPositionToolStripMenuItem.PerformClick()
        ' The second click changes the title of the dialog that is still open, and the main window
        ' keeps a single child.
        Assert.Equal("Summary Financial position", TestDb.Forms.frm_rpt_filters.Reportname.Text)
        Assert.Single(main.MdiChildren)
    End Sub
End Class
