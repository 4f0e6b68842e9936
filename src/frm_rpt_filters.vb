''' <summary>
''' Collects an optional date range for a report and opens the report form chosen in the main form.
''' On load it copies the report key from frm_masterv1.Reportname and shows a matching title. The OK
''' button stores durationfilter, startdate and enddate as public fields, then shows the matching
''' report maximized inside frm_masterv1. The report reads these fields in its own Load handler, so
''' they must be set before Show, and frm_rpt_fposition resets durationfilter to 0 afterwards.
''' </summary>
Public Class frm_rpt_filters
    ''' <summary>
    ''' Held as a string: 0 means all dates and 1 means use startdate and enddate, and readers
    ''' compare it with the number 1.
    ''' </summary>
    Public durationfilter As String = 0
    Public startdate As Date
    Public enddate As Date
    Public Reportname_st As String

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Checked means no date limit, so the pickers are disabled because their values are
        ' ignored.
        If CheckBox1.Checked Then

            Label1.Enabled = False
            Label2.Enabled = False
            DateTimePicker1.Enabled = False
            DateTimePicker2.Enabled = False
           
        Else

            Label1.Enabled = True
            Label2.Enabled = True
            DateTimePicker1.Enabled = True
            DateTimePicker2.Enabled = True
 
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckBox1.Checked Then
            durationfilter = 0

        Else
            durationfilter = 1
            ' Picker values keep their time of day, and frm_rpt_fposition widens them to whole
            ' days.
            startdate = DateTimePicker1.Value
            enddate = DateTimePicker2.Value

        End If
        ' Keys must match frm_masterv1.Reportname exactly; an unknown key opens nothing and leaves
        ' this form open.
        If Reportname_st = "rpt_track" Then
            frm_rpt_track_due.MdiParent = frm_masterv1
            frm_rpt_track_due.WindowState = FormWindowState.Maximized
            frm_rpt_track_due.Show()
        End If
        If Reportname_st = "rpt_fposition" Then
            frm_rpt_fposition.MdiParent = frm_masterv1
            frm_rpt_fposition.WindowState = FormWindowState.Maximized
            frm_rpt_fposition.Show()

        End If

        If Reportname_st = "Srpt_fposition" Then
            frm_rpt_sfposition.MdiParent = frm_masterv1
            frm_rpt_sfposition.WindowState = FormWindowState.Maximized
            frm_rpt_sfposition.Show()

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frm_rpt_filters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The key is copied once at load, so later changes in frm_masterv1 are not seen by
        ' Button1.
        Reportname_st = frm_masterv1.Reportname
        If Reportname_st = "rpt_track" Then
            Reportname.Text = "Tenant Due dates Report"
        End If

        If Reportname_st = "rpt_fposition" Then
            Reportname.Text = "Financial position"
        End If

        If Reportname_st = "Srpt_fposition" Then
            Reportname.Text = "Summary Financial position"
        End If
    End Sub

    Private Sub frm_rpt_filters_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged

        ' Undoes any maximize so this dialog stays at its normal size.
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        DateTimePicker1.Format = DateTimePickerFormat.Short
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        DateTimePicker2.Format = DateTimePickerFormat.Short
    End Sub
End Class
