''' <summary>
''' Shows one of six locally rendered reports, picked in ComboBox1 and narrowed by the clicked tree
''' node and an optional date range. Load fills the dataset tables once. After that, each tree click
''' or Button1 press turns the node into Filter1 and adds a date-range clause unless CheckBox1 has
''' switched on all-time mode. The result goes to that report's BindingSource, which is handed to a
''' ReportViewer as DataSet1. Filter1, filterdate and Lastclick persist between events: a tree click
''' records which report family built Filter1, and Button1 discards Filter1 when that family differs
''' from the selected report. Expand and collapse events keep arr in step with the tree.
''' </summary>
Public Class frm_rpt_paymenttrk

    ''' <summary>
    ''' Holds expand state, "Yes" or "No", indexed by node level and node Name, as the main window's
    ''' does. Name must convert to an integer.
    ''' </summary>
    Public arr(4, 10000) As String
    ''' <summary>
    ''' 0 means the two pickers bound the rows and 1 means all-time; only CheckBox1 changes it. It
    ''' is held as the text "0" or "1", and the comparisons with 0 convert it back to a number.
    ''' </summary>
    Public durationfilter As String = 0
    ''' <summary>
    ''' Set from the pickers at the start of every dated run; all-time runs leave the previous
    ''' values in place.
    ''' </summary>
    Public startdate, enddate As Date
    Public Reportname_st As String
    ''' <summary>
    ''' Node part of the row filter, such as "fkcompany = 7" after a click on a company node named
    ''' 7. It survives across events, so Button1 can reuse the one built by the last tree click.
    ''' </summary>
    Public Filter1 As String = ""

    ''' <summary>
    ''' Records the report family whose columns Filter1 was built against: "Pay", "due", "pos" or
    ''' "Spos". Button1 compares it with the selected report to decide whether Filter1 still fits.
    ''' </summary>
    Dim Lastclick As String

    ''' <summary>
    ''' Name of the date column the range clause tests; each report branch sets it before building
    ''' the clause, so its starting value only matters until the first run.
    ''' </summary>
    Dim filterdate As String = "Action_date"

    ''' <summary>
    ''' Switches the picker to short date display once a value is chosen; the second picker's
    ''' handler does the same.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        DateTimePicker1.Format = DateTimePickerFormat.Short
    End Sub
    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        DateTimePicker2.Format = DateTimePickerFormat.Short
    End Sub

    ''' <summary>
    ''' Loads all four tables the reports read before the first render, so later clicks only change
    ''' filters and never query again.
    ''' </summary>
    Private Sub frm_rpt_paymenttrk_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.qry_fpositionTableAdapter.Fill(Me.SyvatiadbDataSet.qry_fposition)

        Me.TrackingduesTableAdapter.Fill(Me.SyvatiadbDataSet.Trackingdues)
        ' Clearing the filter before the fill lets every payment row through until a node or date
        ' range narrows it.
        Me.Payment_TrkBindingSource.Filter = ""
        Me.Payment_TrkTableAdapter.Fill(Me.SyvatiadbDataSet.payment_Trk)
        Me.Expenses_accureTableAdapter.Fill(Me.SyvatiadbDataSet.expenses_accure)

        ' Runs only after the four fills, so it sees tables that already hold rows.
        reptreeviewupdatepayment()

        ' First render uses whatever data source the designer attached to the viewer; later
        ' renders replace the viewer entirely.
        Me.ReportViewer1.RefreshReport()

    End Sub
    Private Sub TreeView1_AfterCollapse(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCollapse
        ' Level must lie in 0 to 4 and Name in 0 to 10000, the bounds of arr, or the assignment
        ' throws.
        arr(e.Node.Level, e.Node.Name) = "No"
    End Sub
    ''' <summary>
    ''' Mirror of the collapse handler: marks the node as open at its level and Name.
    ''' </summary>
    Private Sub TreeView1_AfterExpand(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterExpand
        arr(e.Node.Level, e.Node.Name) = "Yes"
    End Sub
    ''' <summary>
    ''' Each branch below builds Filter1 from the node, joins a date clause over that report's own
    ''' date column, filters a BindingSource, rebuilds the viewer and points it at a compiled report
    ''' definition. Only the branch matching ComboBox1.Text runs, because the six texts differ.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(sender As Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick


        ' Payment tracking keys its node filters on Cost_Center_ID and Subcost_center, unlike the
        ' other reports, and tests dates on Action_date.
        If ComboBox1.Text = "Payment_Tracking_Report" Then

            ' Marks Filter1 as built for payment tracking, so a later Button1 press on this report
            ' keeps it.
            Lastclick = "Pay"
            Payment_TrkBindingSource.Filter = ""
            ' Node Names are spliced in unquoted, so they are compared as numbers. A node whose
            ' Tag matches none of the three cases leaves Filter1 as the previous click left it.
            Select Case e.Node.Tag
                Case "building"

                    Filter1 = "Cost_Center_ID = " & e.Node.Name
                Case "company"
                    Filter1 = "fkcompany = " & e.Node.Name
                Case "unit"
                    Filter1 = "Subcost_center = " & e.Node.Name

            End Select

            If ComboBox1.Text = "Payment_Tracking_Report" Then
                filterdate = "Action_date"

                ' Both picker values are read at click time, so changing a date and clicking again
                ' re-runs with the new range.
                If durationfilter = 0 Then

                    startdate = DateTimePicker1.Value
                    enddate = DateTimePicker2.Value
                    ' The range holds the whole days from the start to the end picker's date, in the
                    ' invariant form that #...# literals need. The node filter and this range are
                    ' joined with And, so a row must pass both.
                    Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                    ' In Visual Basic an empty string equals Nothing here, so a Filter1 cleared to
                    ' "" also takes the Else branch and only the date clause applies.
                    If Not Filter1 = Nothing Then
                        Me.Payment_TrkBindingSource.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                    Else
                        Me.Payment_TrkBindingSource.Filter = (filterdate1)
                    End If

                Else

                    ' All-time mode: only the node filter limits the rows, and an empty Filter1
                    ' lets every row through.
                    Me.Payment_TrkBindingSource.Filter = (Filter1)

                End If

                ' The old viewer is disposed and a fresh one is docked into Panel1, so each render
                ' starts without the earlier report definition or data source.
                Me.Controls.Remove(ReportViewer1)
                ReportViewer1.Dispose()
                ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
                ReportViewer1.Parent = Panel1
                ReportViewer1.Dock = DockStyle.Fill
                ReportViewer1.Visible = True

                ' Clearing first keeps exactly one data source on the report after the Add below.
                Me.ReportViewer1.LocalReport.DataSources.Clear()
                Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
                ' This name must match the dataset name inside the embedded report definition, or
                ' the report cannot bind its data.
                reportsource.Name = "DataSet1"
                reportsource.Value = Me.Payment_TrkBindingSource
                Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.Report1.rdlc"

                ' Renders with the BindingSource's current filter, so the filter must be set
                ' before this call.
                ReportViewer1.RefreshReport()
            End If

        End If

        ' Payment entitlements filter the Duereport source on Duedate and key units on pkunits.
        ' They share the "due" family with the two accrued reports below.
        If ComboBox1.Text = "Payment_entitlements" Then
            Lastclick = "due"
            filterdate = "Duedate"
            Payment_TrkBindingSource.Filter = ""
            Select Case e.Node.Tag
                Case "building"
                    Filter1 = "PropertyID = " & e.Node.Name
                Case "company"
                    Filter1 = "fkcompany = " & e.Node.Name
                Case "unit"
                    Filter1 = "pkunits = " & e.Node.Name

            End Select

            filterdate = "Duedate"

            If durationfilter = 0 Then
                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    ' Same join as payment tracking: node filter And (date clause), applied here
                    ' to Duereport.
                    Me.Duereport.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.Duereport.Filter = (filterdate1)
                End If

            Else

                Me.Duereport.Filter = (Filter1)
            End If
            Me.Controls.Remove(ReportViewer1)
            ReportViewer1.Dispose()
            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            ReportViewer1.Parent = Panel1
            ReportViewer1.Dock = DockStyle.Fill
            ReportViewer1.Visible = True


            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.Duereport
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            ' The same report definition also serves Revenue acurred; only the filter differs
            ' between them.
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.rpt_tracking_dues_c.rdlc"
            ReportViewer1.RefreshReport()
            Me.ReportViewer1.RefreshReport()

        End If


        ' Financial position reads qry_fposition through its BindingSource, tests dates on
        ' Payment_Date and keys units on fk2unit.
        If ComboBox1.Text = "Financial_position" Then
            Lastclick = "pos"
            filterdate = "Payment_Date"
            qry_fpositionBindingSource.Filter = ""
            ' Same node mapping as the summary report below, though each report keeps its own
            ' Lastclick value.
            Select Case e.Node.Tag
                Case "building"
                    Filter1 = "PropertyID = " & e.Node.Name
                Case "company"
                    Filter1 = "fkcompany = " & e.Node.Name
                Case "unit"
                    Filter1 = "fk2unit = " & e.Node.Name

            End Select

            If durationfilter = 0 Then
                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    Me.qry_fpositionBindingSource.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.qry_fpositionBindingSource.Filter = (filterdate1)
                End If

            Else

                Me.qry_fpositionBindingSource.Filter = (Filter1)

            End If
            Me.Controls.Remove(ReportViewer1)
            ReportViewer1.Dispose()
            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            ReportViewer1.Parent = Panel1
            ReportViewer1.Dock = DockStyle.Fill
            ReportViewer1.Visible = True


            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.qry_fpositionBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            ' Detailed layout; the summary branch binds the same filtered source to a different
            ' definition.
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.rpt_f_postion.rdlc"
            ReportViewer1.RefreshReport()


        End If

        ' Builds exactly the same filter as Financial_position on the same BindingSource; only the
        ' embedded report definition differs.
        If ComboBox1.Text = "Summary_Financial_position" Then
            Lastclick = "Spos"
            filterdate = "Payment_Date"
            qry_fpositionBindingSource.Filter = ""
            Select Case e.Node.Tag
                Case "building"
                    Filter1 = "PropertyID = " & e.Node.Name
                Case "company"
                    Filter1 = "fkcompany = " & e.Node.Name
                Case "unit"
                    Filter1 = "fk2unit = " & e.Node.Name

            End Select

            If durationfilter = 0 Then
                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    Me.qry_fpositionBindingSource.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.qry_fpositionBindingSource.Filter = (filterdate1)
                End If

            Else

                Me.qry_fpositionBindingSource.Filter = (Filter1)

            End If
            Me.Controls.Remove(ReportViewer1)
            ReportViewer1.Dispose()
            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            ReportViewer1.Parent = Panel1
            ReportViewer1.Dock = DockStyle.Fill
            ReportViewer1.Visible = True


            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.qry_fpositionBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.Srpt_f_postion.rdlc"
            ReportViewer1.RefreshReport()


        End If

        ' Revenue accrued reuses the entitlements filter and adds Status='Pending', so only
        ' pending dues are shown.
        If ComboBox1.Text = "Revenue acurred" Then
            Lastclick = "due"
            filterdate = "Duedate"
            Payment_TrkBindingSource.Filter = ""
            Select Case e.Node.Tag
                Case "building"
                    Filter1 = "PropertyID = " & e.Node.Name
                Case "company"
                    Filter1 = "fkcompany = " & e.Node.Name
                Case "unit"
                    Filter1 = "pkunits = " & e.Node.Name

            End Select

            filterdate = "Duedate"

            If durationfilter = 0 Then
                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    ' For example, unit node 12 with both pickers on one day gives "pkunits = 12
                    ' And ( Duedate >= #that day# And Duedate < #next day#) And Status='Pending'".
                    Me.Duereport.Filter = (Filter1 & " And ( " & filterdate1 & ")" & " And Status='Pending'")
                Else
                    Me.Duereport.Filter = (filterdate1 & " And Status='Pending'")
                End If


            Else

                Me.Duereport.Filter = (Filter1 & " And Status='Pending'")

            End If

            Me.Controls.Remove(ReportViewer1)
            ReportViewer1.Dispose()
            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            ReportViewer1.Parent = Panel1
            ReportViewer1.Dock = DockStyle.Fill
            ReportViewer1.Visible = True


            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.Duereport

            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.rpt_tracking_dues_c.rdlc"
            ReportViewer1.RefreshReport()
            Me.ReportViewer1.RefreshReport()

        End If

        ' Expenses accrued filters the expenses_accure table and tests dates on Due_paid.
        If ComboBox1.Text = "Expenses acurred" Then
            Lastclick = "due"
            filterdate = "Due_paid"

            Payment_TrkBindingSource.Filter = ""
            Select Case e.Node.Tag
                Case "building"
                    Filter1 = "PropertyID = " & e.Node.Name
                Case "company"
                    Filter1 = "fkcompany = " & e.Node.Name
                Case "unit"
                    Filter1 = "pkunits = " & e.Node.Name

            End Select

            ' Expenses accrued shares the dues reports' PropertyID, fkcompany and pkunits columns,
            ' so it sets their Lastclick above: Run Report keeps the node filter just built.

            Me.Controls.Remove(ReportViewer1)
            ReportViewer1.Dispose()
            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            ReportViewer1.Parent = Panel1
            ReportViewer1.Dock = DockStyle.Fill
            ReportViewer1.Visible = True

            ' The filter is set on the BindingSource, not on the viewer, so building it after the
            ' viewer is replaced changes nothing; the source is attached below.
            If durationfilter = 0 Then
                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    Me.Expenses_accureBindingSource.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.Expenses_accureBindingSource.Filter = (filterdate1)
                End If


            Else

                ' In all-time mode only the node filter applies.
                Me.Expenses_accureBindingSource.Filter = (Filter1)

            End If

            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.Expenses_accureBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            ' Reuses the viewer built above with only this report's source attached.
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.expenses_accure.rdlc"
            ReportViewer1.RefreshReport()

        End If

    End Sub

    ''' <summary>
    ''' Checked means all-time: durationfilter becomes 1 and the pickers are disabled, since no
    ''' branch reads them in that mode. Unchecked restores the range mode.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If Not CheckBox1.Checked = True Then
            durationfilter = 0
            DateTimePicker1.Enabled = True
            DateTimePicker2.Enabled = True


        Else
            durationfilter = 1
            DateTimePicker1.Enabled = False
            DateTimePicker2.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' Re-runs the selected report with the current pickers and check box. It keeps Filter1 only
    ''' when the last tree click built it for the same report family; otherwise Filter1 is cleared
    ''' and the report covers every node.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        If ComboBox1.Text = "Payment_Tracking_Report" Then
            filterdate = "Action_date"
            ' A Filter1 from another family may name columns this table lacks, such as PropertyID,
            ' so it is dropped rather than applied.
            If Not Lastclick = "Pay" Then
                Filter1 = ""

            End If

            ' With both pickers on the same day the clause spans from that midnight up to the
            ' next, because the end bound is the day after the end date and the time of day is
            ' dropped by the format.
            If durationfilter = 0 Then


                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value

                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    Me.Payment_TrkBindingSource.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.Payment_TrkBindingSource.Filter = (filterdate1)
                End If

            Else

                Me.Payment_TrkBindingSource.Filter = (Filter1)

            End If
            ' Unlike the other branches, this one keeps the current viewer; clearing its data
            ' sources replaces the earlier binding before the report definition is set.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.Payment_TrkBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.Report1.rdlc"
            ReportViewer1.RefreshReport()
        End If

        ' Payment entitlements, Revenue acurred and Expenses acurred all accept a Filter1 tagged
        ' "due", so a node picked under one of them carries over to the others.
        If ComboBox1.Text = "Payment_entitlements" Then
            filterdate = "Duedate"
            If Not Lastclick = "due" Then
                Filter1 = ""
            End If

            ' A new viewer for each run, as in the tree click handler.
            Me.Controls.Remove(ReportViewer1)

            ReportViewer1.Dispose()

            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer

            ReportViewer1.Parent = Panel1

            ReportViewer1.Dock = DockStyle.Fill

            ReportViewer1.Visible = True


            If durationfilter = 0 Then

                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                ' Same range rule as the other branches, over Duedate.
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    Me.Duereport.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.Duereport.Filter = (filterdate1)
                End If


            Else

                Me.Duereport.Filter = (Filter1)

            End If



            Me.ReportViewer1.LocalReport.DataSources.Clear()

            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.Duereport
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.rpt_tracking_dues_c.rdlc"
            ReportViewer1.RefreshReport()
        End If

        ' Financial position keeps Filter1 only when the last tree click was made with this report
        ' selected.
        If ComboBox1.Text = "Financial_position" Then

            If Not Lastclick = "pos" Then
                Filter1 = ""
            End If
            filterdate = "Payment_Date"

            Me.Controls.Remove(ReportViewer1)
            ReportViewer1.Dispose()
            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            ReportViewer1.Parent = Panel1
            ReportViewer1.Dock = DockStyle.Fill
            ReportViewer1.Visible = True

            If durationfilter = 0 Then
                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                ' Dated runs combine the kept node filter with the Payment_Date range.
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"


                If Not Filter1 = Nothing Then
                    Me.qry_fpositionBindingSource.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.qry_fpositionBindingSource.Filter = (filterdate1)
                End If


            Else

                Me.qry_fpositionBindingSource.Filter = (Filter1)
            End If
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.qry_fpositionBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.rpt_f_postion.rdlc"
            ReportViewer1.RefreshReport()
        End If

        ' The summary report checks its own "Spos" tag, so a node picked under the detailed
        ' position report is not carried over, even though the columns are the same.
        If ComboBox1.Text = "Summary_Financial_position" Then

            If Not Lastclick = "Spos" Then
                Filter1 = ""
            End If
            filterdate = "Payment_Date"

            Me.Controls.Remove(ReportViewer1)
            ReportViewer1.Dispose()
            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            ReportViewer1.Parent = Panel1
            ReportViewer1.Dock = DockStyle.Fill
            ReportViewer1.Visible = True

            If durationfilter = 0 Then
                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"


                If Not Filter1 = Nothing Then
                    Me.qry_fpositionBindingSource.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.qry_fpositionBindingSource.Filter = (filterdate1)
                End If


            Else

                Me.qry_fpositionBindingSource.Filter = (Filter1)
            End If
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.qry_fpositionBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.Srpt_f_postion.rdlc"
            ReportViewer1.RefreshReport()
        End If

        ' Revenue accrued filters Duereport as entitlements do and always adds the pending-status
        ' test.
        If ComboBox1.Text = "Revenue acurred" Then
            filterdate = "Duedate"

            If Not Lastclick = "due" Then
                Filter1 = ""
            End If
            Me.Controls.Remove(ReportViewer1)
            ReportViewer1.Dispose()
            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
            ReportViewer1.Parent = Panel1
            ReportViewer1.Dock = DockStyle.Fill
            ReportViewer1.Visible = True


            If durationfilter = 0 Then


                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value

                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    ' The status test is appended after the parenthesised date clause, so all
                    ' three parts must hold for a row to show.
                    Me.Duereport.Filter = (Filter1 & " And ( " & filterdate1 & ")" & " And Status='Pending'")
                Else
                    Me.Duereport.Filter = (filterdate1 & " And Status='Pending'")
                End If


            Else

                Me.Duereport.Filter = ("Status='Pending'")

            End If


            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.Duereport
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.rpt_tracking_dues_c.rdlc"
            ReportViewer1.RefreshReport()
        End If

        ' Expenses accrued uses Due_paid as its date column and keeps a "due" Filter1 from the
        ' tree.
        If ComboBox1.Text = "Expenses acurred" Then
            filterdate = "Due_paid"
            If Not Lastclick = "due" Then
                Filter1 = ""

            End If

            Me.Controls.Remove(ReportViewer1)

            ReportViewer1.Dispose()

            ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer

            ReportViewer1.Parent = Panel1

            ReportViewer1.Dock = DockStyle.Fill

            ReportViewer1.Visible = True

            If durationfilter = 0 Then
                startdate = DateTimePicker1.Value
                enddate = DateTimePicker2.Value
                ' Same range construction over Due_paid.
                Dim filterdate1 As String = filterdate & " >= #" & startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#  And " & filterdate & " <  #" & enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                If Not Filter1 = Nothing Then
                    Me.Expenses_accureBindingSource.Filter = (Filter1 & " And ( " & filterdate1 & ")")
                Else
                    Me.Expenses_accureBindingSource.Filter = (filterdate1)
                End If


            Else

                Me.Expenses_accureBindingSource.Filter = ("")

            End If

            ' Binds the filtered expenses source to the expenses report definition and renders it.
            Me.ReportViewer1.LocalReport.DataSources.Clear()
            Dim reportsource As New Microsoft.Reporting.WinForms.ReportDataSource
            reportsource.Name = "DataSet1"
            reportsource.Value = Me.Expenses_accureBindingSource
            Me.ReportViewer1.LocalReport.DataSources.Add(reportsource)
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.expenses_accure.rdlc"
            ReportViewer1.RefreshReport()
        End If


    End Sub

End Class
