' Event handlers on the building form for contracts, their payment schedules, tenants and attached
' files. The contract save writes the row and, on a change of status, the unit's status and the
' tenant's link. Button3 then builds the tblttp schedule from the term dates and type, and
' renewcont moves the dates on by one term and calls Button3 again. The recur field and the status
' values 9, 2 and 50 decide whether Button3 or Button12 is enabled. Flags such as addnewcontract
' and addnewunit_tab, set by Button4 and Button5, carry the add-new state between the buttons, the
' tab control and the save.
Imports syvatia.Num2Text
Imports syvatia.syvatiadbDataSet
Imports Mono.Data.Sqlite
Imports System.Math
Partial Public Class frm_building
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current contract. A new one is checked and written, then read back by the highest
    ''' contract key so that recur can be set on the stored row. An existing one reacts to its
    ''' status moving to 9 or to 2. Every path ends at label 10, which commits all pending edits on
    ''' the form through UpdateAll.
    ''' </summary>
    Private Sub ToolStripButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton28.Click

        ' Read before the Validate at label 10, so its Status can still differ from the box's
        ' selected value; the status-9 check below uses that difference to detect a change.
        Dim x As syvatiadbDataSet.tbl_contractRow = Tbl_contractBindingSource.Current.row
        If addnewcontract = "New" Then
            If ComboBox1.Text = "" Then
                MsgBox("you should select tenant before save")
                Exit Sub
            End If
            If Contract_NumberTextBox.Text = "" Then
                MsgBox("Contract Number is invalid")
                Exit Sub
            End If

            ' When the master form has a unit selected, its key replaces TextBox1, which the
            ' tenant update and the later unit queries use as the unit key.
            If frm_masterv1.last_select_Unit <> Nothing Then
                TextBox1.Text = frm_masterv1.last_select_Unit
            End If

            Me.Validate()
            Tbl_contractBindingSource.EndEdit()
            ' The contract is written first so that it is stored before the tenant is linked and
            ' the highest key is read back.
            Tbl_contractTableAdapter.Update(SyvatiadbDataSet.tbl_contract)

            Dim tenantadpt As New syvatiadbDataSetTableAdapters.tbltenants_uponlyTableAdapter
            ' Passes the unit key and the chosen tenant's key to the tenant adapter; the close
            ' path below makes the same call with 0 in place of the unit.
            tenantadpt.Update(TextBox1.Text, ComboBox1.SelectedValue)
            Dim k As Integer
            Dim cont As New syvatiadbDataSetTableAdapters.tbl_contractTableAdapter
            Dim dst As syvatiadbDataSet.tbl_contractDataTable
            ' The saved contract is taken to be the one with the highest key (Maxcont). FillBy1
            ' reloads the contract table with that key so that the binding source's current row is
            ' that contract.
            dst = cont.GetDataByMaxcont
            k = dst.Rows(0).Item("Maxcont")
            Tbl_contractTableAdapter.FillBy1(Me.SyvatiadbDataSet.tbl_contract, k)

            Dim r As syvatiadbDataSet.tbl_contractRow
            r = Tbl_contractBindingSource.Current.row
            r.BeginEdit()
            ' A new contract starts with recur "True", which enables Button3 (build the schedule)
            ' and disables Button12 (renew) once the contract is set to status 9.
            r.recur = "True"
            r.Noofrenew = ""
            r.EndEdit()
            Tbl_contractTableAdapter.Update(SyvatiadbDataSet.tbl_contract)
            ' Clearing the flag sends the next save down the existing-contract path.
            addnewcontract = ""
        Else
            ' Runs only on a move to 9 from another status, so saving a contract that is already
            ' at 9 again does not rewrite its unit.
            If StatusComboBox.SelectedValue = 9 And x.Status <> 9 Then


                ' Marks the contract's unit Occupied directly through SQLite. TextBox1 must hold a
                ' numeric unit key, or CInt throws.
                Dim connstr As String = My.Settings.Item("newsyvatiadbConnectionString").ToString

                Dim connection As New SqliteConnection
                connection.ConnectionString = connstr
                Dim Str As String = "Update tbl_units   SET  Unit_status='Occupied'  where pkunits = ?"
                Dim command As New SqliteCommand(Str, connection)
                command.Parameters.AddWithValue("@pkunits", CInt(TextBox1.Text))
                connection.Open()
                command.ExecuteNonQuery()
                connection.Close()

                Dim y As syvatiadbDataSet.tbl_contractRow = Tbl_contractBindingSource.Current.row
                ' Button3 is offered while recur is "True"; Button12 is offered once Button3 has
                ' set recur to False.
                Button3.Enabled = (y.recur = "True")
                Button12.Enabled = (y.recur <> "True")

            End If

            ' Statusoldvalue holds the status the contract had when it became current, so this
            ' path runs only on a change to 2, not on every save of a contract that is already
            ' closed.
            If Statusoldvalue <> 2 And StatusComboBox.SelectedValue = 2 Then


                Dim ttp As New syvatiadbDataSetTableAdapters.tblttpTableAdapter
                Dim st As syvatiadbDataSet.tblttpDataTable
                ' Any pending tblttp row for this contract blocks the close.
                st = ttp.GetDataBypending(PKcontractTextBox.Text)
                If st.Rows.Count <> 0 Then
                    MsgBox("You can not close the contract because till you have pending payment please solve this issue")
                    ' Puts the saved status back in its box, which the Validate below writes with
                    ' the form's other edits; skips the unit and tenant changes.
                    StatusComboBox.SelectedValue = x("Status", DataRowVersion.Original)
                    GoTo 10
                End If

                ' Reloads tbl_units with the contract's unit key before taking the current unit
                ' row, so the status edit lands on that unit.
                Tbl_unitsTableAdapter.FillBy1(Me.SyvatiadbDataSet.tbl_units, TextBox1.Text)

                Dim rr As syvatiadbDataSet.tbl_unitsRow = Tbl_unitsBindingSource.Current.row
                rr.BeginEdit()
                rr.Unit_status = "Under maintenace"
                rr.EndEdit()
                Tbl_unitsBindingSource.EndEdit()
                Tbl_unitsTableAdapter.Update(SyvatiadbDataSet.tbl_units)

                Dim tenantadpt As New syvatiadbDataSetTableAdapters.tbltenants_uponlyTableAdapter
                ' Same adapter call as for a new contract, with 0 in place of the unit key.
                tenantadpt.Update(0, ComboBox1.SelectedValue)

            End If
        End If

