Public Class frm_ttp_edit
    Public currentfromstatus As String
    ''' <summary>
    ''' Holds the status picked in StatusComboBox; it is set only when that selection changes, so if
    ''' the user never changes the status it stays Nothing and Button1 writes no payment record.
    ''' </summary>
    Dim Newstatus As String
    ''' <summary>
    ''' Holds the status as first loaded (see frm_ttp_edit_Load); Button1 compares it with Newstatus
    ''' to decide whether this save is a move to paid.
    ''' </summary>
    Dim oldstatus As String
    Private Sub TblttpBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frm_ttp_edit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    ''' <summary>Before a save: each bound control's value goes to its row, as on .NET (MonoBindings).</summary>
    Public Shadows Function Validate() As Boolean
        WriteValues(Me)
        Return True
    End Function

    ''' <summary>
    ''' Its bindings format their values, and keep the contract key given, before they first show a
    ''' row: frm_building adds a new instalment (its Lock null) and gives its key before it shows the
    ''' form, and Mono's form puts in its bindings' values as its controls are made, before its Load.
    ''' </summary>
    Protected Overrides Sub OnCreateControl()
        FormatBindings(Me)
        MyBase.OnCreateControl()
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Runs before MyBase.OnLoad because the base call raises Load, so the bindings are fixed
        ' before frm_ttp_edit_Load reads StatusComboBox and the current row.
        FixBindings(Me)
        MyBase.OnLoad(e)
    End Sub

    Private Sub frm_ttp_edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim key As Integer = frm_building.editttp
        ' In "addnew" mode nothing is loaded, so the binding source keeps whatever row the caller
        ' added. Otherwise it is narrowed to one instalment, for example key 42 gives the filter
        ' "PKTTP =42".
        If currentfromstatus <> "addnew" Then
            Me.TblttpBindingSource.Filter = "PKTTP =" & key
            Me.TblttpTableAdapter.Fill(Me.SyvatiadbDataSet.tblttp)
        End If


        ' Taken after the fill, so it holds the status as saved, not as the user later picks it.
        oldstatus = StatusComboBox.Text
        ' A negative key stops here, before the lock checks, which need a current row.
        If key < 0 Then
            Exit Sub
        End If

        Dim ttprowcheck As syvatiadbDataSet.tblttpRow = CType(Me.TblttpBindingSource.Current, DataRowView).Row
        ' A paid row whose Lock is "False" is the state Button1 saves after writing its payment
        ' record, so the form opens it with all payment controls disabled.
        If StatusComboBox.Text = "paid" And ttprowcheck.Lock = "False" Then

            StatusComboBox.Enabled = False
            ComboBox1.Enabled = False
            Payment_DateDateTimePicker.Enabled = False
            TextBox1.Enabled = False
        End If
        ' A pending row locked with "True" keeps its status editable, but the payment method and
        ' date stay off until StatusComboBox_SelectedIndexChanged turns them on.
        If StatusComboBox.Text = "pending" And ttprowcheck.Lock = "True" Then

            StatusComboBox.Enabled = True
            ComboBox1.Enabled = False
            Payment_DateDateTimePicker.Enabled = False
        End If


    End Sub

   
    Private Sub Payment_DateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Payment_DateDateTimePicker.ValueChanged
        ' The pickers show the date as day/month/year only once a value is set; FormClosing puts
        ' back a blank format so an empty picker shows no date.
        Payment_DateDateTimePicker.CustomFormat = "dd/MM/yyyy"

    End Sub

    Private Sub DuedateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuedateDateTimePicker.ValueChanged
        DuedateDateTimePicker.CustomFormat = "dd/MM/yyyy"

    End Sub

    Private Sub StatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusComboBox.SelectedIndexChanged
        Newstatus = StatusComboBox.Text
        ' Setting SelectedIndex to 0 also raises ComboBox1_SelectedIndexChanged, which decides
        ' from the first entry's text whether TextBox1 is enabled.
        If StatusComboBox.Text = "paid" Or Newstatus = "insurance_return" Then
            ComboBox1.Enabled = True
            ComboBox1.SelectedIndex = 0
            Payment_DateDateTimePicker.Enabled = True
        Else
            ComboBox1.Enabled = False
            Payment_DateDateTimePicker.Enabled = False

        End If
    End Sub


    Private Sub frm_ttp_edit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Payment_DateDateTimePicker.CustomFormat = " "
        DuedateDateTimePicker.CustomFormat = " "
        ' The blank formats are set on close so the pickers start out empty the next time they are
        ' shown.
        Me.ResetText()
    End Sub

    Private Sub TblttpBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles TblttpBindingSource.AddingNew

        ' The new instalment takes its contract key from the contract currently shown on
        ' frm_building.
        FK2ContractsTextBox.Text = frm_building.PKcontractTextBox.Text
    End Sub

    Private Sub ToolStripButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.FK2ContractsTextBox.Text = frm_building.PKcontractTextBox.Text

        ' Clears Lock before saving, unlike Button1, which sets it to "True" or "False".
        Dim ttprow As syvatiadbDataSet.tblttpRow = Me.TblttpBindingSource.Current.Row
        ttprow.BeginEdit()
        ttprow.Lock = ""
        ttprow.EndEdit()
        Me.TblttpBindingSource.EndEdit()


        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)
        Dim ta As New syvatiadbDataSetTableAdapters.tbl_paymenttrackTableAdapter
        If (oldstatus = "pending" Or oldstatus = "" Or oldstatus = "Payable_from") And (Newstatus = "paid" Or Newstatus = "insurance_return") Then
            Dim description As String
            Dim Incomes_Expenses As String
            Dim PropertyID As Integer
            Dim paymentvalue As Double
            Dim paymentdescription As String
            Dim unitid As Integer
            If Not (DuedateDateTimePicker.Checked = True And Payment_DateDateTimePicker.Checked = True) Then
                MsgBox("payment date is empty , please fill it before saving")
                Exit Sub
            End If
            paymentdescription = Me.DescriptionTextBox.Text
            paymentvalue = Me.PaymnetvalueTextBox.Text
            If oldstatus = "Payable_from" And Newstatus = "paid" Then
                Me.DescriptionTextBox.Text = "insurace_fee_return"
                Incomes_Expenses = "Expenses"
            Else
                Incomes_Expenses = "Incomes"
            End If


            Dim contractadapter As New syvatiadbDataSetTableAdapters.tbl_contractTableAdapter
            Dim contracts = contractadapter.GetDataBy(CInt(Me.FK2ContractsTextBox.Text))
            unitid = contracts.Rows(0)("fk2unit")
            Dim unitadapter As New syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
            Dim units = unitadapter.GetDataByunitkey(unitid)
            description = paymentdescription & "  contract Number  " & contracts.Rows(0)("Contract_Number")
            PropertyID = CInt(units.Rows(0)("PropertyID"))
            ' Records the payment with the current time and the method's SelectedText, where
            ' Button1 uses the picked payment date and ComboBox1.Text.
            ta.Insert(paymentvalue, Incomes_Expenses, description, 1, Now, PropertyID, unitid, "", CInt(Me.FK2ContractsTextBox.Text), 1, "1", Me.ComboBox1.SelectedText, Me.TextBox1.Text)
            Me.Button2.Text = "Close"
        End If
        TblttpBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(SyvatiadbDataSet)

        frm_building.TblttpTableAdapter.FillBycontractID(frm_building.SyvatiadbDataSet.tblttp, CInt(Me.FK2ContractsTextBox.Text))


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validate writes each control's value into its row first, so the row edits below start
        ' from what the user entered.
        Me.Validate()
        Me.FK2ContractsTextBox.Text = frm_building.PKcontractTextBox.Text
        Me.TblttpBindingSource.EndEdit()

        Dim ttprow As syvatiadbDataSet.tblttpRow = Me.TblttpBindingSource.Current.Row
        ttprow.BeginEdit()
        ' By default the row is saved locked with "True". Only the paid branch below changes Lock
        ' to "False", which frm_ttp_edit_Load reads as read-only.
        ttprow.Lock = "True"
        ttprow.ContractItem = "No"
        ttprow.EndEdit()

        Dim ta As New syvatiadbDataSetTableAdapters.tbl_paymenttrackTableAdapter

        ' A payment record is written only on a move from pending, empty or Payable_from to paid
        ' or insurance_return, so saving a row that is already paid does not record it twice.
        If (oldstatus = "pending" Or oldstatus = "" Or oldstatus = "Payable_from") And (Newstatus = "paid" Or (Newstatus = "insurance_return")) Then
            Dim description As String
            Dim Incomes_Expenses As String
            Dim PropertyID As Integer
            Dim paymentvalue As Double
            Dim paymentdescription As String
            Dim unitid As Integer
            ' Both pickers must be ticked. Leaving here skips UpdateAll, so the status change is
            ' not saved either.
            If Not (DuedateDateTimePicker.Checked = True And Payment_DateDateTimePicker.Checked = True) Then
                MsgBox("payment date is empty , please fill it before saving")
                Exit Sub
            End If
            ttprow = Me.TblttpBindingSource.Current.Row
            ttprow.BeginEdit()
            ttprow.Lock = "False"
            ttprow.EndEdit()

            Me.StatusComboBox.Enabled = False
            Me.ComboBox1.Enabled = False
            Me.Payment_DateDateTimePicker.Enabled = False
            Me.TextBox1.Enabled = False
            ' The description is read before the text box may be overwritten below, so the payment
            ' record keeps the text the user typed.
            paymentdescription = Me.DescriptionTextBox.Text
            ' The text is converted to Double on assignment; text that is not a number throws
            ' here, before any insert.
            paymentvalue = Me.PaymnetvalueTextBox.Text
            ' Only Payable_from to paid is booked as an expense; every other move that qualifies
            ' is booked as income.
            If oldstatus = "Payable_from" And Newstatus = "paid" Then
                Me.DescriptionTextBox.Text = "insurace_fee_return"
                Incomes_Expenses = "Expenses"
            Else
                Incomes_Expenses = "Incomes"
            End If

            Dim paymentdate As Date
            paymentdate = Me.Payment_DateDateTimePicker.Value
            Dim contractadapter As New syvatiadbDataSetTableAdapters.tbl_contractTableAdapter
            Dim contracts = contractadapter.GetDataBy(CInt(Me.FK2ContractsTextBox.Text))
            ' Uses the first row the contract query returns, then follows its unit to the
            ' property.
            unitid = contracts.Rows(0)("fk2unit")
            Dim unitadapter As New syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
            Dim units = unitadapter.GetDataByunitkey(unitid)
            ' For example, "Rent" on contract 17 gives "Rent  contract Number  17", with two
            ' spaces on each side.
            description = paymentdescription & "  contract Number  " & contracts.Rows(0)("Contract_Number")
            PropertyID = CInt(units.Rows(0)("PropertyID"))
            ta.Insert(paymentvalue, Incomes_Expenses, description, 1, paymentdate, PropertyID, unitid, "", CInt(Me.FK2ContractsTextBox.Text), 1, "1", Me.ComboBox1.Text, Me.TextBox1.Text)
            Me.Button2.Text = "Close"
        End If
        ' The row is saved here, after the date check: leaving early above saves nothing, so the
        ' paid status waits for its payment date, and a paid row is saved locked.
        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)
        ' Reloads frm_building's instalment list for this contract so it shows the saved status
        ' and lock.
        frm_building.TblttpTableAdapter.FillBycontractID(frm_building.SyvatiadbDataSet.tblttp, CInt(Me.FK2ContractsTextBox.Text))
        Me.TblttpBindingSource.EndEdit()
        Dim tta As New syvatiadbDataSetTableAdapters.tblttpTableAdapter
        Dim ttardr = tta.GetDataByrenew(CInt(frm_building.PKcontractTextBox.Text))
        ' If the renew query finds no rows for the contract and auto-renew is ticked on
        ' frm_building, the contract is renewed from that form.
        If ttardr.Rows.Count = 0 And frm_building.AutorenewCheckBox.Checked = True Then
            frm_building.renewcont()
        End If
        Me.Button2.Text = "Close"
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' A reference in TextBox1 is only allowed for methods other than Cash; its text becomes
        ' the last value of the payment record.
        If ComboBox1.Text = "Cash" Or ComboBox1.Text = "" Then
            TextBox1.Enabled = False
        Else
            TextBox1.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
