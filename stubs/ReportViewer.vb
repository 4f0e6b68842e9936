' Stand-in for the report renderer (Microsoft.Reporting.WinForms), which can't be had here.
' It does not render report definitions: RefreshReport shows the rows of the first data
' source (the filtered BindingSource) in a grid, so a person sees what the report would print.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Sub RefreshReport()
            Grid.DataSource = If(LocalReport.DataSources.Count = 0, Nothing, LocalReport.DataSources(0).Value)
        End Sub
    End Class
End Namespace
