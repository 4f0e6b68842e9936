''' <summary>The summary financial position: frm_rpt_fposition's rows and date range, its own report.</summary>
Public Class frm_rpt_sfposition
    Inherits frm_rpt_fposition

    Public Sub New()
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "syvatia.Srpt_f_postion.rdlc"
        Me.Text = "frm_rpt_sfposition"
    End Sub
End Class
