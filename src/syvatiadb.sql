-- The program's database (SQLite): its tables, the saved queries as views, and the lookup
-- rows whose keys the code names (contract status 2 closed, 9 active, 50 new).
CREATE TABLE tblcompanyinfo (PKcompanyInfo INTEGER PRIMARY KEY, Companyname TEXT);
CREATE TABLE tblbuildings (ID INTEGER PRIMARY KEY, fkcompany INTEGER, Property_name TEXT, Property_address TEXT, Location TEXT, Map TEXT, FlatsNo TEXT, Country TEXT, Building_status TEXT, Building_Image TEXT, Owner TEXT, ower_Tel TEXT, OwnerMobileNo1 TEXT, OwnerMobileNo2 TEXT, OwnerFax TEXT, Guard_name TEXT, Guard_Mobile_N TEXT);
CREATE TABLE tbl_units (pkunits INTEGER PRIMARY KEY, PropertyID INTEGER, Flat_Number TEXT, Description TEXT, Unit_status TEXT, Unit_Contain TEXT, Unit_Class TEXT, Unit_furnished TEXT, Unit_bedroom TEXT, Unit_Bathroom TEXT, Unit_livingroom TEXT, Unit_Denroom TEXT, Unit_Den TEXT, Study TEXT, Kitchen TEXT, Flooring TEXT, Windowcover TEXT, GameRoom TEXT, Type TEXT, Key_Deposit TEXT, Walls TEXT, Celling TEXT, Doors TEXT, Garage TEXT, Fencing TEXT, Storage TEXT, Yard TEXT, Orientation TEXT, Grass TEXT, Roof TEXT, Windows TEXT, Parking TEXT, Security TEXT, Trees TEXT, Yard_Size TEXT, ConStruction TEXT, Sidewalks TEXT, Streetlights TEXT, Unit_Remarks TEXT, Unit_type TEXT);
CREATE TABLE tbl_contract (PKcontract INTEGER PRIMARY KEY, fk2unit INTEGER, fK2Custmer INTEGER, Contract_Number TEXT, Contract_Date DATETIME, Start_Date DATETIME, End_Date DATETIME, Status INTEGER, Totalcost NUMERIC, Term_Cost NUMERIC, OtherCosts NUMERIC DEFAULT 0, Insurance NUMERIC DEFAULT 0, Opening_contract NUMERIC DEFAULT 0, type_of_term TEXT, Contract_Duration TEXT, fK2insurance_look INTEGER, Remarks_Contract TEXT, Autorenew BOOLEAN DEFAULT 0, recur BOOLEAN DEFAULT 0, Noofrenew TEXT);
CREATE TABLE tbltenants (Pktenants INTEGER PRIMARY KEY, Telants_Name TEXT, Telants_ID TEXT, Telants_Mobile TEXT, Tel_Fixed TEXT, fk_flat INTEGER DEFAULT 0, Nationality TEXT, Otherinfo TEXT, Remark_Tenant TEXT);
CREATE TABLE tbl_treeview (pktree INTEGER PRIMARY KEY, nodekey TEXT, level TEXT, state TEXT, nodetype TEXT);
CREATE TABLE tbl_sec_users (pk_User INTEGER PRIMARY KEY, User_name TEXT, frst_name TEXT, last_name TEXT, Currentuser TEXT);
CREATE TABLE tblttp (PKTTP INTEGER PRIMARY KEY, FK2Contracts INTEGER, Duedate DATETIME, Paymnetvalue NUMERIC, Status TEXT, Payment_Date DATETIME, Description TEXT, Account TEXT, paymenttype TEXT, RefNo TEXT, Lock TEXT, ttpRemarks TEXT, ContractItem TEXT);
CREATE TABLE tbl_paymenttrack (pkrep INTEGER PRIMARY KEY, Cost NUMERIC, Action_type TEXT, Action_Details TEXT, Action_Subtype TEXT, Action_Date DATETIME, Cost_Center_ID INTEGER, Subcost_center INTEGER, Account TEXT, contractID INTEGER, Fkcredit INTEGER, Trk_status TEXT, PaymentType TEXT, Payment_Ref TEXT);
CREATE TABLE tblfile_file (pk_files INTEGER PRIMARY KEY, file_type TEXT, fk2unit INTEGER, Address TEXT, location TEXT, file_kind TEXT, fk2key INTEGER);
CREATE TABLE tbllookup (PKLookup INTEGER PRIMARY KEY, Lookupitem TEXT, category TEXT, Tag TEXT);
CREATE TABLE tblvendors (pk_tblvendors INTEGER PRIMARY KEY, Vendorname TEXT, Vendortype INTEGER, pmt TEXT, Contact_name TEXT, Phone1 TEXT, Phone2 TEXT, Phone3 TEXT, Phone4 TEXT, email1 TEXT, email2 TEXT, email3 TEXT, Address1 TEXT, Address2 TEXT, City TEXT, ST TEXT, Zip TEXT, TaxID TEXT);
CREATE TABLE tblvendoraccountttp (Pk2vendoraccountttp INTEGER PRIMARY KEY, Cost NUMERIC, Action_type INTEGER, Action_Details TEXT, Cost_Center_ID INTEGER, SubCost_Center INTEGER, Action_Subtype TEXT, ContractID INTEGER, Due_paid DATETIME, Action_Date DATETIME, OnAccount TEXT, payment_Status TEXT, Fkcredit TEXT, VendorID INTEGER, PaymentType TEXT, Payment_Ref TEXT, ttpvendorRemarks TEXT, venordlock TEXT);
CREATE TABLE tbl_act (pk_act INTEGER PRIMARY KEY, Action_name TEXT);
CREATE TABLE tblvendoraccount (pk_vendoraccount INTEGER PRIMARY KEY, VendorID INTEGER);

