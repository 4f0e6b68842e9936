Imports Microsoft.Reporting.WinForms
Public Class frm_rpt_fposition

    Private Sub frm_rpt_fposition_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.qry_fpositionTableAdapter.Fill(Me.syvatiadbDataSet.qry_fposition)
        If frm_rpt_filters.durationfilter = 1 Then
            ' The whole days from startdate to enddate, whatever time of day the pickers hold; the
            ' invariant MM/dd/yyyy form is what #...# date literals in filter expressions need.
            Dim filterText As String = "Payment_Date >= #" + frm_rpt_filters.startdate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "#  And Payment_Date < #" + frm_rpt_filters.enddate.AddDays(1).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) + "#"
            qry_fpositionBindingSource.Filter = filterText
        Else
            qry_fpositionBindingSource.Filter = Nothing
        End If
        Me.qry_fpositionTableAdapter.Fill(Me.syvatiadbDataSet.qry_fposition)
        Me.ReportViewer1.RefreshReport()
        ' Reset so a later opening shows all dates unless a range is set again.
        frm_rpt_filters.durationfilter = 0
    End Sub
End Class
