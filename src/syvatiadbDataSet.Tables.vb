Partial Public Class syvatiadbDataSet

    ''' <summary>
    ''' Each table exists as soon as the DataSet does, because property initializers run before the
    ''' constructor body. The constructor then adds every property of a DataTable type to Tables, so
    ''' a table declared here is registered with no other step. The name each table passes to its
    ''' base constructor is the name that an adapter's Update(dataSet) looks up in Tables, so it
    ''' must match that adapter's source.
    ''' </summary>
    Public ReadOnly Property tblcompanyinfo As New tblcompanyinfoDataTable
    Public ReadOnly Property tblbuildings As New tblbuildingsDataTable
    Public ReadOnly Property tbl_units As New tbl_unitsDataTable
    Public ReadOnly Property tbl_contract As New tbl_contractDataTable
    Public ReadOnly Property tbltenants As New tbltenantsDataTable
    Public ReadOnly Property tbltenants_uponly As New tbltenants_uponlyDataTable
    Public ReadOnly Property tbl_treeview As New tbl_treeviewDataTable
    Public ReadOnly Property tbl_sec_users As New tbl_sec_usersDataTable
    Public ReadOnly Property tblttp As New tblttpDataTable
    Public ReadOnly Property tbl_paymenttrack As New tbl_paymenttrackDataTable
    Public ReadOnly Property payment_Trk As New payment_TrkDataTable
    Public ReadOnly Property qry_fposition As New qry_fpositionDataTable
    Public ReadOnly Property Trackingdues As New TrackingduesDataTable
    Public ReadOnly Property expenses_accure As New expenses_accureDataTable
    Public ReadOnly Property qry_tenant_dues As New qry_tenant_duesDataTable
    Public ReadOnly Property qry_4seach As New qry_4seachDataTable
    Public ReadOnly Property Vendords As New VendordsDataTable
    Public ReadOnly Property Qryvendorvoucher As New QryvendorvoucherDataTable
    Public ReadOnly Property tblfile_file As New tblfile_fileDataTable
    Public ReadOnly Property tblfile_img As New tblfile_imgDataTable
    Public ReadOnly Property tbllookup As New tbllookupDataTable
    Public ReadOnly Property tbllookup1 As New tbllookup1DataTable
    Public ReadOnly Property tblvendors As New tblvendorsDataTable
    Public ReadOnly Property tblvendoraccountttp As New tblvendoraccountttpDataTable
    Public ReadOnly Property tbl_act As New tbl_actDataTable
    Public ReadOnly Property tblvendoraccount As New tblvendoraccountDataTable

    ''' <summary>
    ''' Links each building's ID to the fk2key of its file rows. The last argument, False, makes the
    ''' relation without constraints: a file row whose fk2key matches no building is still accepted,
    ''' and deleting or re-keying a building changes no file row. The constructor calls this only
    ''' after the tables are added, because Relations.Add needs both tables in the DataSet.
    ''' </summary>
    Private Sub AddRelations()
        Relations.Add("tblbuildings_tblfile_file", tblbuildings.Columns("ID"), tblfile_file.Columns("fk2key"), False)
    End Sub

    ''' <summary>
    ''' Its first column, PKcompanyInfo, is Int32, so an added company gets a negative key (-1, -2,
    ''' ...) until it is saved. frm_company_info relies on this: it copies the current key into
    ''' companylast only when the key is above zero.
    ''' </summary>
    Public Class tblcompanyinfoDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            ' Companyname has no type, so it is a String column.
            MyBase.New("tblcompanyinfo", "PKcompanyInfo:Int32, Companyname")
        End Sub
    End Class

    ''' <summary>
    ''' Rows are tblbuildingsRow, so ID and fkcompany can be read as typed members. Every other
    ''' column is reached through the row's indexer by name.
    ''' </summary>
    Public Class tblbuildingsDataTable
        Inherits syvatiadbTable(Of tblbuildingsRow)

        Public Sub New()
            ' ID is the key, negative until saved. fkcompany holds a company's PKcompanyInfo, and
            ' GetDataBycompnayID selects on it.
            MyBase.New("tblbuildings", "ID:Int32, fkcompany:Int32, Property_name, Property_address, Location, Map, FlatsNo, Country, Building_status, Building_Image, Owner, ower_Tel, OwnerMobileNo1, OwnerMobileNo2, OwnerFax, Guard_name, Guard_Mobile_N")
        End Sub
    End Class

    ''' <summary>
    ''' Rows are tbl_unitsRow. Of its many columns, only pkunits, PropertyID and Unit_status have
    ''' typed members.
    ''' </summary>
    Public Class tbl_unitsDataTable
        Inherits syvatiadbTable(Of tbl_unitsRow)

        Public Sub New()
            ' PropertyID holds the building's ID, and GetDataByBuilID selects on it. Every column
            ' after the first two is text.
            MyBase.New("tbl_units", "pkunits:Int32, PropertyID:Int32, Flat_Number, Description, Unit_status, Unit_Contain, Unit_Class, Unit_furnished, Unit_bedroom, Unit_Bathroom, Unit_livingroom, Unit_Denroom, Unit_Den, Study, Kitchen, Flooring, Windowcover, GameRoom, Type, Key_Deposit, Walls, Celling, Doors, Garage, Fencing, Storage, Yard, Orientation, Grass, Roof, Windows, Parking, Security, Trees, Yard_Size, ConStruction, Sidewalks, Streetlights, Unit_Remarks, Unit_type")
        End Sub
    End Class

    ''' <summary>
    ''' Rows are tbl_contractRow. Its DateTime, Decimal and Boolean columns come from the type
    ''' suffixes in the list below.
    ''' </summary>
    Public Class tbl_contractDataTable
        Inherits syvatiadbTable(Of tbl_contractRow)

        Public Sub New()
            ' The three DateTime columns are rounded to the millisecond whenever they are set,
            ' through OnColumnChanging. Status is Int32, and GetDataBy_Unit_Noclosed treats 2 as
            ' closed. Noofrenew is text, not a number.
            MyBase.New("tbl_contract", "PKcontract:Int32, fk2unit:Int32, fK2Custmer:Int32, Contract_Number, Contract_Date:DateTime, Start_Date:DateTime, End_Date:DateTime, Status:Int32, Totalcost:Decimal, Term_Cost:Decimal, OtherCosts:Decimal, Insurance:Decimal, Opening_contract:Decimal, type_of_term, Contract_Duration, fK2insurance_look:Int32, Remarks_Contract, Autorenew:Boolean, recur:Boolean, Noofrenew")
        End Sub
    End Class

    ''' <summary>
    ''' fk_flat links a tenant to a unit.
    ''' </summary>
    Public Class tbltenantsDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tbltenants", "Pktenants:Int32, Telants_Name, Telants_ID, Telants_Mobile, Tel_Fixed, fk_flat:Int32, Nationality, Otherinfo, Remark_Tenant")
        End Sub
    End Class

    ''' <summary>
    ''' Has only the key and fk_flat. Its adapter reads and writes tbltenants, and its
    ''' Update(fk_flat, Pktenants) changes one tenant's fk_flat directly in the database.
    ''' </summary>
    Public Class tbltenants_uponlyDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tbltenants_uponly", "Pktenants:Int32, fk_flat:Int32")
        End Sub
    End Class

    ''' <summary>
    ''' Only pktree is typed; level, state and nodetype are text. GetDataBykey selects on nodetype
    ''' and nodekey.
    ''' </summary>
    Public Class tbl_treeviewDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            ' nodekey, level, state and nodetype have no suffix, so their columns are text,
            ' whatever values are written to them.
            MyBase.New("tbl_treeview", "pktree:Int32, nodekey, level, state, nodetype")
        End Sub
    End Class

    ''' <summary>
    ''' GetDataBycurrentuser selects on Currentuser, which is a text column.
    ''' </summary>
    Public Class tbl_sec_usersDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tbl_sec_users", "pk_User:Int32, User_name, frst_name, last_name, Currentuser")
        End Sub
    End Class

    ''' <summary>
    ''' Rows are tblttpRow, which has typed members for Lock and ContractItem.
    ''' </summary>
    Public Class tblttpDataTable
        Inherits syvatiadbTable(Of tblttpRow)

        Public Sub New()
            ' Status is text, not Int32 as it is on tbl_contract. The adapter's queries compare it
            ' with 'pending', and GetDataByrenew also compares ContractItem with 'Yes'.
            MyBase.New("tblttp", "PKTTP:Int32, FK2Contracts:Int32, Duedate:DateTime, Paymnetvalue:Decimal, Status, Payment_Date:DateTime, Description, Account, paymenttype, RefNo, Lock, ttpRemarks, ContractItem")
        End Sub
    End Class

    ''' <summary>
    ''' Fkcredit is Int32 here but text in tblvendoraccountttp.
    ''' </summary>
    Public Class tbl_paymenttrackDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tbl_paymenttrack", "pkrep:Int32, Cost:Decimal, Action_type, Action_Details, Action_Subtype, Action_Date:DateTime, Cost_Center_ID:Int32, Subcost_center:Int32, Account, contractID:Int32, Fkcredit:Int32, Trk_status, PaymentType, Payment_Ref")
        End Sub
    End Class

    ''' <summary>
    ''' The same movements as tbl_paymenttrack, plus the company, building, unit and contract names.
    ''' It is only filled through its adapter, never saved from the screens shown.
    ''' </summary>
    Public Class payment_TrkDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("payment_Trk", "pkrep:Int32, Cost:Decimal, Action_type, Action_Details, Action_Subtype, Action_Date:DateTime, Account, Cost_Center_ID:Int32, Subcost_center:Int32, contractID:Int32, fkcompany:Int32, Companyname, Property_name, Flat_Number, Contract_Number")
        End Sub
    End Class

    ''' <summary>
    ''' Its column list is the same as Trackingdues, except that fk2unit appears where Trackingdues
    ''' has pkunits.
    ''' </summary>
    Public Class qry_fpositionDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("qry_fposition", "PKTTP:Int32, FK2Contracts:Int32, Duedate:DateTime, Paymnetvalue:Decimal, Status, Payment_Date:DateTime, Description, Contract_Number, fk2unit:Int32, Flat_Number, PropertyID:Int32, Property_name, fkcompany:Int32, Companyname, Telants_Name")
        End Sub
    End Class

    ''' <summary>
    ''' Duedate must stay DateTime, because frm_rpt_track_due filters on it with #MM/dd/yyyy# date
    ''' literals. Those compare as dates only against a DateTime column.
    ''' </summary>
    Public Class TrackingduesDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("Trackingdues", "PKTTP:Int32, FK2Contracts:Int32, Duedate:DateTime, Paymnetvalue:Decimal, Status, Payment_Date:DateTime, Description, Contract_Number, pkunits:Int32, Flat_Number, PropertyID:Int32, Property_name, fkcompany:Int32, Companyname, Telants_Name")
        End Sub
    End Class

    ''' <summary>
    ''' Due_paid is the only date, and payment_Status is text.
    ''' </summary>
    Public Class expenses_accureDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("expenses_accure", "Pk2vendoraccountttp:Int32, Cost:Decimal, Action_Details, Due_paid:DateTime, payment_Status, Vendorname, pkunits:Int32, Flat_Number, PropertyID:Int32, Property_name, fkcompany:Int32")
        End Sub
    End Class

    ''' <summary>
    ''' Rows are qry_tenant_duesRow, which has a typed member for ttpstatus.
    ''' </summary>
    Public Class qry_tenant_duesDataTable
        Inherits syvatiadbTable(Of qry_tenant_duesRow)

        Public Sub New()
            MyBase.New("qry_tenant_dues", "PKTTP:Int32, Duedate:DateTime, Paymnetvalue:Decimal, Payment_Date:DateTime, ttpstatus, Flat_Number, Telants_Name, Property_name")
        End Sub
    End Class

    ''' <summary>
    ''' It joins keys from contracts, tenants, companies, units and buildings. Its first column is
    ''' PKcontract, which gets the negative key setup like any other Int32 first column.
    ''' </summary>
    Public Class qry_4seachDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("qry_4seach", "PKcontract:Int32, Pktenants:Int32, PKcompanyInfo:Int32, Tel_Fixed, Telants_ID, Telants_Mobile, Telants_Name, Contract_Number, pkunits:Int32, Flat_Number, ID:Int32, Property_name, Companyname")
        End Sub
    End Class

    ''' <summary>
    ''' Action_type is Int32 here but text in tbl_paymenttrack.
    ''' </summary>
    Public Class VendordsDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("Vendords", "Pk2vendoraccountttp:Int32, VendorID:Int32, payment_Status, Contract_Status:Int32, Action_type:Int32, Due_paid:DateTime, Action_Date:DateTime, OnAccount, Action_Details, Cost:Decimal, Contract_Number, Telants_Name, Flat_Number, Lookupitem, Property_name")
        End Sub
    End Class

    ''' <summary>
    ''' frm_rpt_v_voucher fills it, and frm_vendors filters its binding source.
    ''' </summary>
    Public Class QryvendorvoucherDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("Qryvendorvoucher", "Pk2vendoraccountttp:Int32, VendorID:Int32, Vendorname, Address1, City, Phone1, Cost:Decimal, Action_Details, Action_Date:DateTime, Due_paid:DateTime, PaymentType, Payment_Ref, payment_Status, Lookupitem, Property_name, Flat_Number, Contract_Number")
        End Sub
    End Class

    ''' <summary>
    ''' The many side of the tblbuildings_tblfile_file relation, through fk2key.
    ''' </summary>
    Public Class tblfile_fileDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tblfile_file", "pk_files:Int32, file_type, fk2unit:Int32, Address, location, file_kind, fk2key:Int32")
        End Sub
    End Class

    ''' <summary>
    ''' Has the same column list as tblfile_file but takes part in no relation.
    ''' </summary>
    Public Class tblfile_imgDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tblfile_img", "pk_files:Int32, file_type, fk2unit:Int32, Address, location, file_kind, fk2key:Int32")
        End Sub
    End Class

    ''' <summary>
    ''' Its Tag column is text, unlike the Tag property of controls.
    ''' </summary>
    Public Class tbllookupDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tbllookup", "PKLookup:Int32, Lookupitem, category, Tag")
        End Sub
    End Class

    ''' <summary>
    ''' Its only column, category, is text. Because the first column is not Int32, no negative key
    ''' is set up for this table.
    ''' </summary>
    Public Class tbllookup1DataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tbllookup1", "category")
        End Sub
    End Class

    ''' <summary>
    ''' Rows are tblvendorsRow. Vendortype is Int32, and GetDataBytype selects on it.
    ''' </summary>
    Public Class tblvendorsDataTable
        Inherits syvatiadbTable(Of tblvendorsRow)

        Public Sub New()
            MyBase.New("tblvendors", "pk_tblvendors:Int32, Vendorname, Vendortype:Int32, pmt, Contact_name, Phone1, Phone2, Phone3, Phone4, email1, email2, email3, Address1, Address2, City, ST, Zip, TaxID")
        End Sub
    End Class

    ''' <summary>
    ''' Rows are tblvendoraccountttpRow, which has a typed member for venordlock. Fkcredit,
    ''' OnAccount and payment_Status are text.
    ''' </summary>
    Public Class tblvendoraccountttpDataTable
        Inherits syvatiadbTable(Of tblvendoraccountttpRow)

        Public Sub New()
            MyBase.New("tblvendoraccountttp", "Pk2vendoraccountttp:Int32, Cost:Decimal, Action_type:Int32, Action_Details, Cost_Center_ID:Int32, SubCost_Center:Int32, Action_Subtype, ContractID:Int32, Due_paid:DateTime, Action_Date:DateTime, OnAccount, payment_Status, Fkcredit, VendorID:Int32, PaymentType, Payment_Ref, ttpvendorRemarks, venordlock")
        End Sub
    End Class

    ''' <summary>
    ''' A key and a name only.
    ''' </summary>
    Public Class tbl_actDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tbl_act", "pk_act:Int32, Action_name")
        End Sub
    End Class

    ''' <summary>
    ''' Pairs each account key with a VendorID.
    ''' </summary>
    Public Class tblvendoraccountDataTable
        Inherits syvatiadbTable(Of DataRow)

        Public Sub New()
            MyBase.New("tblvendoraccount", "pk_vendoraccount:Int32, VendorID:Int32")
        End Sub
    End Class

    ''' <summary>
    ''' Each member reads or writes its column by name through the DataRow indexer, and Visual Basic
    ''' converts the Object to the member's type. A column that holds DBNull cannot convert to
    ''' Integer, so reading it throws InvalidCastException. Check IsNull first.
    ''' </summary>
    Public Class tblbuildingsRow
        Inherits syvatiadbRow

        ''' <summary>
        ''' It is Friend, so only the table's NewRowFromBuilder creates it, through Activator with
        ''' the NonPublic binding flag.
        ''' </summary>
        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property ID As Integer
            Get
                Return Me("ID")
            End Get
            Set(value As Integer)
                Me("ID") = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the owning company's PKcompanyInfo, which is negative if that company has not been
        ''' saved yet.
        ''' </summary>
        Public Property fkcompany As Integer
            Get
                Return Me("fkcompany")
            End Get
            Set(value As Integer)
                Me("fkcompany") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same pattern as tblbuildingsRow: typed access to three of the unit's columns.
    ''' </summary>
    Public Class tbl_unitsRow
        Inherits syvatiadbRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property pkunits As Integer
            Get
                Return Me("pkunits")
            End Get
            Set(value As Integer)
                Me("pkunits") = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the ID of the unit's building.
        ''' </summary>
        Public Property PropertyID As Integer
            Get
                Return Me("PropertyID")
            End Get
            Set(value As Integer)
                Me("PropertyID") = value
            End Set
        End Property

        ''' <summary>
        ''' A text column; an unset status reads as DBNull and throws when converted to String.
        ''' </summary>
        Public Property Unit_status As String
            Get
                Return Me("Unit_status")
            End Get
            Set(value As String)
                Me("Unit_status") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed access to four contract columns; dates and amounts go through the indexer.
    ''' </summary>
    Public Class tbl_contractRow
        Inherits syvatiadbRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' A value of 2 marks a closed contract for GetDataBy_Unit_Noclosed, which also treats a
        ''' NULL status as open.
        ''' </summary>
        Public Property Status As Integer
            Get
                Return Me("Status")
            End Get
            Set(value As Integer)
                Me("Status") = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the pkunits of the contract's unit.
        ''' </summary>
        Public Property fk2unit As Integer
            Get
                Return Me("fk2unit")
            End Get
            Set(value As Integer)
                Me("fk2unit") = value
            End Set
        End Property

        Public Property recur As Boolean
            Get
                Return Me("recur")
            End Get
            Set(value As Boolean)
                Me("recur") = value
            End Set
        End Property

        ''' <summary>
        ''' Text, not a count, so any arithmetic on it must convert it first.
        ''' </summary>
        Public Property Noofrenew As String
            Get
                Return Me("Noofrenew")
            End Get
            Set(value As String)
                Me("Noofrenew") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed access to two columns of the payment schedule.
    ''' </summary>
    Public Class tblttpRow
        Inherits syvatiadbRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property Lock As String
            Get
                Return Me("Lock")
            End Get
            Set(value As String)
                Me("Lock") = value
            End Set
        End Property

        ''' <summary>
        ''' Rows with 'Yes' here and Status 'pending' are what GetDataByrenew returns.
        ''' </summary>
        Public Property ContractItem As String
            Get
                Return Me("ContractItem")
            End Get
            Set(value As String)
                Me("ContractItem") = value
            End Set
        End Property
    End Class

    Public Class tblvendorsRow
        Inherits syvatiadbRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property pk_tblvendors As Integer
            Get
                Return Me("pk_tblvendors")
            End Get
            Set(value As Integer)
                Me("pk_tblvendors") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed access to venordlock only.
    ''' </summary>
    Public Class tblvendoraccountttpRow
        Inherits syvatiadbRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property venordlock As String
            Get
                Return Me("venordlock")
            End Get
            Set(value As String)
                Me("venordlock") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed access to ttpstatus only; the other view columns go through the indexer.
    ''' </summary>
    Public Class qry_tenant_duesRow
        Inherits syvatiadbRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property ttpstatus As String
            Get
                Return Me("ttpstatus")
            End Get
            Set(value As String)
                Me("ttpstatus") = value
            End Set
        End Property
    End Class
End Class
