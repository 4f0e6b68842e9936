Public Class frm_rpt_v_voucher

    Private Sub frm_rpt_v_voucher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frm_vendors sets QryvendorvoucherBindingSource.Filter to the picked work orders before
        ' showing this screen.
        Me.QryvendorvoucherTableAdapter.Fill(Me.SyvatiadbDataSet.Qryvendorvoucher)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
