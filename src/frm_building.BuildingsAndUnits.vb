' Edits building records and their units, attaches files and images to the current building, and
' shows the contract, schedule and tenant picked in the main window. The
' frm_masterv1.last_select_* values decide which contract, building and unit are loaded and
' positioned. The addnewbuilding and addnewunit flags are set when a new row starts and change
' what the save buttons do. Each save calls Validate, then EndEdit on the binding sources, then
' TableAdapterManager.UpdateAll, so pending control values reach the rows before the database
' write.
Imports syvatia.syvatiadbDataSet
Imports System.IO
Partial Public Class frm_building
    Inherits System.Windows.Forms.Form


    ''' <summary>Before a save: each bound control's value goes to its row, as on .NET (MonoBindings).</summary>
    Public Shadows Function Validate() As Boolean
        WriteValues(Me)
        ' Returns True in every case, so a caller cannot use the result to stop a save.
        Return True
    End Function

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' FixBindings runs before MyBase.OnLoad raises the Load event, so the bindings are
        ' adjusted before frm_building_Load fills the tables.
        FixBindings(Me)
        MyBase.OnLoad(e)
    End Sub

    Private Sub frm_building_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbllookupTableAdapter.Fill(Me.SyvatiadbDataSet.tbllookup)


        ' Only the selected contract is loaded, so the contract controls show that one row.
        Me.Tbl_contractTableAdapter.FillBy1(Me.SyvatiadbDataSet.tbl_contract, CInt(frm_masterv1.last_select_contract))
        ' Keeps the insurance lookup value as it was when the form loaded.
        ComboBoxoldvalue = FK2insurance_lookComboBox.SelectedValue


        Me.TblbuildingsTableAdapter.Fill(Me.SyvatiadbDataSet.tblbuildings)
        Me.TbltenantsTableAdapter.Fill(Me.SyvatiadbDataSet.tbltenants)


        ' An empty contract key gives the filter "FK2Contracts= 0". A key of 12 gives
        ' "FK2Contracts= 12".
        Me.TblttpBindingSource.Filter = "FK2Contracts= " & IIf(PKcontractTextBox.Text = "", 0, PKcontractTextBox.Text)

    End Sub

    Private Sub TblbuildingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblbuildingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)

    End Sub


    Private Sub frm_building_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        form_status = "shown"
    End Sub


    ''' <summary>
    ''' Copies the chosen file into fil_img under the current working directory, then records it as
    ''' a "files" row linked to the current building.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim strSourceFile As String
        Dim filename As String
        Dim openfile As OpenFileDialog
        openfile = New OpenFileDialog
        openfile.InitialDirectory = "C:\My Documents"
        openfile.RestoreDirectory = True

        openfile.ShowDialog()
        strSourceFile = openfile.FileName
        filename = openfile.SafeFileName
        ' A cancelled dialog leaves SafeFileName empty, so nothing is copied or recorded.
        If filename = "" Then Exit Sub
        Dim curntdir1 As String
        curntdir1 = Directory.GetCurrentDirectory
        ' If a file with the same name is already there, it is kept and not overwritten, and the
        ' new record points to that existing file.
        If My.Computer.FileSystem.FileExists(curntdir1 & "/fil_img/" & filename) Then

        Else
            FileCopy(strSourceFile, curntdir1 & "/fil_img/" & filename)
        End If


        Dim tfa As New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter
        Dim buildrow As tblbuildingsRow
        buildrow = CType(TblbuildingsBindingSource.Current, DataRowView).Row
        Dim last_id_save As Object
        last_id_save = buildrow.ID

        Dim tba As New syvatiadbDataSetTableAdapters.tblbuildingsTableAdapter
        Dim tb As tblbuildingsDataTable
        tb = tba.GetmaxID


        ' A negative ID marks a row the database has not numbered yet. The file is then linked to
        ' the highest stored building ID, so an ID of -1 with MAX_ID 40 links to 40.
        If buildrow.ID < 0 Then

            last_id_save = CInt(tb.Rows(0)("MAX_ID"))
        End If
        ' The insert goes straight to the database through its own adapter, not through the
        ' dataset, so a refill is needed before the grid shows it.
        tfa.Insert("files", 0, ".\fil_img\" & filename, "", "Buildings", last_id_save)

        Me.Tblfile_fileTableAdapter.Fill(Me.SyvatiadbDataSet.tblfile_file)
    End Sub

    Private Sub TblbuildingsBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblbuildingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)

    End Sub

    Private Sub TblbuildingsBindingNavigatorSaveItem_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblbuildingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)

    End Sub

    Private Sub TblbuildingsBindingNavigatorSaveItem_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        ' A blank name stops the save, and buttons 1 and 2 stay disabled after a new building was
        ' started.
        If Property_nameTextBox.Text = "" Then
            MsgBox("Property_name should not equal Null")
        Else
            Me.Validate()
            Me.TblbuildingsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)
            Button1.Enabled = True
            Button2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Attachments are blocked for a new building until it is saved, because file and image rows
    ''' need a building ID to link to.
    ''' </summary>
    Private Sub TblbuildingsBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblbuildingsBindingSource.AddingNew
        addnewbuilding = "New"
        Button1.Enabled = False
        Button2.Enabled = False
    End Sub

    ''' <summary>
    ''' Works like Button2, but records the row as "images" and refills the image table.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim strSourceFile As String
        Dim filename As String
        Dim openfile As OpenFileDialog
        openfile = New OpenFileDialog
        openfile.InitialDirectory = "C:\My Documents"
        openfile.RestoreDirectory = True

        openfile.ShowDialog()

        strSourceFile = openfile.FileName
        filename = openfile.SafeFileName


        If filename = "" Then
        Else


            Dim curntdir1 As String
            curntdir1 = Directory.GetCurrentDirectory
            If My.Computer.FileSystem.FileExists(curntdir1 & "/fil_img/" & filename) Then

            Else
                FileCopy(strSourceFile, curntdir1 & "/fil_img/" & filename)
            End If


            Dim tfa As New syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter
            Dim buildrow As tblbuildingsRow
            buildrow = CType(TblbuildingsBindingSource.Current, DataRowView).Row
            Dim last_id_save As Object
            last_id_save = buildrow.ID

            Dim tba As New syvatiadbDataSetTableAdapters.tblbuildingsTableAdapter
            Dim tb As tblbuildingsDataTable
            tb = tba.GetmaxID


            If buildrow.ID < 0 Then

                last_id_save = CInt(tb.Rows(0)("MAX_ID"))
            End If
            tfa.Insert("images", 0, ".\fil_img\" & filename, "", "Buildings", last_id_save)


            Me.Tblfile_imgTableAdapter.Fill(Me.SyvatiadbDataSet.tblfile_img)
        End If
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        ' The same button's TblbuildingsBindingNavigatorSaveItem_Click_3 refuses a building with no name.
        If Property_nameTextBox.Text = "" Then Exit Sub
        Dim buildrow As tblbuildingsRow
        buildrow = CType(TblbuildingsBindingSource.Current, DataRowView).Row

        ' Only a new building gets its company from frm_company_info.companylast, and this happens
        ' before the save writes it.
        If addnewbuilding = "New" Then

            buildrow.fkcompany = frm_company_info.companylast
        End If
        Me.Validate()
        Me.TblbuildingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)
        ' The reload brings back the IDs the database assigned.
        Me.TblbuildingsTableAdapter.Fill(Me.SyvatiadbDataSet.tblbuildings)
        ' Clearing the flag stops later saves from overwriting the company again.
        addnewbuilding = ""
    End Sub

    Private Sub ToolStripButton13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        ' Only a new unit must have a unit number; an existing unit saves even with a blank one.
        If addnewunit = "New" Then
            If Flat_NumberTextBox.Text = "" Then
                MsgBox("Unit Number is invalid")
                Exit Sub
            End If

        End If


        ' Button5 is enabled only while the unit is marked "Vacant".
        If Unit_statusComboBox.Text = "Vacant" Then
            Button5.Enabled = True
        Else
            Button5.Enabled = False
        End If

        Me.Validate()


        ' Ending edits on the file, image and unit sources puts their pending values into the rows
        ' before UpdateAll writes them.
        Me.Tblfile_imgBindingSource.EndEdit()
        Me.Tblfile_fileBindingSource.EndEdit()
        Me.Tbl_unitsBindingSource.EndEdit()

        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)

        ' After the save, the highest pkunits is taken as the new unit's key. For example, a
        ' maxunit of 57 filters to "pkunits = 57", and that row's PropertyID is set to the
        ' selected building and written with a second Update.
        If addnewunit = "New" Then
            Dim tbas As New syvatia.syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
            Dim tbls As syvatia.syvatiadbDataSet.tbl_unitsDataTable
            tbls = tbas.GetDataBymaxunit
            Dim last_insert As Integer
            last_insert = tbls.Rows(0)("maxunit")
            Me.Tbl_unitsTableAdapter.Fill(Me.SyvatiadbDataSet.tbl_units)
            ' The filter leaves only the new unit in the binding source, so Current is that row;
            ' the filter stays in place after the final reload, until showselected shows a unit.
            Me.Tbl_unitsBindingSource.Filter = "pkunits = " & last_insert
            Dim unitrow As tbl_unitsRow
            unitrow = CType(Tbl_unitsBindingSource.Current, DataRowView).Row
            unitrow.BeginEdit()
            unitrow.PropertyID = frm_masterv1.last_select_building
            unitrow.EndEdit()
            Me.Tbl_unitsTableAdapter.Update(Me.SyvatiadbDataSet)
            addnewunit = ""
        End If

        ' A final reload keeps the units table in step with the database after either path.
        Me.Tbl_unitsTableAdapter.Fill(Me.SyvatiadbDataSet.tbl_units)

    End Sub

    ''' <summary>
    ''' Shows the building, unit, contract (with its schedule) and tenant picked in the main
    ''' window's tree: frm_masterv1.last_select_building, last_select_Unit, last_select_contract.
    ''' </summary>
    Public Sub showselected()
        ' All tables are refilled first, and only then are positions found, because Find searches
        ' the freshly filled rows.
        Me.Tbl_contractTableAdapter.FillBy1(Me.SyvatiadbDataSet.tbl_contract, CInt(frm_masterv1.last_select_contract))
        Me.Tbl_unitsTableAdapter.Fill(Me.SyvatiadbDataSet.tbl_units)
        Me.TblttpTableAdapter.FillBycontractID(Me.SyvatiadbDataSet.tblttp, CInt(frm_masterv1.last_select_contract))
        Me.Tblfile_fileTableAdapter.Fill(Me.SyvatiadbDataSet.tblfile_file)
        Me.Tblfile_imgTableAdapter.Fill(Me.SyvatiadbDataSet.tblfile_img)
        Me.TblttpBindingSource.Filter = "FK2Contracts= " & frm_masterv1.last_select_contract
        ' Val turns the stored selection into a number, so a non-numeric value searches for ID 0.
        Me.TblbuildingsBindingSource.Position = Me.TblbuildingsBindingSource.Find("ID", Val(frm_masterv1.last_select_building))
        ' A unit added on this screen leaves the units filtered to it alone (ToolStripButton13).
        Me.Tbl_unitsBindingSource.RemoveFilter()
        Me.Tbl_unitsBindingSource.Position = Me.Tbl_unitsBindingSource.Find("pkunits", Val(frm_masterv1.last_select_Unit))
        ' With no contract loaded there is no customer key, so the tenant position is left as it
        ' is.
        If Me.Tbl_contractBindingSource.Current IsNot Nothing Then
            ' The tenant is found through the contract's fK2Custmer key.
            Me.TbltenantsBindingSource.Position = Me.TbltenantsBindingSource.Find("Pktenants", Me.Tbl_contractBindingSource.Current("fK2Custmer"))
        End If
    End Sub
End Class
