''' <summary>
''' Edits one vendor account entry, the one picked in frm_vendors, with cascading property, unit and
''' contract combo boxes and a save button. On save, a change from pending or blank to "paid" writes
''' an expense record into the payment-track table and clears the entry's lock, and a new entry on
''' account of a Tenant also writes a pending tenant statement row. The lock is then set from the
''' payment status and all changes go through TableAdapterManager. The parent vendor list is then
''' refiltered and refilled, and this form closes. old_status, captured at load, and Form_status,
''' set when the binding source adds a row, decide which inserts run.
''' </summary>
Public Class frm_Edit_ttp_vendor
    Public vendorkey As Integer
    Public Runform As Integer
    Dim old_status As String
    Dim old_onaccount As String
    Dim Form_status As String
    Public form2status As String

    ''' <summary>Before a save: each bound control's value goes to its row, as on .NET (MonoBindings).</summary>
    Public Shadows Function Validate() As Boolean
        ' Always returns True, so no save is ever blocked at this step.
        WriteValues(Me)
        Return True
    End Function

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' FixBindings runs before the base OnLoad raises Load, so the bindings are in place before
        ' the Load handler fills the tables.
        FixBindings(Me)
        MyBase.OnLoad(e)
    End Sub


    Private Sub frm_Edit_ttp_vendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables behind the combo boxes are filled before the vendor entry, so the entry's
        ' bound values can match items in them.
        Me.Tbl_contractTableAdapter.Fill(Me.SyvatiadbDataSet.tbl_contract)
        Me.Tbl_unitsTableAdapter.Fill(Me.SyvatiadbDataSet.tbl_units)
        Me.TblbuildingsTableAdapter.Fill(Me.SyvatiadbDataSet.tblbuildings)
        Me.TbllookupTableAdapter.Fill(Me.SyvatiadbDataSet.tbllookup)
        ' Set the filter before Fill so only the entry picked in the vendor list
        ' (frm_vendors.workorderkey) is shown.
        Me.TblvendoraccountttpBindingSource.Filter = "Pk2vendoraccountttp = " & frm_vendors.workorderkey
        Me.TblvendoraccountttpTableAdapter.Fill(Me.SyvatiadbDataSet.tblvendoraccountttp)
        '' action sub type combo box
        Me.TbllookupBindingSource.Filter = "[category]='Action_Subtype'"

        ' Read after Fill, so old_status holds the saved status; Button1_Click compares against it
        ' to detect the change to "paid".
        old_status = Payment_StatusComboBox.Text
        old_onaccount = OnAccountComboBox.Text
        If form2status = "Add_new" Then
            Panel1.Enabled = True
            form2status = ""

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Only a new entry (Form_status "Addnew") needs a checked due date; an edited entry skips
        ' this check.
        If Form_status = "Addnew" And Due_paidDateTimePicker.Checked = False Then

            MsgBox("payment date is empty , please fill it before saving")
        Else
            'only insert when payment status is completed
            If (old_status = "pending" Or old_status = "") And Me.Payment_StatusComboBox.Text = "paid" Then
                'declare vars for insert 
                Dim tblpaymenttrackTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tbl_paymenttrackTableAdapter
                Dim pay_date As Date
                Dim description As String
                Dim paymentType As String
                Dim property_num As Integer
                Dim PayAmount As Double
                Dim remarks As String

                If Me.Action_DateDateTimePicker.Checked = False Then
                    ' Exits before any insert or update, leaving the form open and nothing saved.
                    MsgBox("payment  date is empty , please fill it before saving")
                    Exit Sub
                End If


                tblpaymenttrackTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbl_paymenttrackTableAdapter
                remarks = Me.Action_DetailsTextBox.Text

                ' CDbl raises an error on a blank or non-numeric cost, which ends the save before
                ' anything is written.
                PayAmount = CDbl(Me.CostTextBox.Text)
                paymentType = "Expenses"
                ' Example: details "Roof repair" with contract "C-12" give "Roof repair  contract
                ' Number  C-12".
                description = remarks & "  contract Number  " & Me.ContractIDComboBox.Text

                ' A picker left at the default Date value falls back to the current time.
                pay_date = CDate(IIf(Me.Action_DateDateTimePicker.Value = New Date, Now, Me.Action_DateDateTimePicker.Value))
                ' Property and unit ids come from the combo boxes' SelectedValue, so the inserted
                ' ids are the keys, not the shown text.
                property_num = CInt(Me.Cost_Center_IDComboBox.SelectedValue)

                Dim unitid As Integer
                unitid = CInt(Me.SubCost_CenterComboBox.SelectedValue)

                ' The literal arguments (1, "", 1, "1", "cash", "") are the same for every expense
                ' record written here.
                tblpaymenttrackTableAdapter.Insert(PayAmount, paymentType, description, 1, pay_date, property_num, unitid, "", CInt(ContractIDComboBox.SelectedValue), 1, "1", "cash", "")

                'End of payment track 
                '' update editing status 
                Dim row As syvatiadbDataSet.tblvendoraccountttpRow
                ' Current is the single entry left by the load filter.
                row = CType(CType(Me.TblvendoraccountttpBindingSource.Current, DataRowView).Row, syvatiadbDataSet.tblvendoraccountttpRow)
                row.BeginEdit()
                ' The lock is cleared and saved straight away, ahead of the general save below.
                row.venordlock = "False"
                row.EndEdit()
                Me.TblvendoraccountttpTableAdapter.Update(syvatiadbDataSet.tblvendoraccountttp)


            End If
            ''passing parameters to frm_vendor.datagridview

            vendorkey = CInt(frm_vendors.Pk_tblvendorsTextBox.Text)
            ' Marks that the parent filter step below must run; that step resets it.
            Runform = 1
            ''insert to tbltenants statment 
            If Me.OnAccountComboBox.SelectedItem = "Tenant" And Form_status = "Addnew" Then
                Dim tblttpTableAdapter As New syvatia.syvatiadbDataSetTableAdapters.tblttpTableAdapter
                Dim Action_d As String
                Dim PayAmount As Double
                Action_d = Me.Action_DetailsTextBox.Text
                PayAmount = CDbl(Me.CostTextBox.Text)
                ' nopaymentdate is never assigned, so the statement row goes in with no payment
                ' date and status "pending".
                Dim nopaymentdate As Date?
                tblttpTableAdapter.Insert(CInt(Me.ContractIDComboBox.SelectedValue), Me.Due_paidDateTimePicker.Value, CDec(PayAmount), "pending", nopaymentdate, Action_d, "T", "", "", "True", "", "No")
            End If

            ' Validate pushes pending control edits into the row before its lock is set, so that
            ' UpdateAll saves them and the lock stands.
            Me.Validate()
            'update editing status: a paid entry stays locked
            Dim row2 As syvatiadbDataSet.tblvendoraccountttpRow
            row2 = CType(CType(Me.TblvendoraccountttpBindingSource.Current, DataRowView).Row, syvatiadbDataSet.tblvendoraccountttpRow)
            row2.BeginEdit()
            ' Example: status "paid" gives venordlock "False"; any other status gives "True".
            row2.venordlock = CType(Me.Payment_StatusComboBox.Text <> "paid", String)
            row2.EndEdit()
            Me.TblvendoraccountttpTableAdapter.Update(syvatiadbDataSet.tblvendoraccountttp)

            '' save parent frm filter 
            If Runform = 1 Then
                ' Narrows the parent list to this vendor before it is refilled.
                frm_vendors.VendordsBindingSource.Filter = "VendorID = " & vendorkey
                Runform = 0
            End If

            ' EndEdit commits any edit still open in the binding source, so UpdateAll writes it
            ' with the other changes.
            Me.TblvendoraccountttpBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)
            Form_status = ""
            ' Refills the parent list after the save, so it shows the saved values.
            frm_vendors.VendordsTableAdapter.Fill(frm_vendors.SyvatiadbDataSet.Vendords)


            Me.Close()

            frm_vendors.Show()




        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without writing anything.
        Me.Close()


    End Sub

    Private Sub Due_paidDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Due_paidDateTimePicker.ValueChanged

        ' Sets a day/month/year display each time the value changes.
        Due_paidDateTimePicker.CustomFormat = "dd/MM/yyyy"
    End Sub

    Private Sub Action_DateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Action_DateDateTimePicker.ValueChanged
        Action_DateDateTimePicker.CustomFormat = "dd/MM/yyyy"
    End Sub

    Private Sub TblvendoraccountttpBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TblvendoraccountttpBindingSource.AddingNew
        ' AddingNew fires when the binding source creates a row, which marks this session as an
        ' add for the save checks.
        Form_status = "Addnew"

    End Sub

    Private Sub Cost_Center_IDComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cost_Center_IDComboBox.SelectedIndexChanged
        ' With no property chosen, the unit filter is cleared so all units show.
        If Me.Cost_Center_IDComboBox.SelectedValue = Nothing Then

            Me.TblunitsBindingSource.Filter = ""
        Else
            ' Example: property value 7 gives "PropertyID = 7".
            Me.TblunitsBindingSource.Filter = "PropertyID = " & Cost_Center_IDComboBox.SelectedValue
        End If
        ' Clearing the unit text fires SubCost_CenterComboBox_TextChanged, which removes the
        ' "Tenant" option.
        Me.SubCost_CenterComboBox.Text = ""
    End Sub

    Private Sub SubCost_CenterComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubCost_CenterComboBox.SelectedIndexChanged
        If Me.SubCost_CenterComboBox.SelectedValue = Nothing Then
            Me.TblcontractBindingSource.Filter = ""
        Else
            ' Example: unit value 12 limits contracts to "fk2unit= 12".
            Me.TblcontractBindingSource.Filter = "fk2unit= " & SubCost_CenterComboBox.SelectedValue
        End If
    End Sub

    Private Sub OnAccountComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnAccountComboBox.SelectedIndexChanged
        ' A contract can be picked only when the entry is on account of a Tenant; the contract
        ' list is reapplied for the current unit.
        If OnAccountComboBox.Text = "Tenant" Then
            Me.ContractIDComboBox.Enabled = True
            Me.TblcontractBindingSource.Filter = " fk2unit = " & SubCost_CenterComboBox.SelectedValue
        Else
            Me.ContractIDComboBox.Enabled = False
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' A "Cash" or blank method disables the payment type box.
        If Me.ComboBox1.Text = "Cash" Or Me.ComboBox1.Text = "" Then
            PaymentTypeTextBox.Enabled = False
        Else
            PaymentTypeTextBox.Enabled = True
        End If
    End Sub

    Private Sub Payment_StatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Payment_StatusComboBox.SelectedIndexChanged
        ' Picking "paid" enables the method box, selects its first item and enables the action
        ' date; other statuses leave these controls as they are.
        If Me.Payment_StatusComboBox.Text = "paid" Then

            Me.ComboBox1.Enabled = True
            Me.ComboBox1.SelectedIndex = 0
            Me.Action_DateDateTimePicker.Enabled = True

        End If
    End Sub

    Private Sub SubCost_CenterComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubCost_CenterComboBox.TextChanged
        ' "Tenant" is offered only while a unit is shown; the Contains check stops it from being
        ' added twice.
        If Me.SubCost_CenterComboBox.Text = "" Then
            OnAccountComboBox.Items.Remove("Tenant")

        ElseIf Not OnAccountComboBox.Items.Contains("Tenant") Then
            OnAccountComboBox.Items.Add("Tenant")
        End If
    End Sub
End Class