CREATE VIEW payment_Trk AS SELECT p.pkrep, p.Cost, p.Action_type, p.Action_Details, p.Action_Subtype, p.Action_Date, p.Account, p.Cost_Center_ID, p.Subcost_center, p.contractID, b.fkcompany, c.Companyname, b.Property_name, u.Flat_Number, k.Contract_Number
  FROM tbl_paymenttrack p LEFT JOIN tblbuildings b ON b.ID = p.Cost_Center_ID LEFT JOIN tblcompanyinfo c ON c.PKcompanyInfo = b.fkcompany
  LEFT JOIN tbl_units u ON u.pkunits = p.Subcost_center LEFT JOIN tbl_contract k ON k.PKcontract = p.contractID;
CREATE VIEW Trackingdues AS SELECT t.PKTTP, t.FK2Contracts, t.Duedate, t.Paymnetvalue, t.Status, t.Payment_Date, t.Description, k.Contract_Number, u.pkunits, u.Flat_Number, u.PropertyID, b.Property_name, b.fkcompany, c.Companyname, n.Telants_Name
  FROM tblttp t JOIN tbl_contract k ON k.PKcontract = t.FK2Contracts JOIN tbl_units u ON u.pkunits = k.fk2unit JOIN tblbuildings b ON b.ID = u.PropertyID
  LEFT JOIN tblcompanyinfo c ON c.PKcompanyInfo = b.fkcompany LEFT JOIN tbltenants n ON n.Pktenants = k.fK2Custmer;
CREATE VIEW qry_fposition AS SELECT PKTTP, FK2Contracts, Duedate, Paymnetvalue, Status, Payment_Date, Description, Contract_Number, pkunits AS fk2unit, Flat_Number, PropertyID, Property_name, fkcompany, Companyname, Telants_Name
  FROM Trackingdues WHERE Payment_Date IS NOT NULL;
CREATE VIEW qry_tenant_dues AS SELECT PKTTP, Duedate, Paymnetvalue, Payment_Date, Status AS ttpstatus, Flat_Number, Telants_Name, Property_name FROM Trackingdues;
CREATE VIEW expenses_accure AS SELECT v.Pk2vendoraccountttp, v.Cost, v.Action_Details, v.Due_paid, v.payment_Status, r.Vendorname, u.pkunits, u.Flat_Number, b.ID AS PropertyID, b.Property_name, b.fkcompany
  FROM tblvendoraccountttp v LEFT JOIN tblvendors r ON r.pk_tblvendors = v.VendorID LEFT JOIN tbl_units u ON u.pkunits = v.SubCost_Center LEFT JOIN tblbuildings b ON b.ID = v.Cost_Center_ID
  WHERE IFNULL(v.payment_Status, '') <> 'paid';
CREATE VIEW qry_4seach AS SELECT k.PKcontract, n.Pktenants, c.PKcompanyInfo, n.Tel_Fixed, n.Telants_ID, n.Telants_Mobile, n.Telants_Name, k.Contract_Number, u.pkunits, u.Flat_Number, b.ID, b.Property_name, c.Companyname
  FROM tblcompanyinfo c JOIN tblbuildings b ON b.fkcompany = c.PKcompanyInfo LEFT JOIN tbl_units u ON u.PropertyID = b.ID
  LEFT JOIN tbl_contract k ON k.fk2unit = u.pkunits AND IFNULL(k.Status, 0) <> 2 LEFT JOIN tbltenants n ON n.Pktenants = k.fK2Custmer;
CREATE VIEW Vendords AS SELECT v.Pk2vendoraccountttp, v.VendorID, v.payment_Status, k.Status AS Contract_Status, v.Action_type, v.Due_paid, v.Action_Date, v.OnAccount, v.Action_Details, v.Cost, k.Contract_Number, n.Telants_Name, u.Flat_Number, l.Lookupitem, b.Property_name
  FROM tblvendoraccountttp v LEFT JOIN tbl_contract k ON k.PKcontract = v.ContractID LEFT JOIN tbltenants n ON n.Pktenants = k.fK2Custmer
  LEFT JOIN tbl_units u ON u.pkunits = v.SubCost_Center LEFT JOIN tblbuildings b ON b.ID = v.Cost_Center_ID LEFT JOIN tbllookup l ON l.PKLookup = v.Action_type;
CREATE VIEW Qryvendorvoucher AS SELECT d.Pk2vendoraccountttp, d.VendorID, r.Vendorname, r.Address1, r.City, r.Phone1, d.Cost, d.Action_Details, d.Action_Date, d.Due_paid, v.PaymentType, v.Payment_Ref, d.payment_Status, d.Lookupitem, d.Property_name, d.Flat_Number, d.Contract_Number
  FROM Vendords d JOIN tblvendoraccountttp v ON v.Pk2vendoraccountttp = d.Pk2vendoraccountttp LEFT JOIN tblvendors r ON r.pk_tblvendors = d.VendorID;
CREATE VIEW tblfile_img AS SELECT * FROM tblfile_file WHERE file_type = 'images';
CREATE VIEW tbllookup1 AS SELECT DISTINCT category FROM tbllookup;

INSERT INTO tbllookup (PKLookup, Lookupitem, category) VALUES (2, 'Closed', 'Contractstatus'), (9, 'Active', 'Contractstatus'), (50, 'New', 'Contractstatus');
