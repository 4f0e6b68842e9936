''' <summary>
''' On load, fills the tenant dues table and splits pending unpaid dues between two binding sources:
''' those due within the next three days and those already due.
''' </summary>
Public Class tenant_dues

    Private Sub tenant_dues_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fill must come first, because the current-row check below reads from this data.
        Me.Qry_tenant_duesTableAdapter.Fill(Me.SyvatiadbDataSet.qry_tenant_dues)
    
        Dim threedayslater As String
        Dim datenow As String
        Dim status As String
        If Me.Qry_tenant_duesBindingSource.Current IsNot Nothing Then
            Dim selectedRow As syvatia.syvatiadbDataSet.qry_tenant_duesRow = CType(CType(Me.Qry_tenant_duesBindingSource.Current, System.Data.DataRowView).Row, syvatia.syvatiadbDataSet.qry_tenant_duesRow)
            status = selectedRow.ttpstatus
        End If

        ' The invariant MM/dd/yyyy form is what #...# date literals in filter expressions need.
        threedayslater = DateAdd(DateInterval.Day, 3, Now()).ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
       
        datenow = Now.ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)

        ' Both bounds are strict. If it is now 03/10 09:00, dues after that time and before 03/13
        ' 09:00 appear here.
        Qry_tenant_duesBindingSourceby3.Filter = "ttpstatus='pending' and (Payment_Date IS NULL) AND (Duedate < #" & threedayslater & "#)AND (Duedate > #" & datenow & "#)"
        ' Using <= puts a due falling exactly at the current time in this list.
        Qry_tenant_duesBindingSource.Filter = "ttpstatus='pending' and (Payment_Date IS NULL) AND (Duedate <= #" & datenow & "#) "
    End Sub
End Class