10:
        ' Every path reaches this point, including the blocked close. UpdateAll commits the
        ' contract, payment and file edits in one pass.
        Me.Validate()
        Tblfile_imgBindingSource.EndEdit()
        Tblfile_fileBindingSource.EndEdit()
        Tbl_contractBindingSource.EndEdit()
        TblttpBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)
        ' 50 is the "New" status that Button5 sets; a contract in that status can neither build a
        ' schedule nor be renewed.
        If StatusComboBox.SelectedValue = 50 Then
            Button3.Enabled = False
            Button12.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Saves pending tenant edits only; contracts and payments are left to ToolStripButton28.
    ''' </summary>
    Private Sub ToolStripButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton27.Click

        Me.Validate()
        Me.TbltenantsBindingSource.EndEdit()
        Me.TbltenantsTableAdapter.Update(Me.SyvatiadbDataSet)
    End Sub


    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click

    End Sub

    ''' <summary>
    ''' For an active contract (status 9), marks the unit Occupied and builds the tblttp payment
    ''' schedule. For any status, it then sets recur to False and Noofrenew to "1" and reloads this
    ''' contract's payments.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If StatusComboBox.SelectedValue = 9 Then
            Dim connstr As String = My.Settings.Item("newsyvatiadbConnectionString").ToString

            Dim connection As New SqliteConnection
            connection.ConnectionString = connstr
            Dim Str As String = "Update tbl_units   SET  Unit_status='Occupied'  where pkunits = ?"
            Dim command As New SqliteCommand(Str, connection)
            command.Parameters.AddWithValue("@pkunits", CInt(TextBox1.Text))
            connection.Open()
            command.ExecuteNonQuery()
            connection.Close()


            ' The dates come from the pickers rather than the row, which is why renewcont
            ' refreshes the bindings before calling this method.
            Dim BegunTerm_Date As Date = Start_DateDateTimePicker.Value
            Dim EndTerm_Date As Date = End_DateDateTimePicker.Value
            Dim nopaymentdate As Nullable(Of Date)
            Dim k, l As Integer
            Dim x1 As syvatiadbDataSet.tbl_contractRow = Tbl_contractBindingSource.Current.row
            Dim propdata As New syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
            Dim prop As syvatiadbDataSet.tbl_unitsDataTable
            prop = propdata.GetDataByunitkey(x1.fk2unit)
            k = prop.Rows(0).Item("PropertyID")
            l = x1.fk2unit
            Dim mytype As String = Me.Type_of_termComboBox.SelectedItem
            ' With no term type no period ends, so nothing is generated.
            If mytype = "" Then
                MsgBox("you should select type of term before recurring the payment")
                Exit Sub
            End If
10:

            ' Declared without an initializer, nocycle is not reset when GoTo 10 jumps back, so it
            ' counts the passes: 1, 2, 3 and so on.
            Dim nocycle As Integer

            nocycle += 1

            Dim EndValue, BegunValue As Date
            ' The first pass books everything due at the start: the rent, the other costs and
            ' opening fee when given, and the insurance twice, once as pending at the start and
            ' once as Payable_from at the end date.
            If nocycle = 1 Then
                Dim ttp As New syvatiadbDataSetTableAdapters.tblttpTableAdapter
                ttp.Insert(PKcontractTextBox.Text, BegunTerm_Date, Term_CostTextBox.Text, "pending", nopaymentdate, "Rental fee payment", "T", "", "", "True", "", "Yes")
                If Val(OtherCostsTextBox.Text) <> 0 Then
                    ttp.Insert(PKcontractTextBox.Text, BegunTerm_Date, OtherCostsTextBox.Text, "pending", nopaymentdate, "Other Fees", "T", "", "", "True", "", "Yes")
                End If
                If Val(InsuranceTextBox.Text) <> 0 Then
                    ttp.Insert(PKcontractTextBox.Text, BegunTerm_Date, InsuranceTextBox.Text, "pending", nopaymentdate, "Insurance Fee", "T", "", "", "True", "", "Yes")
                    ttp.Insert(PKcontractTextBox.Text, EndTerm_Date, InsuranceTextBox.Text, "Payable_from", nopaymentdate, "Insurance Fee", "T", "", "", "True", "", "Yes")

                End If
                If Opening_contractTextBox.Text <> "" Then
                    ttp.Insert(PKcontractTextBox.Text, BegunTerm_Date, Opening_contractTextBox.Text, "pending", nopaymentdate, "Contract openning fee", "T", "", "", "True", "", "Yes")
                End If
                EndValue = BegunTerm_Date
                BegunValue = BegunTerm_Date
            Else
                ' On pass n, rent is booked n−1 terms after the start, and BegunValue is set to n
                ' terms after the start; "Half year" counts in steps of six months.
                Select Case mytype
                    Case "Monthly"
                        EndValue = DateAdd(DateInterval.Month, nocycle - 1, BegunTerm_Date)
                        BegunValue = DateAdd(DateInterval.Month, nocycle, BegunTerm_Date)
                    Case "Yearly"
                        EndValue = DateAdd(DateInterval.Year, nocycle - 1, BegunTerm_Date)
                        BegunValue = DateAdd(DateInterval.Year, nocycle, BegunTerm_Date)
                    Case "Half year"
                        EndValue = DateAdd(DateInterval.Month, (nocycle - 1) * 6, BegunTerm_Date)
                        BegunValue = DateAdd(DateInterval.Month, nocycle * 6, BegunTerm_Date)
                    Case "Quarterly"
                        EndValue = DateAdd(DateInterval.Quarter, nocycle - 1, BegunTerm_Date)
                        BegunValue = DateAdd(DateInterval.Quarter, nocycle, BegunTerm_Date)
                    Case "Weekly"
                        EndValue = DateAdd(DateInterval.WeekOfYear, nocycle - 1, BegunTerm_Date)
                        BegunValue = DateAdd(DateInterval.WeekOfYear, nocycle, BegunTerm_Date)
                    Case "Dailly"
                        EndValue = DateAdd(DateInterval.Day, nocycle - 1, BegunTerm_Date)
                        BegunValue = DateAdd(DateInterval.Day, nocycle, BegunTerm_Date)
                End Select

                Dim ttp As New syvatiadbDataSetTableAdapters.tblttpTableAdapter
                If nocycle = 1 Then
                    ttp.Insert(PKcontractTextBox.Text, EndValue, Term_CostTextBox.Text, "pending", nopaymentdate, "Rental fee payment", "T", "cash", "", "True", "", "Yes")
                Else
                    ttp.Insert(PKcontractTextBox.Text, EndValue, Term_CostTextBox.Text, "pending", nopaymentdate, "Rental fee payment", "T", "", "", "True", "", "Yes")

                End If
            End If

            ' Another pass runs while the next term still starts before the end date. For example,
            ' Monthly from S to S+3 months books rent at S, S+1 and S+2 months, then stops when
            ' BegunValue reaches S+3 months, giving three rent rows in all.
            If BegunValue <> EndTerm_Date And BegunValue < EndTerm_Date Then
                GoTo 10
            End If
            Dim yy As syvatiadbDataSet.tbl_contractRow = Tbl_contractBindingSource.Current.row
            yy.BeginEdit()
            yy.recur = "True"
            yy.Noofrenew = "1"
            yy.EndEdit()
            Tbl_contractTableAdapter.Update(SyvatiadbDataSet.tbl_contract)
        End If
        ' Runs for every status after the block above, so the row always leaves with recur False
        ' and Noofrenew "1".
        Dim x As syvatiadbDataSet.tbl_contractRow = Tbl_contractBindingSource.Current.row
        x.BeginEdit()
        x.recur = False
        x.Noofrenew = "1"
        x.EndEdit()
        Tbl_contractTableAdapter.Update(SyvatiadbDataSet.tbl_contract)
        ' Shows only this contract's payments, using 0 when the box is empty so that the filter
        ' expression stays complete, then reloads them from the database.
        TblttpBindingSource.Filter = "FK2Contracts= " & IIf(PKcontractTextBox.Text = "", "0", PKcontractTextBox.Text)
        TblttpTableAdapter.FillBycontractID(SyvatiadbDataSet.tblttp, PKcontractTextBox.Text)
        Dim y As syvatiadbDataSet.tbl_contractRow = Tbl_contractBindingSource.Current.row
        ' recur is now False, so the comparison with True enables Button12.
        Button12.Enabled = (y.recur <> True)

    End Sub


    Private Sub TabControl3_Selected(sender As System.Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl3.Selected

    End Sub

    Private Sub TblttpDataGridView_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

        If e.ColumnIndex = 1 Then

        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click

    End Sub

    ''' <summary>
    ''' Starts a new unit. Button5 stays off while the unit is unsaved, and the two file lists are
    ''' filtered on key 0 so that the previous unit's files are not listed with it.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        addnewunit = "New"
        addnewunit_tab = "New"
        Button5.Enabled = False
        Me.TabControl1.SelectedTab = Me.TabPage2
        Me.TabControl1.TabPages("TabPage2").Enabled = True
        Tbl_unitsBindingSource.AddNew()
        Tblfile_fileBindingSource.Filter = "pk_files = 0"
        Tblfile_imgBindingSource.Filter = "pk_files = 0"

    End Sub

    ''' <summary>
    ''' Starts a new contract on TabPage3 and locks the unit tab. The blank CustomFormat shows the
    ''' date pickers empty until a date is picked. The tenant list shows only tenants whose Fk_flat
    ''' is null or 0, and the payment list is filtered on key 0. Status 50 keeps Button3 and
    ''' Button12 off through the first save.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        addnewcontract_tab = "New"
        addnewcontract = "New"

        Me.TabControl1.SelectedTab = Me.TabPage3
        Me.TabControl1.TabPages("TabPage3").Enabled = True
        Me.Start_DateDateTimePicker.CustomFormat = " "
        Me.End_DateDateTimePicker.CustomFormat = " "
        Dim unit_code As String = frm_masterv1.last_select_contract
        Tbl_contractBindingSource.AddNew()
        Me.TabControl1.TabPages("TabPage2").Enabled = False
        TblttpBindingSource.Filter = "PKTTP=0"
        TbltenantsBindingSourceAll.Filter = "Fk_flat  Is Null OR Fk_flat = 0 "

        StatusComboBox.SelectedText = "New"
        StatusComboBox.Text = "New"
        StatusComboBox.SelectedValue = 50
        Button12.Enabled = False
        Button13.Enabled = False

    End Sub

    ''' <summary>
    ''' Runs on every tab change. A pending new unit unlocks the chosen page once, and the payment
    ''' list is refiltered to the current contract, or else to the master form's last selected
    ''' contract, or else to 0.
    ''' </summary>
    Private Sub TabControl1_Selecting(sender As Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting

        If addnewunit_tab = "New" Then
            e.TabPage.Enabled = True
            addnewunit_tab = ""
        End If
        addnewcontract_tab = ""
        TblttpBindingSource.Filter = "FK2Contracts= " & IIf(PKcontractTextBox.Text = "", IIf(frm_masterv1.last_select_contract = "", 0, frm_masterv1.last_select_contract), PKcontractTextBox.Text)

    End Sub

    ''' <summary>
    ''' Keeps the text from before editing for the Leave check; combostatus stays 1 until the box
    ''' loses focus.
    ''' </summary>
    Private Sub StatusComboBox1_Enter(sender As Object, e As System.EventArgs)
        combostatus = 1
        Dim x As System.Windows.Forms.ComboBox
        x = sender
        oldvalue = x.Text
    End Sub

    ''' <summary>
    ''' One Leave after stopflag is set is ignored and clears the flag. Otherwise a change from
    ''' pending to paid marks the repeater item last entered in payment_cell.
    ''' </summary>
    Private Sub StatusComboBox1_Leave(sender As Object, e As System.EventArgs)
        If stopflag = 1 Then
            stopflag = 0
            Exit Sub
        End If
        Dim x As System.Windows.Forms.ComboBox
        x = sender
        newvalue = x.Text
        If newvalue = "paid" And oldvalue = "pending" Then
            payment_cell(currentlocation) = 1
        End If

    End Sub

    Private Sub StatusComboBox1_LostFocus(sender As Object, e As System.EventArgs)
        combostatus = 0
    End Sub

    Private Sub DataRepeater1_ItemTemplate_Enter(sender As Object, e As System.EventArgs)
        Dim x As Microsoft.VisualBasic.PowerPacks.DataRepeaterItem
        x = sender
        ' Sets the index that StatusComboBox1_Leave uses to mark payment_cell.
        currentlocation = x.ItemIndex

    End Sub
    Private Sub Start_DateDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Start_DateDateTimePicker.ValueChanged
        ' Picking a date restores the format that Button5 blanked.
        Start_DateDateTimePicker.CustomFormat = "dd/MM/yyyy"
    End Sub

    Private Sub End_DateDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles End_DateDateTimePicker.ValueChanged
        End_DateDateTimePicker.CustomFormat = "dd/MM/yyyy"
    End Sub

    Private Sub Contract_DateDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Contract_DateDateTimePicker.ValueChanged
        Contract_DateDateTimePicker.CustomFormat = "dd/MM/yyyy"
    End Sub

    Private Sub DataGridView2_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        ' Any error, such as a double-click on the header row (RowIndex −1), ends the handler
        ' without showing the edit form.
        On Error GoTo 10
        editttp = DataGridView2.Rows(e.RowIndex).Cells(1).Value
        ' A negative key marks a payment row not yet saved, so the edit form starts a new record
        ' for this contract instead of editing an existing one.
        If editttp < 0 Then
            frm_ttp_edit.TblttpBindingSource.AddNew()
            frm_ttp_edit.FK2ContractsTextBox.Text = PKcontractTextBox.Text
            frm_ttp_edit.currentfromstatus = "addnew"
        End If

        ' The form is shown in both cases; editttp carries the key to it.
        frm_ttp_edit.Show()
10:
    End Sub

    ''' <summary>
    ''' Attaches an image to the current unit.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim sourcefile, filename As String
        Dim openfile As New OpenFileDialog
        openfile.InitialDirectory = "C:\My Documents"
        openfile.RestoreDirectory = True
        openfile.ShowDialog()
        sourcefile = openfile.FileName
        filename = openfile.SafeFileName

        Dim appPath As String = IO.Directory.GetCurrentDirectory()
        If filename = "" Then
            Exit Sub
        End If
        ' A file of the same name already in fil_img is kept, and the new record points at it. The
        ' copy is made before the unit check, so it stays even when no record is added.
        If System.IO.File.Exists(appPath & "/fil_img/" & filename) = True Then
        Else
            FileCopy(sourcefile, appPath & "/fil_img/" & filename)
        End If
        Dim adp As New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter
        Dim unitrow As syvatiadbDataSet.tbl_unitsRow
        unitrow = Tbl_unitsBindingSource.Current.row
        ' A unit not yet saved has a negative key; its files are added once it is saved.
        If unitrow.pkunits < 0 Then
            MsgBox("Save the unit before adding its files")
            Exit Sub
        End If
        ' The stored path is relative, so opening it later resolves against the current directory,
        ' as the copy did.
        adp.Insert("images", 0, ".\fil_img\" & filename, "", "units", unitrow.pkunits)
        Tblfile_imgTableAdapter.Fill(SyvatiadbDataSet.tblfile_img)

    End Sub

    ''' <summary>
    ''' Same as Button6, but records the file as "files" and refills the file list.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim sourcefile, filename As String
        Dim openfile As New OpenFileDialog
        openfile.InitialDirectory = "C:\My Documents"
        openfile.RestoreDirectory = True
        openfile.ShowDialog()
        sourcefile = openfile.FileName
        filename = openfile.SafeFileName

        Dim appPath As String = IO.Directory.GetCurrentDirectory()
        If filename = "" Then
            Exit Sub
        End If
        If System.IO.File.Exists(appPath & "/fil_img/" & filename) = True Then
        Else
            FileCopy(sourcefile, appPath & "/fil_img/" & filename)
        End If
        Dim adp As New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter
        Dim unitrow As syvatiadbDataSet.tbl_unitsRow
        unitrow = Tbl_unitsBindingSource.Current.row
        If unitrow.pkunits < 0 Then
            MsgBox("Save the unit before adding its files")
            Exit Sub
        End If
        adp.Insert("files", 0, ".\fil_img\" & filename, "", "units", unitrow.pkunits)
        Tblfile_fileTableAdapter.Fill(SyvatiadbDataSet.tblfile_file)

    End Sub

    ''' <summary>
    ''' Opens the path in the cell with its associated program; a relative .\fil_img path resolves
    ''' against the current directory.
    ''' </summary>
    Private Sub Tblfile_fileDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Tblfile_fileDataGridView.CellContentClick

        Dim x As String = Me.Tblfile_fileDataGridView.Rows(e.RowIndex).Cells(0).Value

        System.Diagnostics.Process.Start(x)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' In this grid the path is in column 1; the other grids take it from column 0.
        Dim x As String = Me.DataGridView1.Rows(e.RowIndex).Cells(1).Value

        System.Diagnostics.Process.Start(x)

    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        System.Diagnostics.Process.Start(Me.DataGridView3.Rows(e.RowIndex).Cells(0).Value)
    End Sub

    Private Sub DataGridView4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick
        System.Diagnostics.Process.Start(Me.DataGridView4.Rows(e.RowIndex).Cells(0).Value)
    End Sub

    ''' <summary>
    ''' Copies the file picked in the dialog into fil_img and records it for the key, as Button6 and
    ''' Button7 do for a unit: file_type "images" or "files", file_kind "contracts" or "tenants".
    ''' </summary>
    Private Sub attachfile(ByVal file_type As String, ByVal file_kind As String, ByVal key As Object)
        Dim openfile As New OpenFileDialog
        openfile.InitialDirectory = "C:\My Documents"
        openfile.RestoreDirectory = True
        openfile.ShowDialog()
        If openfile.SafeFileName = "" Then Exit Sub
        If Not System.IO.File.Exists(IO.Directory.GetCurrentDirectory() & "/fil_img/" & openfile.SafeFileName) Then
            FileCopy(openfile.FileName, IO.Directory.GetCurrentDirectory() & "/fil_img/" & openfile.SafeFileName)
        End If
        Dim adp As New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter
        ' The key is the text of the contract or tenant box, passed as it is. Both file tables are
        ' refilled because the caller may have added either type.
        adp.Insert(file_type, 0, ".\fil_img\" & openfile.SafeFileName, "", file_kind, key)
        Tblfile_fileTableAdapter.Fill(SyvatiadbDataSet.tblfile_file)
        Tblfile_imgTableAdapter.Fill(SyvatiadbDataSet.tblfile_img)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        attachfile("images", "contracts", PKcontractTextBox.Text)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        attachfile("files", "contracts", PKcontractTextBox.Text)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        attachfile("images", "tenants", PktenantsTextBox.Text)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        attachfile("files", "tenants", PktenantsTextBox.Text)
    End Sub

    ''' <summary>
    ''' Renews the contract for another term of the same calendar length (its whole months, then
    ''' the days left over), starting at its end date, and gives it its schedule through Button3's
    ''' path.
    ''' </summary>
    Public Sub renewcont()
        ' Button3 makes no schedule without a term type: the term is not moved on either.
        If Me.Type_of_termComboBox.SelectedItem Is Nothing Then
            MsgBox("you should select type of term before recurring the payment")
            Exit Sub
        End If
        Dim r As syvatiadbDataSet.tbl_contractRow = Tbl_contractBindingSource.Current.row
        ' DateDiff counts the month boundaries crossed, so it can overshoot by one, and the check
        ' backs it off. Example: from the 20th of one month to the 10th three months later,
        ' DateDiff gives 3, but the 20th three months on is past the end, so months becomes 2.
        ' rest is then the days from the 20th two months on to the end date.
        Dim months As Long = DateDiff(DateInterval.Month, r("Start_Date"), r("End_Date"))
        If DateAdd(DateInterval.Month, months, r("Start_Date")) > r("End_Date") Then months -= 1
        Dim rest As TimeSpan = CDate(r("End_Date")) - DateAdd(DateInterval.Month, months, r("Start_Date"))
        r.BeginEdit()
        r("Start_Date") = r("End_Date")
        ' The new end is the given number of whole months after the old end, plus the leftover
        ' days. In the example, that is 2 months on from the 10th, plus rest.
        r("End_Date") = DateAdd(DateInterval.Month, months, r("End_Date")) + rest
        r.EndEdit()
        ' Button3 reads its dates from the pickers, so the bindings are refreshed first. Button3
        ' then saves the row with its new dates through the contract adapter.
        Tbl_contractBindingSource.ResetBindings(False)
        Button3_Click(Button12, EventArgs.Empty)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        renewcont()
    End Sub

    ''' <summary>The receipt voucher: the payments recorded for this contract.</summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Opens the payment tracker under the same MDI parent, filtered to this contract's key.
        frm_paymenttrk.MdiParent = MdiParent
        frm_paymenttrk.Show()
        frm_paymenttrk.Payment_TrkBindingSource.Filter = "contractID = " & PKcontractTextBox.Text
    End Sub

    ''' <summary>One voucher a visit: the button is on again when another contract is current.</summary>
    Private Sub Button13_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Leave
        Button13.Enabled = False
    End Sub

    Private Sub FK2insurance_lookComboBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FK2insurance_lookComboBox.Click
        ' Stores the insurance selection in ComboBoxoldvalue when the box is clicked, before the
        ' user changes it.
        ComboBoxoldvalue = FK2insurance_lookComboBox.SelectedValue
    End Sub

    ''' <summary>
    ''' Keeps the status as loaded, so that a save closes the contract only on a change to 2; a
    ''' saved contract can have its receipt voucher (Button5 turns it off for a new one).
    ''' </summary>
    Private Sub Tbl_contractBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbl_contractBindingSource.CurrentChanged
        Dim row As DataRowView = Tbl_contractBindingSource.Current
        Statusoldvalue = If(row Is Nothing OrElse IsDBNull(row("Status")), Nothing, row("Status"))
        Button13.Enabled = row IsNot Nothing AndAlso Not row.IsNew
    End Sub
End Class
