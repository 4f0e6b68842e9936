Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' The program's typed DataSet over its database (syvatiadb.sql, through Mono.Data.Sqlite).
''' Each table's columns are named once, in its DataTable class.
''' </summary>
Partial Public Class syvatiadbDataSet
    Inherits DataSet

    ''' <summary>
    ''' Names the DataSet, registers its tables and then its relations, in that order.
    ''' </summary>
    Public Sub New()
        DataSetName = "syvatiadbDataSet"
        ' Reflection returns every public property, including those the class inherits from
        ' DataSet. The type test keeps only those whose type is a DataTable or derives from one,
        ' which are the table properties.
        For Each table As PropertyInfo In GetType(syvatiadbDataSet).GetProperties()
            ' GetValue returns the table the property initializer already made. Adding two tables
            ' with the same name would throw, so every table class must pass a distinct name.
            If GetType(DataTable).IsAssignableFrom(table.PropertyType) Then Tables.Add(table.GetValue(Me))
        Next
        ' This must follow the loop, because a relation can only join tables that already belong
        ' to the DataSet.
        AddRelations()
    End Sub

    ''' <summary>
    ''' The value as the database keeps it: a date to the millisecond, as an OLE Automation date (the
    ''' program's first database) holds it.
    ''' </summary>
    Friend Shared Function Stored(value As Object) As Object
        ' Round-tripping through an OLE Automation date drops precision below a millisecond and
        ' also drops the date's Kind. For example, 12:00:00.1234567 is stored as 12:00:00.123.
        ' Both the column values and the query parameters pass through here, so a date in memory
        ' equals the date the database returns.
        If TypeOf value Is Date Then Return Date.FromOADate(CDate(value).ToOADate())
        ' Nothing becomes DBNull.Value so that it is written as a database NULL. Any other value
        ' passes through unchanged.
        Return If(value, DBNull.Value)
    End Function

    ''' <summary>
    ''' A typed table: its columns come from a list such as "ID:Int32, Property_name", where a
    ''' column with no type holds text; its rows are TRow. A first column of numbers is the key: a
    ''' row not yet saved holds a negative one (-1, -2, ...), and a save gives it the database's.
    ''' </summary>
    Public Class syvatiadbTable(Of TRow As DataRow)
        Inherits DataTable

        ''' <summary>
        ''' Builds the columns from the list, then makes a numeric first column the key. For
        ''' example, "ID:Int32, fkcompany:Int32, Property_name" gives ID and fkcompany as Int32 and
        ''' Property_name as String.
        ''' </summary>
        Public Sub New(name As String, columnList As String)
            MyBase.New(name)
            For Each column As String In columnList.Split(","c)
                ' Trim removes the space after each comma before the split. " fkcompany:Int32"
                ' becomes {"fkcompany", "Int32"}.
                Dim parts() As String = column.Trim.Split(":"c)
                ' The type name is looked up as "System." plus the suffix, so only types such as
                ' Int32, Decimal, DateTime and Boolean, which Type.GetType finds by that name,
                ' work here.
                Columns.Add(parts(0), If(parts.Length = 1, GetType(String), Type.GetType("System." & parts(1))))
            Next
            ' Tables whose first column is text, such as tbllookup1, get no generated key.
            If Columns(0).DataType Is GetType(Int32) Then
                Columns(0).AutoIncrement = True
                ' With a seed and step of -1, added rows get -1, -2, -3, and so on. These never
                ' collide with the positive keys that Fill loads or that the database assigns.
                ' Update later swaps them for the real key.
                Columns(0).AutoIncrementSeed = -1
                Columns(0).AutoIncrementStep = -1
            End If
        End Sub

        ''' <summary>
        ''' Gives rows as TRow, so a caller can write table(0).fkcompany. An index outside Rows
        ''' throws, and an empty table has no row 0.
        ''' </summary>
        Default Public ReadOnly Property Item(index As Integer) As TRow
            Get
                Return Rows(index)
            End Get
        End Property

        ''' <summary>A date given to a row is kept as the database keeps it.</summary>
        Protected Overrides Sub OnColumnChanging(e As DataColumnChangeEventArgs)
            ' The rounding happens before the base class raises ColumnChanging, so every handler
            ' and the stored row see the rounded date.
            If TypeOf e.ProposedValue Is Date Then e.ProposedValue = Stored(e.ProposedValue)
            MyBase.OnColumnChanging(e)
        End Sub

        Protected Overrides Function GetRowType() As Type
            ' Tells DataTable which class its rows are. Typed row arrays and NewRow use this type.
            Return GetType(TRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            ' Plain-row tables keep the default row creation.
            If GetType(TRow) Is GetType(DataRow) Then Return MyBase.NewRowFromBuilder(builder)
            ' Calls TRow's constructor that takes a DataRowBuilder. BindingFlags.NonPublic is
            ' needed because the typed rows declare that constructor Friend. A row class without
            ' such a constructor makes this throw.
            Return Activator.CreateInstance(GetType(TRow), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, {builder}, Nothing)
        End Function
    End Class

    ''' <summary>A typed row: its members read and write the row's columns.</summary>
    Public Class syvatiadbRow
        Inherits DataRow

        ''' <summary>
        ''' Protected Friend, so the typed rows declared in this assembly can call it.
        ''' </summary>
        Protected Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub
    End Class
End Class

Namespace syvatiadbDataSetTableAdapters

    ''' <summary>
    ''' What every table adapter shares: the connection to the program's database, Fill and
    ''' GetData over its table or view, the named queries with their values as parameters, and
    ''' Update of changed rows.
    ''' </summary>
    <System.ComponentModel.DesignerCategory("code")>
    Public Class syvatiadbTableAdapter(Of TTable As {DataTable, New})
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' The table or view name used in every SELECT * FROM. Update(dataSet) also uses it to find
        ''' the DataSet table by name.
        ''' </summary>
        Private ReadOnly source As String
        ''' <summary>
        ''' Each adapter instance has its own connection, built from the application setting and not
        ''' opened here. Fill opens and closes it as needed.
        ''' </summary>
        Public Property Connection As New SqliteConnection(My.Settings.newsyvatiadbConnectionString)
        ''' <summary>
        ''' When True, Fill empties the table first, so the result holds only what the query found.
        ''' When False, the new rows are appended to the existing ones.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(source As String)
            Me.source = source
        End Sub

        ''' <summary>
        ''' Binds the values to the "?" markers by position, so their order and count must match the
        ''' SQL. Each value goes through Stored, so Nothing becomes NULL and dates are rounded to
        ''' the millisecond.
        ''' </summary>
        Protected Function Command(sql As String, values() As Object) As SqliteCommand
            Dim cmd As New SqliteCommand(sql, Connection)
            For Each value As Object In values
                cmd.Parameters.Add(New SqliteParameter With {.Value = syvatiadbDataSet.Stored(value)})
            Next
            Return cmd
        End Function

        ''' <summary>Fills the table with the rows that the SELECT finds for the values.</summary>
        Protected Function FillWith(table As TTable, sql As String, ParamArray values() As Object) As Integer
            ' Clear also drops rows that have not been saved, negative keys included, so save
            ' before refilling.
            If ClearBeforeFill Then table.Clear()
            ' Returns the number of rows added. Result columns the table lacks are added to it, as
            ' MAX_ID is for GetmaxID.
            Return New SqliteDataAdapter(Command(sql, values)).Fill(table)
        End Function

        Protected Function GetDataWith(sql As String, ParamArray values() As Object) As TTable
            ' The New constraint on TTable allows a fresh, empty typed table here. Its columns and
            ' negative key come from the table's constructor.
            Dim table As New TTable
            FillWith(table, sql, values)
            Return table
        End Function

        ''' <summary>Runs an INSERT, UPDATE or DELETE with the values; returns the rows changed.</summary>
        Protected Function Execute(sql As String, ParamArray values() As Object) As Integer
            ' Opens the connection only if it was closed, and closes only what it opened, so a
            ' caller that holds the connection open keeps it open.
            Dim wasClosed As Boolean = Connection.State = ConnectionState.Closed
            If wasClosed Then Connection.Open()
            Try
                ' Returns the number of rows changed, which is 0 when the WHERE clause matches
                ' nothing.
                Return Command(sql, values).ExecuteNonQuery()
            Finally
                If wasClosed Then Connection.Close()
            End Try
        End Function

        Public Overridable Function Fill(table As TTable) As Integer
            ' SELECT * matches result columns to the table's columns by name.
            Return FillWith(table, "SELECT * FROM " & source)
        End Function

        Public Overridable Function GetData() As TTable
            Return GetDataWith("SELECT * FROM " & source)
        End Function

        ''' <summary>
        ''' Writes the table's added, changed and deleted rows, matched on the first column. An added
        ''' row's negative key is not written: the row takes the key that the database gives it.
        ''' </summary>
        Public Overridable Function Update(table As DataTable) As Integer
            ' This adapter is built for each call and exists only to let the command builder
            ' derive the INSERT, UPDATE and DELETE statements from the SELECT's schema.
            Dim adapter As New SqliteDataAdapter("SELECT * FROM " & source, Connection)
            ' With OverwriteChanges, the WHERE of UPDATE and DELETE uses only the key and does not
            ' check the other original values. A row that changed in the database since the fill
            ' is overwritten by this one.
            Dim builder As New SqliteCommandBuilder(adapter) With {.ConflictOption = ConflictOption.OverwriteChanges}
            AddHandler adapter.RowUpdating,
                Sub(sender As Object, e As System.Data.Common.RowUpdatingEventArgs)
                    ' For an insert, the key parameter is set to NULL, so the negative key (for
                    ' example -1) is never written. SQLite gives the row the next rowid instead.
                    If e.StatementType = StatementType.Insert Then
                        For Each parameter As SqliteParameter In e.Command.Parameters
                            ' The key parameter is found by the name of the table's first column,
                            ' so that column must be the database key.
                            If parameter.SourceColumn = table.Columns(0).ColumnName Then parameter.Value = DBNull.Value
                        Next
                    End If
                End Sub
            AddHandler adapter.RowUpdated,
                Sub(sender As Object, e As System.Data.Common.RowUpdatedEventArgs)
                    ' Only inserts that succeeded take a key. A failed row keeps its negative one.
                    If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
                        ' last_insert_rowid is kept per connection, so it must be read on the same
                        ' connection that ran the insert. For example, a row added with -1 and
                        ' given rowid 57 now holds 57. frm_company_info then sees a key above
                        ' zero.
                        e.Row(0) = New SqliteCommand("SELECT last_insert_rowid()", Connection).ExecuteScalar()
                    End If
                End Sub
            ' Returns the number of rows written. The two handlers belong only to this local
            ' adapter and do not outlast the call.
            Return adapter.Update(table)
        End Function

        Public Overridable Function Update(dataSet As syvatiadbDataSet) As Integer
            ' The DataSet table is found by the source name. Adapters whose source is not a
            ' DataSet table name save nothing through this overload.
            Return Update(dataSet.Tables(source))
        End Function
    End Class

    Public Class tblcompanyinfoTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tblcompanyinfoDataTable)

        Public Sub New()
            MyBase.New("tblcompanyinfo")
        End Sub
    End Class

    Public Class tblbuildingsTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tblbuildingsDataTable)

        Public Sub New()
            MyBase.New("tblbuildings")
        End Sub

        ''' <summary>
        ''' Returns the company's buildings in ID order. A negative, unsaved company key matches
        ''' none.
        ''' </summary>
        Public Function GetDataBycompnayID(fkcompany As Object) As syvatiadbDataSet.tblbuildingsDataTable
            Return GetDataWith("SELECT * FROM tblbuildings WHERE fkcompany = ? ORDER BY ID", fkcompany)
        End Function

        Public Function GetmaxID() As syvatiadbDataSet.tblbuildingsDataTable
            ' Fill adds the single result column MAX_ID to the table, which reads DBNull when the
            ' table has no rows.
            Return GetDataWith("SELECT MAX(ID) AS MAX_ID FROM tblbuildings")
        End Function
    End Class

    Public Class tbl_unitsTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbl_unitsDataTable)

        Public Sub New()
            MyBase.New("tbl_units")
        End Sub

        Public Function FillBy1(table As syvatiadbDataSet.tbl_unitsDataTable, pkunits As Object) As Integer
            ' Fills the given table with at most the one unit whose key matches, clearing it first
            ' when ClearBeforeFill is set.
            Return FillWith(table, "SELECT * FROM tbl_units WHERE pkunits = ?", pkunits)
        End Function

        Public Function GetDataByBuilID(PropertyID As Object) As syvatiadbDataSet.tbl_unitsDataTable
            ' Returns the building's units in pkunits order.
            Return GetDataWith("SELECT * FROM tbl_units WHERE PropertyID = ? ORDER BY pkunits", PropertyID)
        End Function

        Public Function GetDataByunitkey(pkunits As Object) As syvatiadbDataSet.tbl_unitsDataTable
            Return GetDataWith("SELECT * FROM tbl_units WHERE pkunits = ?", pkunits)
        End Function

        Public Function GetDataBymaxunit() As syvatiadbDataSet.tbl_unitsDataTable
            ' Fill adds the result column maxunit, which reads DBNull when there are no units.
            Return GetDataWith("SELECT MAX(pkunits) AS maxunit FROM tbl_units")
        End Function
    End Class

    Public Class tbl_contractTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbl_contractDataTable)

        Public Sub New()
            MyBase.New("tbl_contract")
        End Sub

        Public Function FillBy1(table As syvatiadbDataSet.tbl_contractDataTable, PKcontract As Object) As Integer
            Return FillWith(table, "SELECT * FROM tbl_contract WHERE PKcontract = ?", PKcontract)
        End Function

        Public Function GetDataBy(PKcontract As Object) As syvatiadbDataSet.tbl_contractDataTable
            Return GetDataWith("SELECT * FROM tbl_contract WHERE PKcontract = ?", PKcontract)
        End Function

        ''' <summary>The unit's contracts that are not closed (status 2).</summary>
        Public Function GetDataBy_Unit_Noclosed(fk2unit As Object) As syvatiadbDataSet.tbl_contractDataTable
            ' IFNULL counts a NULL status as 0, so a contract with no status is treated as open.
            Return GetDataWith("SELECT * FROM tbl_contract WHERE fk2unit = ? AND IFNULL(Status, 0) <> 2 ORDER BY PKcontract", fk2unit)
        End Function

        Public Function GetDataByMaxcont() As syvatiadbDataSet.tbl_contractDataTable
            ' Fill adds the result column Maxcont, which reads DBNull when there are no contracts.
            Return GetDataWith("SELECT MAX(PKcontract) AS Maxcont FROM tbl_contract")
        End Function
    End Class

    Public Class tbltenantsTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbltenantsDataTable)

        Public Sub New()
            MyBase.New("tbltenants")
        End Sub

        Public Function GetDataBypktenant(Pktenants As Object) As syvatiadbDataSet.tbltenantsDataTable
            ' Returns an empty table when no tenant has that key.
            Return GetDataWith("SELECT * FROM tbltenants WHERE Pktenants = ?", Pktenants)
        End Function
    End Class

    Public Class tbltenants_uponlyTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbltenants_uponlyDataTable)

        Public Sub New()
            MyBase.New("tbltenants")
        End Sub

        Public Overloads Function Update(fk_flat As Object, Pktenants As Object) As Integer
            ' Writes fk_flat straight to the database, outside the DataSet. No row in memory
            ' changes, so a filled tbltenants table keeps its old value until it is filled again.
            Return Execute("UPDATE tbltenants SET fk_flat = ? WHERE Pktenants = ?", fk_flat, Pktenants)
        End Function
    End Class

    Public Class tbl_treeviewTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbl_treeviewDataTable)

        Public Sub New()
            MyBase.New("tbl_treeview")
        End Sub

        ''' <summary>Deletes every saved path.</summary>
        Public Function Delete() As Integer
            ' There is no WHERE clause, so every saved path is removed before Insert writes them
            ' again.
            Return Execute("DELETE FROM tbl_treeview")
        End Function

        Public Function Insert(nodekey As Object, level As Object, state As Object, nodetype As Object) As Integer
            ' The four values are bound in the order of the column list.
            Return Execute("INSERT INTO tbl_treeview (nodekey, level, state, nodetype) VALUES (?, ?, ?, ?)", nodekey, level, state, nodetype)
        End Function

        Public Function GetDataBykey(nodetype As Object, nodekey As Object) As syvatiadbDataSet.tbl_treeviewDataTable
            ' Both values must match; nodetype comes first, as it does in the SQL.
            Return GetDataWith("SELECT * FROM tbl_treeview WHERE nodetype = ? AND nodekey = ?", nodetype, nodekey)
        End Function
    End Class

    Public Class tbl_sec_usersTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbl_sec_usersDataTable)

        Public Sub New()
            MyBase.New("tbl_sec_users")
        End Sub

        Public Function GetDataBycurrentuser(Currentuser As Object) As syvatiadbDataSet.tbl_sec_usersDataTable
            ' Selects on the text column Currentuser.
            Return GetDataWith("SELECT * FROM tbl_sec_users WHERE Currentuser = ?", Currentuser)
        End Function
    End Class

    Public Class tblttpTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tblttpDataTable)

        Public Sub New()
            MyBase.New("tblttp")
        End Sub

        Public Function FillBycontractID(table As syvatiadbDataSet.tblttpDataTable, FK2Contracts As Object) As Integer
            ' Loads one contract's schedule into the given table, replacing its rows when
            ' ClearBeforeFill is set.
            Return FillWith(table, "SELECT * FROM tblttp WHERE FK2Contracts = ?", FK2Contracts)
        End Function

        Public Function GetDataBypending(FK2Contracts As Object) As syvatiadbDataSet.tblttpDataTable
            ' Text comparison in SQLite is case-sensitive by default, so only a Status of exactly
            ' 'pending' is returned.
            Return GetDataWith("SELECT * FROM tblttp WHERE FK2Contracts = ? AND Status = 'pending'", FK2Contracts)
        End Function

        ''' <summary>The contract's schedule rows that are not settled yet.</summary>
        Public Function GetDataByrenew(FK2Contracts As Object) As syvatiadbDataSet.tblttpDataTable
            ' A row must have both ContractItem 'Yes' and Status 'pending', with the same
            ' exact-case match.
            Return GetDataWith("SELECT * FROM tblttp WHERE FK2Contracts = ? AND ContractItem = 'Yes' AND Status = 'pending'", FK2Contracts)
        End Function

        Public Function Insert(FK2Contracts As Object, Duedate As Object, Paymnetvalue As Object, Status As Object, Payment_Date As Object, Description As Object, Account As Object, paymenttype As Object, RefNo As Object, Lock As Object, ttpRemarks As Object, ContractItem As Object) As Integer
            ' The twelve values bind to the twelve markers in the order of the column list. Dates
            ' are rounded to the millisecond, and Nothing becomes NULL.
            Return Execute("INSERT INTO tblttp (FK2Contracts, Duedate, Paymnetvalue, Status, Payment_Date, Description, Account, paymenttype, RefNo, Lock, ttpRemarks, ContractItem) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", FK2Contracts, Duedate, Paymnetvalue, Status, Payment_Date, Description, Account, paymenttype, RefNo, Lock, ttpRemarks, ContractItem)
        End Function
    End Class

    Public Class tbl_paymenttrackTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbl_paymenttrackDataTable)

        Public Sub New()
            MyBase.New("tbl_paymenttrack")
        End Sub

        Public Function Insert(Cost As Object, Action_type As Object, Action_Details As Object, Action_Subtype As Object, Action_Date As Object, Cost_Center_ID As Object, Subcost_center As Object, Account As Object, contractID As Object, Fkcredit As Object, Trk_status As Object, PaymentType As Object, Payment_Ref As Object) As Integer
            ' Thirteen values, bound by position to the thirteen columns in this order.
            Return Execute("INSERT INTO tbl_paymenttrack (Cost, Action_type, Action_Details, Action_Subtype, Action_Date, Cost_Center_ID, Subcost_center, Account, contractID, Fkcredit, Trk_status, PaymentType, Payment_Ref) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Cost, Action_type, Action_Details, Action_Subtype, Action_Date, Cost_Center_ID, Subcost_center, Account, contractID, Fkcredit, Trk_status, PaymentType, Payment_Ref)
        End Function

        Public Function Delete(pkrep As Object) As Integer
            ' Returns 1 when the row existed and 0 when it did not.
            Return Execute("DELETE FROM tbl_paymenttrack WHERE pkrep = ?", pkrep)
        End Function
    End Class

    Public Class payment_TrkTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.payment_TrkDataTable)

        Public Sub New()
            MyBase.New("payment_Trk")
        End Sub
    End Class

    Public Class qry_fpositionTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.qry_fpositionDataTable)

        Public Sub New()
            MyBase.New("qry_fposition")
        End Sub
    End Class

    Public Class TrackingduesTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.TrackingduesDataTable)

        Public Sub New()
            MyBase.New("Trackingdues")
        End Sub
    End Class

    Public Class expenses_accureTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.expenses_accureDataTable)

        Public Sub New()
            MyBase.New("expenses_accure")
        End Sub
    End Class

    Public Class qry_tenant_duesTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.qry_tenant_duesDataTable)

        Public Sub New()
            MyBase.New("qry_tenant_dues")
        End Sub
    End Class

    Public Class qry_4seachTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.qry_4seachDataTable)

        Public Sub New()
            MyBase.New("qry_4seach")
        End Sub
    End Class

    Public Class VendordsTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.VendordsDataTable)

        Public Sub New()
            MyBase.New("Vendords")
        End Sub
    End Class

    Public Class QryvendorvoucherTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.QryvendorvoucherDataTable)

        Public Sub New()
            MyBase.New("Qryvendorvoucher")
        End Sub
    End Class

    Public Class tblfile_fileTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tblfile_fileDataTable)

        Public Sub New()
            MyBase.New("tblfile_file")
        End Sub

        Public Function Insert(file_type As Object, fk2unit As Object, Address As Object, location As Object, file_kind As Object, fk2key As Object) As Integer
            ' Six values, bound by position; fk2key is the building side of the relation in the
            ' DataSet.
            Return Execute("INSERT INTO tblfile_file (file_type, fk2unit, Address, location, file_kind, fk2key) VALUES (?, ?, ?, ?, ?, ?)", file_type, fk2unit, Address, location, file_kind, fk2key)
        End Function
    End Class

    Public Class tblfile_imgTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tblfile_imgDataTable)

        Public Sub New()
            MyBase.New("tblfile_img")
        End Sub
    End Class

    Public Class tbllookupTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbllookupDataTable)

        Public Sub New()
            MyBase.New("tbllookup")
        End Sub
    End Class

    Public Class tbllookup1TableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbllookup1DataTable)

        Public Sub New()
            MyBase.New("tbllookup1")
        End Sub
    End Class

    Public Class tblvendorsTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tblvendorsDataTable)

        Public Sub New()
            MyBase.New("tblvendors")
        End Sub

        Public Function GetDataBytype(Vendortype As Object) As syvatiadbDataSet.tblvendorsDataTable
            ' Returns the vendors whose Vendortype equals the value.
            Return GetDataWith("SELECT * FROM tblvendors WHERE Vendortype = ?", Vendortype)
        End Function
    End Class

    Public Class tblvendoraccountttpTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tblvendoraccountttpDataTable)

        Public Sub New()
            MyBase.New("tblvendoraccountttp")
        End Sub
    End Class

    Public Class tbl_actTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tbl_actDataTable)

        Public Sub New()
            MyBase.New("tbl_act")
        End Sub
    End Class

    Public Class tblvendoraccountTableAdapter
        Inherits syvatiadbTableAdapter(Of syvatiadbDataSet.tblvendoraccountDataTable)

        Public Sub New()
            MyBase.New("tblvendoraccount")
        End Sub
    End Class

    ''' <summary>Saves the DataSet's changes through each adapter that is set.</summary>
    <System.ComponentModel.DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As SqliteConnection
        ''' <summary>
        ''' An adapter left as Nothing is skipped by UpdateAll, so its table's changes are not
        ''' saved.
        ''' </summary>
        Public Property tbltenantsTableAdapter As tbltenantsTableAdapter
        Public Property tblcompanyinfoTableAdapter As tblcompanyinfoTableAdapter
        Public Property tbl_sec_usersTableAdapter As tbl_sec_usersTableAdapter
        Public Property tblvendoraccountTableAdapter As tblvendoraccountTableAdapter
        Public Property tbltenants_uponlyTableAdapter As tbltenants_uponlyTableAdapter
        Public Property tblfile_imgTableAdapter As tblfile_imgTableAdapter
        Public Property tblfile_fileTableAdapter As tblfile_fileTableAdapter
        Public Property tbl_treeviewTableAdapter As tbl_treeviewTableAdapter
        Public Property tbl_paymenttrackTableAdapter As tbl_paymenttrackTableAdapter
        Public Property tbl_actTableAdapter As tbl_actTableAdapter
        Public Property tblvendorsTableAdapter As tblvendorsTableAdapter
        Public Property tblvendoraccountttpTableAdapter As tblvendoraccountttpTableAdapter
        Public Property tblttpTableAdapter As tblttpTableAdapter
        Public Property tbllookupTableAdapter As tbllookupTableAdapter
        Public Property tblbuildingsTableAdapter As tblbuildingsTableAdapter
        Public Property tbl_contractTableAdapter As tbl_contractTableAdapter
        Public Property tbl_unitsTableAdapter As tbl_unitsTableAdapter

        ''' <summary>
        ''' The function name acts as the running total. It starts at 0 and ends as the number of
        ''' rows written across all adapters.
        ''' </summary>
        Public Function UpdateAll(dataSet As syvatiadbDataSet) As Integer
            For Each adapter As System.Reflection.PropertyInfo In GetType(TableAdapterManager).GetProperties()
                ' Any public property whose name ends in "TableAdapter" and is set takes part, so
                ' a new adapter property joins UpdateAll by its name alone.
                If adapter.Name.EndsWith("TableAdapter") AndAlso adapter.GetValue(Me) IsNot Nothing Then
                    ' The call is late bound on Object, so it reaches each adapter's
                    ' Update(dataSet), which finds its table by source name. Each adapter writes
                    ' on its own connection with no shared transaction. If one throws, the tables
                    ' already written stay written.
                    UpdateAll += adapter.GetValue(Me).Update(dataSet)
                End If
            Next
        End Function
    End Class
End Namespace
