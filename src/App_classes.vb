''' <summary>
''' Rebuilds the TreeView on three forms from database rows, and reads the signed-in user's record.
''' Each tree method clears its form's TreeView and nests one node per row: company, then building,
''' then unit, and in the main form also contract and tenant. Every node stores the row's key in
''' Name and a level word in Tag. Expand or collapse state comes from the form's arr, read with a
''' level index (0 company, 1 building, 2 unit, 3 contract, 4 tenant) and that key. A second pass
''' then walks the same queries again and addresses nodes by position, so it must run after the
''' build pass.
''' </summary>
Public Class App_classes
    ''' <summary>
    ''' Holds the signed-in user's login name, first name, last name and, in fkuser, the pk_User key
    ''' as text.
    ''' </summary>
    Structure userlist
        Dim user_name As String
        Dim frst_name As String
        Dim last_name As String
        Dim fkuser As String
    End Structure
    ''' <summary>
    ''' Fills frm_masterv1.TreeView1 with five levels and always returns an empty string; when task
    ''' is 0 it also rewrites the saved node table, and any other value only redraws the tree.
    ''' </summary>
    Public Shared Function treeviewupdate(ByVal task As Integer, ByVal start As Integer) As String


        Dim unitCounter As Integer = 0
        Dim i As Integer = 0
        Dim treeviewsaver As New syvatia.syvatiadbDataSetTableAdapters.tbl_treeviewTableAdapter
        treeviewsaver.Connection.Open()
        ' In save mode the stored rows are cleared first, so the inserts below rebuild the table
        ' from scratch.
        If task = 0 Then
            treeviewsaver.Delete()
        End If

        ' Clearing the roots makes root index m equal company row index m, which the second pass
        ' relies on when it calls Nodes(m).
        frm_masterv1.TreeView1.Nodes.Clear()
        Dim BuildingIDAdapter As New syvatiadbDataSetTableAdapters.tblbuildingsTableAdapter

        Dim unitAdapter As New syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
        Dim contractAdapter As New syvatiadbDataSetTableAdapters.tbl_contractTableAdapter
        Dim coinfoadap As New syvatiadbDataSetTableAdapters.tblcompanyinfoTableAdapter

        Dim tenantadap As New syvatiadbDataSetTableAdapters.tbltenantsTableAdapter
        unitAdapter.Connection.Open()
        contractAdapter.Connection.Open()
        tenantadap.Connection.Open()

        BuildingIDAdapter.Connection.Open()
        coinfoadap.Connection.Open()

        ' Column 0 of each company row is its key, which becomes the node Name; column 1 is the
        ' display text.
        Dim infodat As syvatiadbDataSet.tblcompanyinfoDataTable = coinfoadap.GetData


        For m As Integer = 0 To infodat.Rows.Count - 1
            Dim companyNode As New TreeNode(infodat.Rows(m)(1))
            companyNode.Tag = "company"
            companyNode.Name = infodat.Rows(m)(0)
            frm_masterv1.TreeView1.Nodes.Add(companyNode)
            If task = 0 Then
                ' FullPath only works once the node sits in a TreeView, which is why each node is
                ' added before it is saved. With the default "\" separator, a unit might be stored
                ' as "Company1\Building1\101 Occupied".
                treeviewsaver.Insert(companyNode.Name, companyNode.FullPath, "", "Company")
            End If

            ' This early check only accepts "Yes"; the second pass below repeats the decision with
            ' the children in place and also accepts "Yess".
            If frm_masterv1.arr(0, companyNode.Name) = "Yes" Then
                frm_masterv1.TreeView1.Nodes(m).Expand()
            End If


            ' Buildings are looked up by the company node's Name, so the key in company column 0
            ' must match the building's company reference.
            Dim BuildingsBYid As syvatiadbDataSet.tblbuildingsDataTable = BuildingIDAdapter.GetDataBycompnayID(companyNode.Name)
            For i = 0 To BuildingsBYid.Rows.Count - 1
                Dim units As syvatiadbDataSet.tbl_unitsDataTable = unitAdapter.GetDataByBuilID(BuildingsBYid.Rows(i)(0))
                Dim buildingNode As New TreeNode(BuildingsBYid.Rows(i).Item("Property_name"))
                buildingNode.Tag = "building"
                buildingNode.Name = BuildingsBYid.Rows(i)(0)
                companyNode.Nodes.Add(buildingNode)
                If task = 0 Then
                    treeviewsaver.Insert(buildingNode.Name, buildingNode.FullPath, "", "Building")
                End If

                For unitCounter = 0 To units.Rows.Count - 1
                    ' Unit text joins Flat_Number and Unit_status with a space, so a status change
                    ' alters both the label and the saved FullPath.
                    Dim unitNode As New TreeNode(units.Rows(unitCounter).Item("Flat_Number") & " " & units.Rows(unitCounter).Item("Unit_status"))
                    unitNode.Tag = "unit"
                    unitNode.Name = units.Rows(unitCounter)(0)
                    buildingNode.Nodes.Add(unitNode)

                    If task = 0 Then
                        ' Saved type labels are literal and mixed in case ("Company", "Building",
                        ' "unit", "Contract", "tenant"), so readers of the table must match them
                        ' exactly.
                        treeviewsaver.Insert(unitNode.Name, unitNode.FullPath, "", "unit")
                    End If

                    ' Only contracts returned by the GetDataBy_Unit_Noclosed query get nodes. A
                    ' unit with no rows stays a leaf.
                    Dim contracts As syvatiadbDataSet.tbl_contractDataTable = contractAdapter.GetDataBy_Unit_Noclosed(units.Rows(unitCounter)(0))
                    For contractcounter = 0 To contracts.Rows.Count - 1

                        Dim contractNode As New TreeNode(contracts.Rows(contractcounter).Item("Contract_Number"))
                        contractNode.Name = contracts.Rows(contractcounter)(0)
                        contractNode.Tag = "contract"
                        unitNode.Nodes.Add(contractNode)
                        If task = 0 Then
                            treeviewsaver.Insert(contractNode.Name, contractNode.FullPath, "", "Contract")
                        End If

                        ' Tenants are found through the contract's fK2Custmer value, not the
                        ' contract key, and each one is nested under that contract.
                        Dim tenants As syvatiadbDataSet.tbltenantsDataTable = tenantadap.GetDataBypktenant(contracts.Rows(contractcounter).Item("fK2Custmer"))

                        For tenantcounter = 0 To tenants.Rows.Count - 1
                            Dim tenantNode As New TreeNode(tenants.Rows(tenantcounter).Item("Telants_Name"))
                            tenantNode.Name = tenants.Rows(tenantcounter)(0)
                            tenantNode.Tag = "tenant"
                            contractNode.Nodes.Add(tenantNode)
                            If task = 0 Then
                                treeviewsaver.Insert(tenantNode.Name, tenantNode.FullPath, "", "tenant")
                            End If


                        Next

                    Next

                Next

            Next



            ' These closes run once per company. Later queries still work because a table
            ' adapter's fill opens a closed connection itself and closes it again afterwards.
            coinfoadap.Connection.Close()
            BuildingIDAdapter.Connection.Close()
            tenantadap.Connection.Close()
            contractAdapter.Connection.Close()
            unitAdapter.Connection.Close()

            ' Second pass: "Yes" or "Yess" expands the company node and any other value collapses
            ' it, so state set earlier is overwritten.
            If frm_masterv1.arr(0, companyNode.Name) = "Yes" Or frm_masterv1.arr(0, companyNode.Name) = "Yess" Then
                frm_masterv1.TreeView1.Nodes(m).Expand()
            Else : frm_masterv1.TreeView1.Nodes(m).Collapse()
            End If

            ' Buildings are addressed by position. Row order here must match the build loop, which
            ' holds because the same BuildingsBYid table is reused.
            For building As Integer = 0 To BuildingsBYid.Rows.Count - 1

                If frm_masterv1.arr(1, BuildingsBYid.Rows(building).Item(0)) = "Yes" Or frm_masterv1.arr(1, BuildingsBYid.Rows(building).Item(0)) = "Yess" Then
                    frm_masterv1.TreeView1.Nodes(m).Nodes(building).Expand()
                Else : frm_masterv1.TreeView1.Nodes(m).Nodes(building).Collapse()
                End If

                ' Units, contracts and tenants are queried again rather than reused. The
                ' positional Nodes(...) calls assume each query returns the same rows in the same
                ' order as the build pass; if rows changed in between, indexes could point at the
                ' wrong node or past the end.
                Dim unitsa As syvatiadbDataSet.tbl_unitsDataTable = unitAdapter.GetDataByBuilID(BuildingsBYid.Rows(building).Item(0))

                For unitc = 0 To unitsa.Rows.Count - 1
                    If frm_masterv1.arr(2, unitsa.Rows(unitc).Item(0)) = "Yes" Or frm_masterv1.arr(2, unitsa.Rows(unitc).Item(0)) = "Yess" Then
                        frm_masterv1.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Expand()
                    Else : frm_masterv1.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Collapse()
                    End If

                    Dim contracts As syvatiadbDataSet.tbl_contractDataTable = contractAdapter.GetDataBy_Unit_Noclosed(unitsa.Rows(unitc).Item(0))
                    For contractcounter = 0 To contracts.Rows.Count - 1

                        If frm_masterv1.arr(3, contracts.Rows(contractcounter).Item(0)) = "Yes" Or frm_masterv1.arr(3, contracts.Rows(contractcounter).Item(0)) = "Yess" Then
                            frm_masterv1.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Nodes(contractcounter).Expand()
                        Else : frm_masterv1.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Nodes(contractcounter).Collapse()
                        End If

                        Dim tenants As syvatiadbDataSet.tbltenantsDataTable = tenantadap.GetDataBypktenant(contracts.Rows(contractcounter).Item("fK2Custmer"))

                        For tenantcounter = 0 To tenants.Rows.Count - 1
                            If frm_masterv1.arr(4, tenants.Rows(tenantcounter).Item(0)) = "Yes" Or frm_masterv1.arr(4, tenants.Rows(tenantcounter).Item(0)) = "Yess" Then
                                frm_masterv1.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Nodes(contractcounter).Nodes(tenantcounter).Expand()
                            Else : frm_masterv1.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Nodes(contractcounter).Nodes(tenantcounter).Collapse()
                            End If

                        Next
                    Next

                Next

            Next

        Next
        ' The save-table connection stays open through the whole build and is only closed here,
        ' after every company.
        treeviewsaver.Connection.Close()
        Return ""
    End Function
    ''' <summary>
    ''' Builds the company, building and unit tree on frm_paymenttrk the same way, without
    ''' contracts, tenants or saving, and always returns an empty string.
    ''' </summary>
    Public Shared Function treeviewupdatepayment() As String
        frm_paymenttrk.TreeView1.Nodes.Clear()
        Dim BuildingIDAdapter As New syvatiadbDataSetTableAdapters.tblbuildingsTableAdapter

        Dim unitAdapter As New syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
        Dim coinfoadap As New syvatiadbDataSetTableAdapters.tblcompanyinfoTableAdapter
        unitAdapter.Connection.Open()
        BuildingIDAdapter.Connection.Open()
        Dim infodat As syvatiadbDataSet.tblcompanyinfoDataTable = coinfoadap.GetData


        For m As Integer = 0 To infodat.Rows.Count - 1

            Dim companyNode As New TreeNode(infodat.Rows(m)(1))
            companyNode.Tag = "company"
            companyNode.Name = infodat.Rows(m)(0)
            frm_paymenttrk.TreeView1.Nodes.Add(companyNode)
            If frm_paymenttrk.arr(0, companyNode.Name) = "Yes" Then
                frm_paymenttrk.TreeView1.Nodes(m).Expand()
            End If
            Dim BuildingsBYid As syvatiadbDataSet.tblbuildingsDataTable = BuildingIDAdapter.GetDataBycompnayID(companyNode.Name)

            For i = 0 To BuildingsBYid.Rows.Count - 1
                Dim units As syvatiadbDataSet.tbl_unitsDataTable = unitAdapter.GetDataByBuilID(BuildingsBYid.Rows(i)(0))
                Dim buildingNode As New TreeNode(BuildingsBYid.Rows(i).Item("Property_name"))
                buildingNode.Tag = "building"
                buildingNode.Name = BuildingsBYid.Rows(i)(0)
                companyNode.Nodes.Add(buildingNode)
                For unitCounter = 0 To units.Rows.Count - 1
                    ' Payment units show only Flat_Number, unlike the main tree, which appends the
                    ' unit status.
                    Dim unitNode As New TreeNode(units.Rows(unitCounter).Item("Flat_Number"))
                    unitNode.Tag = "unit"
                    unitNode.Name = units.Rows(unitCounter)(0)
                    buildingNode.Nodes.Add(unitNode)

                Next

            Next

            coinfoadap.Connection.Close()
            BuildingIDAdapter.Connection.Close()
            unitAdapter.Connection.Close()
            ' Same second pass as the main tree, limited to three levels; arr on frm_paymenttrk
            ' uses the same level indexes 0 to 2.
            If frm_paymenttrk.arr(0, companyNode.Name) = "Yes" Or frm_paymenttrk.arr(0, companyNode.Name) = "Yess" Then
                frm_paymenttrk.TreeView1.Nodes(m).Expand()
            Else : frm_paymenttrk.TreeView1.Nodes(m).Collapse()
            End If
            For building As Integer = 0 To BuildingsBYid.Rows.Count - 1
                If frm_paymenttrk.arr(1, BuildingsBYid.Rows(building).Item(0)) = "Yes" Or frm_paymenttrk.arr(1, BuildingsBYid.Rows(building).Item(0)) = "Yess" Then
                    frm_paymenttrk.TreeView1.Nodes(m).Nodes(building).Expand()
                Else : frm_paymenttrk.TreeView1.Nodes(m).Nodes(building).Collapse()
                End If

                ' Units are re-queried per building, and the positional node lookups below depend
                ' on them keeping the order used when the nodes were built.
                Dim unitsa As syvatiadbDataSet.tbl_unitsDataTable = unitAdapter.GetDataByBuilID(BuildingsBYid.Rows(building).Item(0))


                For unitc = 0 To unitsa.Rows.Count - 1
                    If frm_paymenttrk.arr(2, unitsa.Rows(unitc).Item(0)) = "Yes" Or frm_paymenttrk.arr(2, unitsa.Rows(unitc).Item(0)) = "Yess" Then
                        frm_paymenttrk.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Expand()
                    Else : frm_paymenttrk.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Collapse()
                    End If


                Next
            Next
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Returns the first user row whose current-user flag matches "Yes"; if several match, the rest
    ''' are ignored, and with none, Rows(0) throws.
    ''' </summary>
    Public Shared Function getcurrent_app_usr() As App_classes.userlist
        Dim usradapter As New syvatiadbDataSetTableAdapters.tbl_sec_usersTableAdapter
        Dim cur_user As syvatiadbDataSet.tbl_sec_usersDataTable
        cur_user = usradapter.GetDataBycurrentuser("Yes")

        ' Fields are set directly on the function's implicit return value. ToString turns a
        ' database null into an empty string instead of failing.
        getcurrent_app_usr.user_name = cur_user.Rows(0).Item("User_name").ToString
        getcurrent_app_usr.frst_name = cur_user.Rows(0).Item("frst_name").ToString
        getcurrent_app_usr.last_name = cur_user.Rows(0).Item("last_name").ToString

        ' pk_User is assigned without ToString, so it relies on implicit conversion into the
        ' string field.
        getcurrent_app_usr.fkuser = cur_user.Rows(0).Item("pk_User")


    End Function
    ''' <summary>
    ''' Same three-level tree as the payment version, built on frm_rpt_paymenttrk. Here "Yess" in
    ''' arr also selects the node, while "Yes" only expands it.
    ''' </summary>
    Public Shared Function reptreeviewupdatepayment() As String
        frm_rpt_paymenttrk.TreeView1.Nodes.Clear()
        Dim BuildingIDAdapter As New syvatiadbDataSetTableAdapters.tblbuildingsTableAdapter

        Dim unitAdapter As New syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
        Dim coinfoadap As New syvatiadbDataSetTableAdapters.tblcompanyinfoTableAdapter
        unitAdapter.Connection.Open()
        BuildingIDAdapter.Connection.Open()
        Dim infodat As syvatiadbDataSet.tblcompanyinfoDataTable = coinfoadap.GetData


        For m As Integer = 0 To infodat.Rows.Count - 1

            Dim companyNode As New TreeNode(infodat.Rows(m)(1))
            companyNode.Tag = "company"
            companyNode.Name = infodat.Rows(m)(0)
            frm_rpt_paymenttrk.TreeView1.Nodes.Add(companyNode)
            If frm_rpt_paymenttrk.arr(0, companyNode.Name) = "Yes" Then
                frm_rpt_paymenttrk.TreeView1.Nodes(m).Expand()
            End If
            Dim BuildingsBYid As syvatiadbDataSet.tblbuildingsDataTable = BuildingIDAdapter.GetDataBycompnayID(companyNode.Name)

            For i = 0 To BuildingsBYid.Rows.Count - 1
                Dim units As syvatiadbDataSet.tbl_unitsDataTable = unitAdapter.GetDataByBuilID(BuildingsBYid.Rows(i)(0))
                Dim buildingNode As New TreeNode(BuildingsBYid.Rows(i).Item("Property_name"))
                buildingNode.Tag = "building"
                buildingNode.Name = BuildingsBYid.Rows(i)(0)
                companyNode.Nodes.Add(buildingNode)
                For unitCounter = 0 To units.Rows.Count - 1
                    Dim unitNode As New TreeNode(units.Rows(unitCounter).Item("Flat_Number"))
                    unitNode.Tag = "unit"
                    unitNode.Name = units.Rows(unitCounter)(0)
                    buildingNode.Nodes.Add(unitNode)

                Next

            Next

            coinfoadap.Connection.Close()
            BuildingIDAdapter.Connection.Close()
            unitAdapter.Connection.Close()
            If frm_rpt_paymenttrk.arr(0, companyNode.Name) = "Yes" Or frm_rpt_paymenttrk.arr(0, companyNode.Name) = "Yess" Then
                frm_rpt_paymenttrk.TreeView1.Nodes(m).Expand()
                ' Selection happens after Expand. Because companies, buildings and units are
                ' visited in order, the last "Yess" node met in that walk ends up selected; for
                ' example, a company and one of its units both marked "Yess" leave the unit
                ' selected.
                If frm_rpt_paymenttrk.arr(0, companyNode.Name) = "Yess" Then
                    frm_rpt_paymenttrk.TreeView1.SelectedNode = frm_rpt_paymenttrk.TreeView1.Nodes(m)
                End If

            Else : frm_rpt_paymenttrk.TreeView1.Nodes(m).Collapse()
            End If
            For building As Integer = 0 To BuildingsBYid.Rows.Count - 1
                If frm_rpt_paymenttrk.arr(1, BuildingsBYid.Rows(building).Item(0)) = "Yes" Or frm_rpt_paymenttrk.arr(1, BuildingsBYid.Rows(building).Item(0)) = "Yess" Then
                    frm_rpt_paymenttrk.TreeView1.Nodes(m).Nodes(building).Expand()
                    If frm_rpt_paymenttrk.arr(1, BuildingsBYid.Rows(building).Item(0)) = "Yess" Then
                        ' A building marked "Yess" replaces any selection made for its company or
                        ' for earlier buildings.
                        frm_rpt_paymenttrk.TreeView1.SelectedNode = frm_rpt_paymenttrk.TreeView1.Nodes(m).Nodes(building)
                    End If
                Else : frm_rpt_paymenttrk.TreeView1.Nodes(m).Nodes(building).Collapse()
                End If

                Dim unitsa As syvatiadbDataSet.tbl_unitsDataTable = unitAdapter.GetDataByBuilID(BuildingsBYid.Rows(building).Item(0))


                For unitc = 0 To unitsa.Rows.Count - 1
                    If frm_rpt_paymenttrk.arr(2, unitsa.Rows(unitc).Item(0)) = "Yes" Or frm_rpt_paymenttrk.arr(2, unitsa.Rows(unitc).Item(0)) = "Yess" Then
                        frm_rpt_paymenttrk.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Expand()
                        If frm_rpt_paymenttrk.arr(2, unitsa.Rows(unitc).Item(0)) = "Yess" Then
                            ' A unit match is the deepest selection this tree makes, so it wins
                            ' over its building and company unless a later row is also marked
                            ' "Yess".
                            frm_rpt_paymenttrk.TreeView1.SelectedNode = frm_rpt_paymenttrk.TreeView1.Nodes(m).Nodes(building).Nodes(unitc)
                        End If
                    Else : frm_rpt_paymenttrk.TreeView1.Nodes(m).Nodes(building).Nodes(unitc).Collapse()
                    End If


                Next
            Next
        Next
        Return ""
    End Function

End Class
