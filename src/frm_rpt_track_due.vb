''' <summary>The tenant due dates report: the dues of Trackingdues within frm_rpt_filters' range.</summary>
Public Class frm_rpt_track_due

    Private Sub frm_rpt_track_due_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TrackingduesTableAdapter.Fill(Me.syvatiadbDataSet.Trackingdues)
        If frm_rpt_filters.durationfilter = 1 Then
            ' The whole days of the range in the invariant #...# form, as frm_rpt_fposition does.
            TrackingduesBindingSource.Filter = "Duedate >= #" + frm_rpt_filters.startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "# And Duedate < #" + frm_rpt_filters.enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "#"
        End If
        Me.ReportViewer1.RefreshReport()
        frm_rpt_filters.durationfilter = 0
    End Sub
End Class
