Partial Class frm_building
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Building_ImageLabel As System.Windows.Forms.Label
        Dim Building_statusLabel As System.Windows.Forms.Label
        Dim CellingLabel As System.Windows.Forms.Label
        Dim ConStructionLabel As System.Windows.Forms.Label
        Dim Contract_DateLabel As System.Windows.Forms.Label
        Dim Contract_DurationLabel As System.Windows.Forms.Label
        Dim Contract_NumberLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim DoorsLabel As System.Windows.Forms.Label
        Dim End_DateLabel As System.Windows.Forms.Label
        Dim FencingLabel As System.Windows.Forms.Label
        Dim FK2CustmerLabel As System.Windows.Forms.Label
        Dim FK2insurance_lookLabel As System.Windows.Forms.Label
        Dim FK2insurance_lookLabel1 As System.Windows.Forms.Label
        Dim Flat_NumberLabel As System.Windows.Forms.Label
        Dim FlatsNoLabel As System.Windows.Forms.Label
        Dim FlooringLabel As System.Windows.Forms.Label
        Dim GameRoomLabel As System.Windows.Forms.Label
        Dim GarageLabel As System.Windows.Forms.Label
        Dim GrassLabel As System.Windows.Forms.Label
        Dim Guard_Mobile_NLabel As System.Windows.Forms.Label
        Dim Guard_nameLabel As System.Windows.Forms.Label
        Dim InsuranceLabel As System.Windows.Forms.Label
        Dim Key_DepositLabel As System.Windows.Forms.Label
        Dim KitchenLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim MapLabel As System.Windows.Forms.Label
        Dim NationalityLabel As System.Windows.Forms.Label
        Dim Opening_contractLabel As System.Windows.Forms.Label
        Dim OrientationLabel As System.Windows.Forms.Label
        Dim OtherCostsLabel As System.Windows.Forms.Label
        Dim OtherinfoLabel As System.Windows.Forms.Label
        Dim Ower_TelLabel As System.Windows.Forms.Label
        Dim OwnerFaxLabel As System.Windows.Forms.Label
        Dim OwnerLabel As System.Windows.Forms.Label
        Dim OwnerMobileNo1Label As System.Windows.Forms.Label
        Dim OwnerMobileNo2Label As System.Windows.Forms.Label
        Dim ParkingLabel As System.Windows.Forms.Label
        Dim Property_addressLabel As System.Windows.Forms.Label
        Dim Property_nameLabel As System.Windows.Forms.Label
        Dim Remark_TenantLabel As System.Windows.Forms.Label
        Dim Remarks_ContractLabel As System.Windows.Forms.Label
        Dim RoofLabel As System.Windows.Forms.Label
        Dim SecurityLabel As System.Windows.Forms.Label
        Dim SidewalksLabel As System.Windows.Forms.Label
        Dim Start_DateLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim StorageLabel As System.Windows.Forms.Label
        Dim StreetlightsLabel As System.Windows.Forms.Label
        Dim StudyLabel As System.Windows.Forms.Label
        Dim Telants_IDLabel As System.Windows.Forms.Label
        Dim Telants_MobileLabel As System.Windows.Forms.Label
        Dim Telants_NameLabel As System.Windows.Forms.Label
        Dim Term_CostLabel As System.Windows.Forms.Label
        Dim TotalcostLabel As System.Windows.Forms.Label
        Dim TreesLabel As System.Windows.Forms.Label
        Dim Type_of_termLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim Unit_BathroomLabel As System.Windows.Forms.Label
        Dim Unit_bedroomLabel As System.Windows.Forms.Label
        Dim Unit_ClassLabel As System.Windows.Forms.Label
        Dim Unit_ContainLabel As System.Windows.Forms.Label
        Dim Unit_DenLabel As System.Windows.Forms.Label
        Dim Unit_DenroomLabel As System.Windows.Forms.Label
        Dim Unit_furnishedLabel As System.Windows.Forms.Label
        Dim Unit_livingroomLabel As System.Windows.Forms.Label
        Dim Unit_RemarksLabel As System.Windows.Forms.Label
        Dim Unit_statusLabel As System.Windows.Forms.Label
        Dim Unit_typeLabel As System.Windows.Forms.Label
        Dim WallsLabel As System.Windows.Forms.Label
        Dim WindowcoverLabel As System.Windows.Forms.Label
        Dim WindowsLabel As System.Windows.Forms.Label
        Dim Yard_SizeLabel As System.Windows.Forms.Label
        Dim YardLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_building))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.TblbuildingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Tblfile_imgDataRepeater = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.AddressPictureBox = New System.Windows.Forms.PictureBox()
        Me.Tblfile_imgBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New NewRowDataGridView()
        Me.PkfilesDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.FiletypeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fk2unitDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FilekindDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fk2keyDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tblfile_fileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.OwnerFaxTextBox = New System.Windows.Forms.TextBox()
        Me.Guard_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Guard_Mobile_NTextBox = New System.Windows.Forms.TextBox()
        Me.Property_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Property_addressTextBox = New System.Windows.Forms.TextBox()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.MapTextBox = New System.Windows.Forms.TextBox()
        Me.FlatsNoTextBox = New System.Windows.Forms.TextBox()
        Me.CountryTextBox = New System.Windows.Forms.TextBox()
        Me.Building_statusTextBox = New System.Windows.Forms.TextBox()
        Me.Building_ImageTextBox = New System.Windows.Forms.TextBox()
        Me.OwnerTextBox = New System.Windows.Forms.TextBox()
        Me.Ower_TelTextBox = New System.Windows.Forms.TextBox()
        Me.OwnerMobileNo1TextBox = New System.Windows.Forms.TextBox()
        Me.OwnerMobileNo2TextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Tbl_unitsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataRepeater1 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Tblfile_fileDataGridView = New NewRowDataGridView()
        Me.Address = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.FiletypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fk2unitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FilekindDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fk2keyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Unit_typeComboBox = New System.Windows.Forms.ComboBox()
        Me.Unit_RemarksTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_statusComboBox = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Unit_livingroomTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_BathroomTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_DenroomTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_DenTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_bedroomTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_furnishedTextBox = New System.Windows.Forms.TextBox()
        Me.Flat_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_ContainTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.WallsTextBox = New System.Windows.Forms.TextBox()
        Me.Key_DepositTextBox = New System.Windows.Forms.TextBox()
        Me.CellingTextBox = New System.Windows.Forms.TextBox()
        Me.StudyTextBox = New System.Windows.Forms.TextBox()
        Me.DoorsTextBox = New System.Windows.Forms.TextBox()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.KitchenTextBox = New System.Windows.Forms.TextBox()
        Me.GarageTextBox = New System.Windows.Forms.TextBox()
        Me.FencingTextBox = New System.Windows.Forms.TextBox()
        Me.GameRoomTextBox = New System.Windows.Forms.TextBox()
        Me.FlooringTextBox = New System.Windows.Forms.TextBox()
        Me.StorageTextBox = New System.Windows.Forms.TextBox()
        Me.WindowcoverTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.SecurityTextBox = New System.Windows.Forms.TextBox()
        Me.ParkingTextBox = New System.Windows.Forms.TextBox()
        Me.TreesTextBox = New System.Windows.Forms.TextBox()
        Me.YardTextBox = New System.Windows.Forms.TextBox()
        Me.Yard_SizeTextBox = New System.Windows.Forms.TextBox()
        Me.WindowsTextBox = New System.Windows.Forms.TextBox()
        Me.OrientationTextBox = New System.Windows.Forms.TextBox()
        Me.ConStructionTextBox = New System.Windows.Forms.TextBox()
        Me.SidewalksTextBox = New System.Windows.Forms.TextBox()
        Me.RoofTextBox = New System.Windows.Forms.TextBox()
        Me.GrassTextBox = New System.Windows.Forms.TextBox()
        Me.StreetlightsTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.AutorenewCheckBox = New System.Windows.Forms.CheckBox()
        Me.Tbl_contractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Remarks_ContractTextBox = New System.Windows.Forms.TextBox()
        Me.FK2insurance_lookComboBox = New System.Windows.Forms.ComboBox()
        Me.Lookupinsurance = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button12 = New System.Windows.Forms.Button()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.TbllookupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New NewRowDataGridView()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PKTTPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FK2ContractsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DuedateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymnetvalueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblttpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New NewRowDataGridView()
        Me.DataGridViewLinkColumn1 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.DataRepeater2 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TbltenantsBindingSourceAll = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BindingNavigator4 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.Type_of_termComboBox = New System.Windows.Forms.ComboBox()
        Me.PKcontractTextBox = New System.Windows.Forms.TextBox()
        Me.Start_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.End_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TotalcostTextBox = New System.Windows.Forms.TextBox()
        Me.Term_CostTextBox = New System.Windows.Forms.TextBox()
        Me.OtherCostsTextBox = New System.Windows.Forms.TextBox()
        Me.InsuranceTextBox = New System.Windows.Forms.TextBox()
        Me.Contract_DurationTextBox = New System.Windows.Forms.TextBox()
        Me.FK2insurance_lookTextBox = New System.Windows.Forms.TextBox()
        Me.Contract_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.Opening_contractTextBox = New System.Windows.Forms.TextBox()
        Me.Contract_DateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Remark_TenantTextBox = New System.Windows.Forms.TextBox()
        Me.TbltenantsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl6 = New System.Windows.Forms.TabControl()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.DataRepeater3 = New Microsoft.VisualBasic.PowerPacks.DataRepeater()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.DataGridView4 = New NewRowDataGridView()
        Me.DataGridViewLinkColumn2 = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PktenantsTextBox = New System.Windows.Forms.TextBox()
        Me.Telants_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Telants_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Telants_MobileTextBox = New System.Windows.Forms.TextBox()
        Me.Fk_flatTextBox = New System.Windows.Forms.TextBox()
        Me.OtherinfoTextBox = New System.Windows.Forms.TextBox()
        Me.NationalityTextBox = New System.Windows.Forms.TextBox()
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.TblbuildingstblfilefileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblunitsBindingSourceall = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tblfile_fileTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter()
        Me.TableAdapterManager = New syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager()
        Me.Tbl_contractTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbl_contractTableAdapter()
        Me.Tbl_unitsTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter()
        Me.TblbuildingsTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblbuildingsTableAdapter()
        Me.Tblfile_imgTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblfile_imgTableAdapter()
        Me.TblttpTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblttpTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbltenantsTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbltenantsTableAdapter()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TbllookupTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbllookupTableAdapter()
        Property_nameLabel = New System.Windows.Forms.Label()
        Property_addressLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        MapLabel = New System.Windows.Forms.Label()
        FlatsNoLabel = New System.Windows.Forms.Label()
        CountryLabel = New System.Windows.Forms.Label()
        Building_statusLabel = New System.Windows.Forms.Label()
        Building_ImageLabel = New System.Windows.Forms.Label()
        OwnerLabel = New System.Windows.Forms.Label()
        Ower_TelLabel = New System.Windows.Forms.Label()
        OwnerMobileNo1Label = New System.Windows.Forms.Label()
        OwnerMobileNo2Label = New System.Windows.Forms.Label()
        OwnerFaxLabel = New System.Windows.Forms.Label()
        Guard_nameLabel = New System.Windows.Forms.Label()
        Guard_Mobile_NLabel = New System.Windows.Forms.Label()
        Flat_NumberLabel = New System.Windows.Forms.Label()
        Unit_livingroomLabel = New System.Windows.Forms.Label()
        Unit_DenroomLabel = New System.Windows.Forms.Label()
        Unit_DenLabel = New System.Windows.Forms.Label()
        Unit_BathroomLabel = New System.Windows.Forms.Label()
        Unit_bedroomLabel = New System.Windows.Forms.Label()
        Unit_furnishedLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        Unit_ClassLabel = New System.Windows.Forms.Label()
        Unit_statusLabel = New System.Windows.Forms.Label()
        Unit_ContainLabel = New System.Windows.Forms.Label()
        KitchenLabel = New System.Windows.Forms.Label()
        WallsLabel = New System.Windows.Forms.Label()
        StudyLabel = New System.Windows.Forms.Label()
        CellingLabel = New System.Windows.Forms.Label()
        DoorsLabel = New System.Windows.Forms.Label()
        Key_DepositLabel = New System.Windows.Forms.Label()
        GarageLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        FencingLabel = New System.Windows.Forms.Label()
        FlooringLabel = New System.Windows.Forms.Label()
        StorageLabel = New System.Windows.Forms.Label()
        GameRoomLabel = New System.Windows.Forms.Label()
        WindowcoverLabel = New System.Windows.Forms.Label()
        OrientationLabel = New System.Windows.Forms.Label()
        SecurityLabel = New System.Windows.Forms.Label()
        YardLabel = New System.Windows.Forms.Label()
        TreesLabel = New System.Windows.Forms.Label()
        Yard_SizeLabel = New System.Windows.Forms.Label()
        ParkingLabel = New System.Windows.Forms.Label()
        ConStructionLabel = New System.Windows.Forms.Label()
        WindowsLabel = New System.Windows.Forms.Label()
        SidewalksLabel = New System.Windows.Forms.Label()
        GrassLabel = New System.Windows.Forms.Label()
        StreetlightsLabel = New System.Windows.Forms.Label()
        RoofLabel = New System.Windows.Forms.Label()
        Start_DateLabel = New System.Windows.Forms.Label()
        End_DateLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        TotalcostLabel = New System.Windows.Forms.Label()
        Term_CostLabel = New System.Windows.Forms.Label()
        Type_of_termLabel = New System.Windows.Forms.Label()
        FK2CustmerLabel = New System.Windows.Forms.Label()
        OtherCostsLabel = New System.Windows.Forms.Label()
        InsuranceLabel = New System.Windows.Forms.Label()
        Contract_DurationLabel = New System.Windows.Forms.Label()
        FK2insurance_lookLabel = New System.Windows.Forms.Label()
        Contract_NumberLabel = New System.Windows.Forms.Label()
        Opening_contractLabel = New System.Windows.Forms.Label()
        Contract_DateLabel = New System.Windows.Forms.Label()
        Telants_NameLabel = New System.Windows.Forms.Label()
        Telants_IDLabel = New System.Windows.Forms.Label()
        Telants_MobileLabel = New System.Windows.Forms.Label()
        OtherinfoLabel = New System.Windows.Forms.Label()
        NationalityLabel = New System.Windows.Forms.Label()
        FK2insurance_lookLabel1 = New System.Windows.Forms.Label()
        Remarks_ContractLabel = New System.Windows.Forms.Label()
        Remark_TenantLabel = New System.Windows.Forms.Label()
        Unit_RemarksLabel = New System.Windows.Forms.Label()
        Unit_typeLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.TblbuildingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Tblfile_imgDataRepeater.ItemTemplate.SuspendLayout()
        Me.Tblfile_imgDataRepeater.SuspendLayout()
        CType(Me.AddressPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tblfile_imgBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tblfile_fileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.Tbl_unitsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl4.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.DataRepeater1.ItemTemplate.SuspendLayout()
        Me.DataRepeater1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.Tblfile_fileDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.Tbl_contractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lookupinsurance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbllookupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl5.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblttpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.DataRepeater2.ItemTemplate.SuspendLayout()
        Me.DataRepeater2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbltenantsBindingSourceAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.TbltenantsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl6.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.DataRepeater3.ItemTemplate.SuspendLayout()
        Me.DataRepeater3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
        CType(Me.TblbuildingstblfilefileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblunitsBindingSourceall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Property_nameLabel
        '
        Property_nameLabel.AutoSize = True
        Property_nameLabel.Location = New System.Drawing.Point(18, 49)
        Property_nameLabel.Name = "Property_nameLabel"
        Property_nameLabel.Size = New System.Drawing.Size(82, 13)
        Property_nameLabel.TabIndex = 38
        Property_nameLabel.Text = "Property name:"
        '
        'Property_addressLabel
        '
        Property_addressLabel.AutoSize = True
        Property_addressLabel.Location = New System.Drawing.Point(18, 75)
        Property_addressLabel.Name = "Property_addressLabel"
        Property_addressLabel.Size = New System.Drawing.Size(94, 13)
        Property_addressLabel.TabIndex = 40
        Property_addressLabel.Text = "Property address:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(18, 101)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 42
        LocationLabel.Text = "Location:"
        '
        'MapLabel
        '
        MapLabel.AutoSize = True
        MapLabel.Location = New System.Drawing.Point(18, 127)
        MapLabel.Name = "MapLabel"
        MapLabel.Size = New System.Drawing.Size(31, 13)
        MapLabel.TabIndex = 44
        MapLabel.Text = "Map:"
        '
        'FlatsNoLabel
        '
        FlatsNoLabel.AutoSize = True
        FlatsNoLabel.Location = New System.Drawing.Point(18, 153)
        FlatsNoLabel.Name = "FlatsNoLabel"
        FlatsNoLabel.Size = New System.Drawing.Size(50, 13)
        FlatsNoLabel.TabIndex = 46
        FlatsNoLabel.Text = "Flats No:"
        '
        'CountryLabel
        '
        CountryLabel.AutoSize = True
        CountryLabel.Location = New System.Drawing.Point(18, 179)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.Size = New System.Drawing.Size(50, 13)
        CountryLabel.TabIndex = 48
        CountryLabel.Text = "Country:"
        '
        'Building_statusLabel
        '
        Building_statusLabel.AutoSize = True
        Building_statusLabel.Location = New System.Drawing.Point(18, 205)
        Building_statusLabel.Name = "Building_statusLabel"
        Building_statusLabel.Size = New System.Drawing.Size(80, 13)
        Building_statusLabel.TabIndex = 50
        Building_statusLabel.Text = "Building status:"
        '
        'Building_ImageLabel
        '
        Building_ImageLabel.AutoSize = True
        Building_ImageLabel.Location = New System.Drawing.Point(18, 231)
        Building_ImageLabel.Name = "Building_ImageLabel"
        Building_ImageLabel.Size = New System.Drawing.Size(80, 13)
        Building_ImageLabel.TabIndex = 52
        Building_ImageLabel.Text = "Building Image:"
        '
        'OwnerLabel
        '
        OwnerLabel.AutoSize = True
        OwnerLabel.Location = New System.Drawing.Point(18, 257)
        OwnerLabel.Name = "OwnerLabel"
        OwnerLabel.Size = New System.Drawing.Size(43, 13)
        OwnerLabel.TabIndex = 54
        OwnerLabel.Text = "Owner:"
        '
        'Ower_TelLabel
        '
        Ower_TelLabel.AutoSize = True
        Ower_TelLabel.Location = New System.Drawing.Point(18, 283)
        Ower_TelLabel.Name = "Ower_TelLabel"
        Ower_TelLabel.Size = New System.Drawing.Size(52, 13)
        Ower_TelLabel.TabIndex = 56
        Ower_TelLabel.Text = "ower Tel:"
        '
        'OwnerMobileNo1Label
        '
        OwnerMobileNo1Label.AutoSize = True
        OwnerMobileNo1Label.Location = New System.Drawing.Point(18, 309)
        OwnerMobileNo1Label.Name = "OwnerMobileNo1Label"
        OwnerMobileNo1Label.Size = New System.Drawing.Size(98, 13)
        OwnerMobileNo1Label.TabIndex = 58
        OwnerMobileNo1Label.Text = "Owner Mobile No1:"
        '
        'OwnerMobileNo2Label
        '
        OwnerMobileNo2Label.AutoSize = True
        OwnerMobileNo2Label.Location = New System.Drawing.Point(18, 335)
        OwnerMobileNo2Label.Name = "OwnerMobileNo2Label"
        OwnerMobileNo2Label.Size = New System.Drawing.Size(98, 13)
        OwnerMobileNo2Label.TabIndex = 60
        OwnerMobileNo2Label.Text = "Owner Mobile No2:"
        '
        'OwnerFaxLabel
        '
        OwnerFaxLabel.AutoSize = True
        OwnerFaxLabel.Location = New System.Drawing.Point(18, 360)
        OwnerFaxLabel.Name = "OwnerFaxLabel"
        OwnerFaxLabel.Size = New System.Drawing.Size(64, 13)
        OwnerFaxLabel.TabIndex = 62
        OwnerFaxLabel.Text = "Owner Fax:"
        '
        'Guard_nameLabel
        '
        Guard_nameLabel.AutoSize = True
        Guard_nameLabel.Location = New System.Drawing.Point(18, 386)
        Guard_nameLabel.Name = "Guard_nameLabel"
        Guard_nameLabel.Size = New System.Drawing.Size(69, 13)
        Guard_nameLabel.TabIndex = 64
        Guard_nameLabel.Text = "Guard name:"
        '
        'Guard_Mobile_NLabel
        '
        Guard_Mobile_NLabel.AutoSize = True
        Guard_Mobile_NLabel.Location = New System.Drawing.Point(18, 412)
        Guard_Mobile_NLabel.Name = "Guard_Mobile_NLabel"
        Guard_Mobile_NLabel.Size = New System.Drawing.Size(83, 13)
        Guard_Mobile_NLabel.TabIndex = 66
        Guard_Mobile_NLabel.Text = "Guard Mobile N:"
        '
        'Flat_NumberLabel
        '
        Flat_NumberLabel.AutoSize = True
        Flat_NumberLabel.Location = New System.Drawing.Point(41, 92)
        Flat_NumberLabel.Name = "Flat_NumberLabel"
        Flat_NumberLabel.Size = New System.Drawing.Size(69, 13)
        Flat_NumberLabel.TabIndex = 5
        Flat_NumberLabel.Text = "Flat Number:"
        '
        'Unit_livingroomLabel
        '
        Unit_livingroomLabel.AutoSize = True
        Unit_livingroomLabel.Location = New System.Drawing.Point(44, 328)
        Unit_livingroomLabel.Name = "Unit_livingroomLabel"
        Unit_livingroomLabel.Size = New System.Drawing.Size(81, 13)
        Unit_livingroomLabel.TabIndex = 21
        Unit_livingroomLabel.Text = "Unit livingroom:"
        '
        'Unit_DenroomLabel
        '
        Unit_DenroomLabel.AutoSize = True
        Unit_DenroomLabel.Location = New System.Drawing.Point(44, 384)
        Unit_DenroomLabel.Name = "Unit_DenroomLabel"
        Unit_DenroomLabel.Size = New System.Drawing.Size(76, 13)
        Unit_DenroomLabel.TabIndex = 23
        Unit_DenroomLabel.Text = "Unit Denroom:"
        '
        'Unit_DenLabel
        '
        Unit_DenLabel.AutoSize = True
        Unit_DenLabel.Location = New System.Drawing.Point(52, 358)
        Unit_DenLabel.Name = "Unit_DenLabel"
        Unit_DenLabel.Size = New System.Drawing.Size(52, 13)
        Unit_DenLabel.TabIndex = 25
        Unit_DenLabel.Text = "Unit Den:"
        '
        'Unit_BathroomLabel
        '
        Unit_BathroomLabel.AutoSize = True
        Unit_BathroomLabel.Location = New System.Drawing.Point(41, 301)
        Unit_BathroomLabel.Name = "Unit_BathroomLabel"
        Unit_BathroomLabel.Size = New System.Drawing.Size(79, 13)
        Unit_BathroomLabel.TabIndex = 19
        Unit_BathroomLabel.Text = "Unit Bathroom:"
        '
        'Unit_bedroomLabel
        '
        Unit_bedroomLabel.AutoSize = True
        Unit_bedroomLabel.Location = New System.Drawing.Point(41, 275)
        Unit_bedroomLabel.Name = "Unit_bedroomLabel"
        Unit_bedroomLabel.Size = New System.Drawing.Size(75, 13)
        Unit_bedroomLabel.TabIndex = 17
        Unit_bedroomLabel.Text = "Unit bedroom:"
        '
        'Unit_furnishedLabel
        '
        Unit_furnishedLabel.AutoSize = True
        Unit_furnishedLabel.Location = New System.Drawing.Point(41, 249)
        Unit_furnishedLabel.Name = "Unit_furnishedLabel"
        Unit_furnishedLabel.Size = New System.Drawing.Size(78, 13)
        Unit_furnishedLabel.TabIndex = 15
        Unit_furnishedLabel.Text = "Unit furnished:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(41, 118)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(64, 13)
        DescriptionLabel.TabIndex = 7
        DescriptionLabel.Text = "Description:"
        '
        'Unit_ClassLabel
        '
        Unit_ClassLabel.AutoSize = True
        Unit_ClassLabel.Location = New System.Drawing.Point(41, 223)
        Unit_ClassLabel.Name = "Unit_ClassLabel"
        Unit_ClassLabel.Size = New System.Drawing.Size(58, 13)
        Unit_ClassLabel.TabIndex = 13
        Unit_ClassLabel.Text = "Unit Class:"
        '
        'Unit_statusLabel
        '
        Unit_statusLabel.AutoSize = True
        Unit_statusLabel.Location = New System.Drawing.Point(41, 144)
        Unit_statusLabel.Name = "Unit_statusLabel"
        Unit_statusLabel.Size = New System.Drawing.Size(63, 13)
        Unit_statusLabel.TabIndex = 9
        Unit_statusLabel.Text = "Unit status:"
        '
        'Unit_ContainLabel
        '
        Unit_ContainLabel.AutoSize = True
        Unit_ContainLabel.Location = New System.Drawing.Point(41, 197)
        Unit_ContainLabel.Name = "Unit_ContainLabel"
        Unit_ContainLabel.Size = New System.Drawing.Size(70, 13)
        Unit_ContainLabel.TabIndex = 11
        Unit_ContainLabel.Text = "Unit Contain:"
        '
        'KitchenLabel
        '
        KitchenLabel.AutoSize = True
        KitchenLabel.Location = New System.Drawing.Point(34, 57)
        KitchenLabel.Name = "KitchenLabel"
        KitchenLabel.Size = New System.Drawing.Size(46, 13)
        KitchenLabel.TabIndex = 29
        KitchenLabel.Text = "Kitchen:"
        '
        'WallsLabel
        '
        WallsLabel.AutoSize = True
        WallsLabel.Location = New System.Drawing.Point(34, 224)
        WallsLabel.Name = "WallsLabel"
        WallsLabel.Size = New System.Drawing.Size(36, 13)
        WallsLabel.TabIndex = 41
        WallsLabel.Text = "Walls:"
        '
        'StudyLabel
        '
        StudyLabel.AutoSize = True
        StudyLabel.Location = New System.Drawing.Point(34, 31)
        StudyLabel.Name = "StudyLabel"
        StudyLabel.Size = New System.Drawing.Size(39, 13)
        StudyLabel.TabIndex = 27
        StudyLabel.Text = "Study:"
        '
        'CellingLabel
        '
        CellingLabel.AutoSize = True
        CellingLabel.Location = New System.Drawing.Point(34, 250)
        CellingLabel.Name = "CellingLabel"
        CellingLabel.Size = New System.Drawing.Size(42, 13)
        CellingLabel.TabIndex = 43
        CellingLabel.Text = "Celling:"
        '
        'DoorsLabel
        '
        DoorsLabel.AutoSize = True
        DoorsLabel.Location = New System.Drawing.Point(34, 276)
        DoorsLabel.Name = "DoorsLabel"
        DoorsLabel.Size = New System.Drawing.Size(39, 13)
        DoorsLabel.TabIndex = 45
        DoorsLabel.Text = "Doors:"
        '
        'Key_DepositLabel
        '
        Key_DepositLabel.AutoSize = True
        Key_DepositLabel.Location = New System.Drawing.Point(34, 187)
        Key_DepositLabel.Name = "Key_DepositLabel"
        Key_DepositLabel.Size = New System.Drawing.Size(68, 13)
        Key_DepositLabel.TabIndex = 39
        Key_DepositLabel.Text = "Key Deposit:"
        '
        'GarageLabel
        '
        GarageLabel.AutoSize = True
        GarageLabel.Location = New System.Drawing.Point(34, 302)
        GarageLabel.Name = "GarageLabel"
        GarageLabel.Size = New System.Drawing.Size(46, 13)
        GarageLabel.TabIndex = 47
        GarageLabel.Text = "Garage:"
        '
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        TypeLabel.Location = New System.Drawing.Point(34, 161)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(35, 13)
        TypeLabel.TabIndex = 37
        TypeLabel.Text = "Type:"
        '
        'FencingLabel
        '
        FencingLabel.AutoSize = True
        FencingLabel.Location = New System.Drawing.Point(34, 328)
        FencingLabel.Name = "FencingLabel"
        FencingLabel.Size = New System.Drawing.Size(48, 13)
        FencingLabel.TabIndex = 49
        FencingLabel.Text = "Fencing:"
        '
        'FlooringLabel
        '
        FlooringLabel.AutoSize = True
        FlooringLabel.Location = New System.Drawing.Point(34, 83)
        FlooringLabel.Name = "FlooringLabel"
        FlooringLabel.Size = New System.Drawing.Size(49, 13)
        FlooringLabel.TabIndex = 31
        FlooringLabel.Text = "Flooring:"
        '
        'StorageLabel
        '
        StorageLabel.AutoSize = True
        StorageLabel.Location = New System.Drawing.Point(34, 354)
        StorageLabel.Name = "StorageLabel"
        StorageLabel.Size = New System.Drawing.Size(49, 13)
        StorageLabel.TabIndex = 51
        StorageLabel.Text = "Storage:"
        '
        'GameRoomLabel
        '
        GameRoomLabel.AutoSize = True
        GameRoomLabel.Location = New System.Drawing.Point(34, 135)
        GameRoomLabel.Name = "GameRoomLabel"
        GameRoomLabel.Size = New System.Drawing.Size(68, 13)
        GameRoomLabel.TabIndex = 35
        GameRoomLabel.Text = "Game Room:"
        '
        'WindowcoverLabel
        '
        WindowcoverLabel.AutoSize = True
        WindowcoverLabel.Location = New System.Drawing.Point(34, 109)
        WindowcoverLabel.Name = "WindowcoverLabel"
        WindowcoverLabel.Size = New System.Drawing.Size(76, 13)
        WindowcoverLabel.TabIndex = 33
        WindowcoverLabel.Text = "Windowcover:"
        '
        'OrientationLabel
        '
        OrientationLabel.AutoSize = True
        OrientationLabel.Location = New System.Drawing.Point(21, 51)
        OrientationLabel.Name = "OrientationLabel"
        OrientationLabel.Size = New System.Drawing.Size(65, 13)
        OrientationLabel.TabIndex = 55
        OrientationLabel.Text = "Orientation:"
        '
        'SecurityLabel
        '
        SecurityLabel.AutoSize = True
        SecurityLabel.Location = New System.Drawing.Point(21, 183)
        SecurityLabel.Name = "SecurityLabel"
        SecurityLabel.Size = New System.Drawing.Size(50, 13)
        SecurityLabel.TabIndex = 65
        SecurityLabel.Text = "Security:"
        '
        'YardLabel
        '
        YardLabel.AutoSize = True
        YardLabel.Location = New System.Drawing.Point(21, 25)
        YardLabel.Name = "YardLabel"
        YardLabel.Size = New System.Drawing.Size(33, 13)
        YardLabel.TabIndex = 53
        YardLabel.Text = "Yard:"
        '
        'TreesLabel
        '
        TreesLabel.AutoSize = True
        TreesLabel.Location = New System.Drawing.Point(21, 209)
        TreesLabel.Name = "TreesLabel"
        TreesLabel.Size = New System.Drawing.Size(38, 13)
        TreesLabel.TabIndex = 67
        TreesLabel.Text = "Trees:"
        '
        'Yard_SizeLabel
        '
        Yard_SizeLabel.AutoSize = True
        Yard_SizeLabel.Location = New System.Drawing.Point(21, 235)
        Yard_SizeLabel.Name = "Yard_SizeLabel"
        Yard_SizeLabel.Size = New System.Drawing.Size(55, 13)
        Yard_SizeLabel.TabIndex = 69
        Yard_SizeLabel.Text = "Yard Size:"
        '
        'ParkingLabel
        '
        ParkingLabel.AutoSize = True
        ParkingLabel.Location = New System.Drawing.Point(21, 155)
        ParkingLabel.Name = "ParkingLabel"
        ParkingLabel.Size = New System.Drawing.Size(46, 13)
        ParkingLabel.TabIndex = 63
        ParkingLabel.Text = "Parking:"
        '
        'ConStructionLabel
        '
        ConStructionLabel.AutoSize = True
        ConStructionLabel.Location = New System.Drawing.Point(21, 261)
        ConStructionLabel.Name = "ConStructionLabel"
        ConStructionLabel.Size = New System.Drawing.Size(76, 13)
        ConStructionLabel.TabIndex = 71
        ConStructionLabel.Text = "Con Struction:"
        '
        'WindowsLabel
        '
        WindowsLabel.AutoSize = True
        WindowsLabel.Location = New System.Drawing.Point(21, 129)
        WindowsLabel.Name = "WindowsLabel"
        WindowsLabel.Size = New System.Drawing.Size(54, 13)
        WindowsLabel.TabIndex = 61
        WindowsLabel.Text = "Windows:"
        '
        'SidewalksLabel
        '
        SidewalksLabel.AutoSize = True
        SidewalksLabel.Location = New System.Drawing.Point(21, 287)
        SidewalksLabel.Name = "SidewalksLabel"
        SidewalksLabel.Size = New System.Drawing.Size(57, 13)
        SidewalksLabel.TabIndex = 73
        SidewalksLabel.Text = "Sidewalks:"
        '
        'GrassLabel
        '
        GrassLabel.AutoSize = True
        GrassLabel.Location = New System.Drawing.Point(21, 77)
        GrassLabel.Name = "GrassLabel"
        GrassLabel.Size = New System.Drawing.Size(38, 13)
        GrassLabel.TabIndex = 57
        GrassLabel.Text = "Grass:"
        '
        'StreetlightsLabel
        '
        StreetlightsLabel.AutoSize = True
        StreetlightsLabel.Location = New System.Drawing.Point(21, 313)
        StreetlightsLabel.Name = "StreetlightsLabel"
        StreetlightsLabel.Size = New System.Drawing.Size(66, 13)
        StreetlightsLabel.TabIndex = 75
        StreetlightsLabel.Text = "Streetlights:"
        '
        'RoofLabel
        '
        RoofLabel.AutoSize = True
        RoofLabel.Location = New System.Drawing.Point(21, 103)
        RoofLabel.Name = "RoofLabel"
        RoofLabel.Size = New System.Drawing.Size(34, 13)
        RoofLabel.TabIndex = 59
        RoofLabel.Text = "Roof:"
        '
        'Start_DateLabel
        '
        Start_DateLabel.AutoSize = True
        Start_DateLabel.Location = New System.Drawing.Point(56, 72)
        Start_DateLabel.Name = "Start_DateLabel"
        Start_DateLabel.Size = New System.Drawing.Size(61, 13)
        Start_DateLabel.TabIndex = 41
        Start_DateLabel.Text = "Start Date:"
        '
        'End_DateLabel
        '
        End_DateLabel.AutoSize = True
        End_DateLabel.Location = New System.Drawing.Point(56, 98)
        End_DateLabel.Name = "End_DateLabel"
        End_DateLabel.Size = New System.Drawing.Size(55, 13)
        End_DateLabel.TabIndex = 43
        End_DateLabel.Text = "End Date:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(56, 123)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(42, 13)
        StatusLabel.TabIndex = 45
        StatusLabel.Text = "Status:"
        '
        'TotalcostLabel
        '
        TotalcostLabel.AutoSize = True
        TotalcostLabel.Location = New System.Drawing.Point(56, 149)
        TotalcostLabel.Name = "TotalcostLabel"
        TotalcostLabel.Size = New System.Drawing.Size(55, 13)
        TotalcostLabel.TabIndex = 46
        TotalcostLabel.Text = "Totalcost:"
        '
        'Term_CostLabel
        '
        Term_CostLabel.AutoSize = True
        Term_CostLabel.Location = New System.Drawing.Point(56, 175)
        Term_CostLabel.Name = "Term_CostLabel"
        Term_CostLabel.Size = New System.Drawing.Size(60, 13)
        Term_CostLabel.TabIndex = 48
        Term_CostLabel.Text = "Term Cost:"
        '
        'Type_of_termLabel
        '
        Type_of_termLabel.AutoSize = True
        Type_of_termLabel.Location = New System.Drawing.Point(56, 201)
        Type_of_termLabel.Name = "Type_of_termLabel"
        Type_of_termLabel.Size = New System.Drawing.Size(71, 13)
        Type_of_termLabel.TabIndex = 50
        Type_of_termLabel.Text = "type of term:"
        '
        'FK2CustmerLabel
        '
        FK2CustmerLabel.AutoSize = True
        FK2CustmerLabel.Location = New System.Drawing.Point(403, 40)
        FK2CustmerLabel.Name = "FK2CustmerLabel"
        FK2CustmerLabel.Size = New System.Drawing.Size(74, 13)
        FK2CustmerLabel.TabIndex = 52
        FK2CustmerLabel.Text = "Tenant name:"
        '
        'OtherCostsLabel
        '
        OtherCostsLabel.AutoSize = True
        OtherCostsLabel.Location = New System.Drawing.Point(403, 66)
        OtherCostsLabel.Name = "OtherCostsLabel"
        OtherCostsLabel.Size = New System.Drawing.Size(69, 13)
        OtherCostsLabel.TabIndex = 53
        OtherCostsLabel.Text = "Other Costs:"
        '
        'InsuranceLabel
        '
        InsuranceLabel.AutoSize = True
        InsuranceLabel.Location = New System.Drawing.Point(403, 92)
        InsuranceLabel.Name = "InsuranceLabel"
        InsuranceLabel.Size = New System.Drawing.Size(59, 13)
        InsuranceLabel.TabIndex = 55
        InsuranceLabel.Text = "Insurance:"
        '
        'Contract_DurationLabel
        '
        Contract_DurationLabel.AutoSize = True
        Contract_DurationLabel.Location = New System.Drawing.Point(403, 118)
        Contract_DurationLabel.Name = "Contract_DurationLabel"
        Contract_DurationLabel.Size = New System.Drawing.Size(97, 13)
        Contract_DurationLabel.TabIndex = 57
        Contract_DurationLabel.Text = "Contract Duration:"
        '
        'FK2insurance_lookLabel
        '
        FK2insurance_lookLabel.AutoSize = True
        FK2insurance_lookLabel.Location = New System.Drawing.Point(403, 144)
        FK2insurance_lookLabel.Name = "FK2insurance_lookLabel"
        FK2insurance_lookLabel.Size = New System.Drawing.Size(98, 13)
        FK2insurance_lookLabel.TabIndex = 59
        FK2insurance_lookLabel.Text = "f K2insurance look:"
        FK2insurance_lookLabel.Visible = False
        '
        'Contract_NumberLabel
        '
        Contract_NumberLabel.AutoSize = True
        Contract_NumberLabel.Location = New System.Drawing.Point(403, 170)
        Contract_NumberLabel.Name = "Contract_NumberLabel"
        Contract_NumberLabel.Size = New System.Drawing.Size(93, 13)
        Contract_NumberLabel.TabIndex = 61
        Contract_NumberLabel.Text = "Contract Number:"
        '
        'Opening_contractLabel
        '
        Opening_contractLabel.AutoSize = True
        Opening_contractLabel.Location = New System.Drawing.Point(403, 196)
        Opening_contractLabel.Name = "Opening_contractLabel"
        Opening_contractLabel.Size = New System.Drawing.Size(94, 13)
        Opening_contractLabel.TabIndex = 63
        Opening_contractLabel.Text = "Opening contract:"
        '
        'Contract_DateLabel
        '
        Contract_DateLabel.AutoSize = True
        Contract_DateLabel.Location = New System.Drawing.Point(403, 223)
        Contract_DateLabel.Name = "Contract_DateLabel"
        Contract_DateLabel.Size = New System.Drawing.Size(79, 13)
        Contract_DateLabel.TabIndex = 65
        Contract_DateLabel.Text = "Contract Date:"
        '
        'Telants_NameLabel
        '
        Telants_NameLabel.AutoSize = True
        Telants_NameLabel.Location = New System.Drawing.Point(21, 73)
        Telants_NameLabel.Name = "Telants_NameLabel"
        Telants_NameLabel.Size = New System.Drawing.Size(76, 13)
        Telants_NameLabel.TabIndex = 75
        Telants_NameLabel.Text = "Telants Name:"
        '
        'Telants_IDLabel
        '
        Telants_IDLabel.AutoSize = True
        Telants_IDLabel.Location = New System.Drawing.Point(21, 99)
        Telants_IDLabel.Name = "Telants_IDLabel"
        Telants_IDLabel.Size = New System.Drawing.Size(60, 13)
        Telants_IDLabel.TabIndex = 77
        Telants_IDLabel.Text = "Telants ID:"
        '
        'Telants_MobileLabel
        '
        Telants_MobileLabel.AutoSize = True
        Telants_MobileLabel.Location = New System.Drawing.Point(21, 125)
        Telants_MobileLabel.Name = "Telants_MobileLabel"
        Telants_MobileLabel.Size = New System.Drawing.Size(79, 13)
        Telants_MobileLabel.TabIndex = 79
        Telants_MobileLabel.Text = "Telants Mobile:"
        '
        'OtherinfoLabel
        '
        OtherinfoLabel.AutoSize = True
        OtherinfoLabel.Location = New System.Drawing.Point(21, 151)
        OtherinfoLabel.Name = "OtherinfoLabel"
        OtherinfoLabel.Size = New System.Drawing.Size(57, 13)
        OtherinfoLabel.TabIndex = 83
        OtherinfoLabel.Text = "Otherinfo:"
        '
        'NationalityLabel
        '
        NationalityLabel.AutoSize = True
        NationalityLabel.Location = New System.Drawing.Point(21, 177)
        NationalityLabel.Name = "NationalityLabel"
        NationalityLabel.Size = New System.Drawing.Size(62, 13)
        NationalityLabel.TabIndex = 85
        NationalityLabel.Text = "Nationality:"
        '
        'FK2insurance_lookLabel1
        '
        FK2insurance_lookLabel1.AutoSize = True
        FK2insurance_lookLabel1.Location = New System.Drawing.Point(56, 230)
        FK2insurance_lookLabel1.Name = "FK2insurance_lookLabel1"
        FK2insurance_lookLabel1.Size = New System.Drawing.Size(59, 13)
        FK2insurance_lookLabel1.TabIndex = 91
        FK2insurance_lookLabel1.Text = "Insurance:"
        '
        'Remarks_ContractLabel
        '
        Remarks_ContractLabel.AutoSize = True
        Remarks_ContractLabel.Location = New System.Drawing.Point(56, 259)
        Remarks_ContractLabel.Name = "Remarks_ContractLabel"
        Remarks_ContractLabel.Size = New System.Drawing.Size(97, 13)
        Remarks_ContractLabel.TabIndex = 92
        Remarks_ContractLabel.Text = "Remarks Contract:"
        '
        'Remark_TenantLabel
        '
        Remark_TenantLabel.AutoSize = True
        Remark_TenantLabel.Location = New System.Drawing.Point(21, 222)
        Remark_TenantLabel.Name = "Remark_TenantLabel"
        Remark_TenantLabel.Size = New System.Drawing.Size(84, 13)
        Remark_TenantLabel.TabIndex = 87
        Remark_TenantLabel.Text = "Remark Tenant:"
        '
        'Unit_RemarksLabel
        '
        Unit_RemarksLabel.AutoSize = True
        Unit_RemarksLabel.Location = New System.Drawing.Point(46, 416)
        Unit_RemarksLabel.Name = "Unit_RemarksLabel"
        Unit_RemarksLabel.Size = New System.Drawing.Size(74, 13)
        Unit_RemarksLabel.TabIndex = 29
        Unit_RemarksLabel.Text = "Unit Remarks:"
        '
        'Unit_typeLabel
        '
        Unit_typeLabel.AutoSize = True
        Unit_typeLabel.Location = New System.Drawing.Point(43, 170)
        Unit_typeLabel.Name = "Unit_typeLabel"
        Unit_typeLabel.Size = New System.Drawing.Size(55, 13)
        Unit_typeLabel.TabIndex = 30
        Unit_typeLabel.Text = "Unit type:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1129, 652)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.BindingNavigator2)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1121, 626)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Building"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Me.ToolStripButton7
        Me.BindingNavigator2.BindingSource = Me.TblbuildingsBindingSource
        Me.BindingNavigator2.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator2.DeleteItem = Me.ToolStripButton8
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator4, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton14})
        Me.BindingNavigator2.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator2.MoveFirstItem = Me.ToolStripButton9
        Me.BindingNavigator2.MoveLastItem = Me.ToolStripButton12
        Me.BindingNavigator2.MoveNextItem = Me.ToolStripButton11
        Me.BindingNavigator2.MovePreviousItem = Me.ToolStripButton10
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.ToolStripTextBox2
        Me.BindingNavigator2.Size = New System.Drawing.Size(1115, 25)
        Me.BindingNavigator2.TabIndex = 82
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "Add new"
        '
        'TblbuildingsBindingSource
        '
        Me.TblbuildingsBindingSource.DataMember = "tblbuildings"
        Me.TblbuildingsBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel2.Text = "of {0}"
        Me.ToolStripLabel2.ToolTipText = "Total number of items"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "Delete"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Move first"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Move previous"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "Position"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "Current position"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Move next"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Move last"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton14.Text = "Save Data"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Location = New System.Drawing.Point(404, 38)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(498, 573)
        Me.TabControl2.TabIndex = 36
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Tblfile_imgDataRepeater)
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(490, 547)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Images"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Tblfile_imgDataRepeater
        '
        '
        'Tblfile_imgDataRepeater.ItemTemplate
        '
        Me.Tblfile_imgDataRepeater.ItemTemplate.Controls.Add(Me.AddressPictureBox)
        Me.Tblfile_imgDataRepeater.ItemTemplate.Size = New System.Drawing.Size(198, 353)
        Me.Tblfile_imgDataRepeater.LayoutStyle = Microsoft.VisualBasic.PowerPacks.DataRepeaterLayoutStyles.Horizontal
        Me.Tblfile_imgDataRepeater.Location = New System.Drawing.Point(6, 6)
        Me.Tblfile_imgDataRepeater.Name = "Tblfile_imgDataRepeater"
        Me.Tblfile_imgDataRepeater.Size = New System.Drawing.Size(478, 361)
        Me.Tblfile_imgDataRepeater.TabIndex = 3
        Me.Tblfile_imgDataRepeater.Text = "DataRepeater1"
        '
        'AddressPictureBox
        '
        Me.AddressPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.Tblfile_imgBindingSource, "Address", True))
        Me.AddressPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddressPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.AddressPictureBox.Name = "AddressPictureBox"
        Me.AddressPictureBox.Size = New System.Drawing.Size(197, 338)
        Me.AddressPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AddressPictureBox.TabIndex = 1
        Me.AddressPictureBox.TabStop = False
        '
        'Tblfile_imgBindingSource
        '
        Me.Tblfile_imgBindingSource.DataMember = "tblfile_img"
        Me.Tblfile_imgBindingSource.DataSource = Me.SyvatiadbDataSet
        Me.Tblfile_imgBindingSource.Filter = "file_kind='Buildings'"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(23, 422)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(248, 84)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Add new image"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button2)
        Me.TabPage6.Controls.Add(Me.DataGridView1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(490, 547)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Files"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 257)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(248, 84)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Add new file"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PkfilesDataGridViewTextBoxColumn1, Me.AddressDataGridViewTextBoxColumn1, Me.FiletypeDataGridViewTextBoxColumn1, Me.Fk2unitDataGridViewTextBoxColumn1, Me.LocationDataGridViewTextBoxColumn1, Me.FilekindDataGridViewTextBoxColumn1, Me.Fk2keyDataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.Tblfile_fileBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 26)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(484, 204)
        Me.DataGridView1.TabIndex = 3
        '
        'PkfilesDataGridViewTextBoxColumn1
        '
        Me.PkfilesDataGridViewTextBoxColumn1.DataPropertyName = "pk_files"
        Me.PkfilesDataGridViewTextBoxColumn1.HeaderText = "pk_files"
        Me.PkfilesDataGridViewTextBoxColumn1.Name = "PkfilesDataGridViewTextBoxColumn1"
        Me.PkfilesDataGridViewTextBoxColumn1.Visible = False
        '
        'AddressDataGridViewTextBoxColumn1
        '
        Me.AddressDataGridViewTextBoxColumn1.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn1.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn1.Name = "AddressDataGridViewTextBoxColumn1"
        Me.AddressDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AddressDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AddressDataGridViewTextBoxColumn1.Text = "View file"
        '
        'FiletypeDataGridViewTextBoxColumn1
        '
        Me.FiletypeDataGridViewTextBoxColumn1.DataPropertyName = "file_type"
        Me.FiletypeDataGridViewTextBoxColumn1.HeaderText = "file_type"
        Me.FiletypeDataGridViewTextBoxColumn1.Name = "FiletypeDataGridViewTextBoxColumn1"
        Me.FiletypeDataGridViewTextBoxColumn1.Visible = False
        '
        'Fk2unitDataGridViewTextBoxColumn1
        '
        Me.Fk2unitDataGridViewTextBoxColumn1.DataPropertyName = "fk2unit"
        Me.Fk2unitDataGridViewTextBoxColumn1.HeaderText = "fk2unit"
        Me.Fk2unitDataGridViewTextBoxColumn1.Name = "Fk2unitDataGridViewTextBoxColumn1"
        Me.Fk2unitDataGridViewTextBoxColumn1.Visible = False
        '
        'LocationDataGridViewTextBoxColumn1
        '
        Me.LocationDataGridViewTextBoxColumn1.DataPropertyName = "location"
        Me.LocationDataGridViewTextBoxColumn1.HeaderText = "location"
        Me.LocationDataGridViewTextBoxColumn1.Name = "LocationDataGridViewTextBoxColumn1"
        Me.LocationDataGridViewTextBoxColumn1.Visible = False
        '
        'FilekindDataGridViewTextBoxColumn1
        '
        Me.FilekindDataGridViewTextBoxColumn1.DataPropertyName = "file_kind"
        Me.FilekindDataGridViewTextBoxColumn1.HeaderText = "file_kind"
        Me.FilekindDataGridViewTextBoxColumn1.Name = "FilekindDataGridViewTextBoxColumn1"
        Me.FilekindDataGridViewTextBoxColumn1.Visible = False
        '
        'Fk2keyDataGridViewTextBoxColumn1
        '
        Me.Fk2keyDataGridViewTextBoxColumn1.DataPropertyName = "fk2key"
        Me.Fk2keyDataGridViewTextBoxColumn1.HeaderText = "fk2key"
        Me.Fk2keyDataGridViewTextBoxColumn1.Name = "Fk2keyDataGridViewTextBoxColumn1"
        Me.Fk2keyDataGridViewTextBoxColumn1.Visible = False
        '
        'Tblfile_fileBindingSource
        '
        Me.Tblfile_fileBindingSource.DataMember = "tblfile_file"
        Me.Tblfile_fileBindingSource.DataSource = Me.SyvatiadbDataSet
        Me.Tblfile_fileBindingSource.Filter = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(OwnerFaxLabel)
        Me.Panel1.Controls.Add(Me.OwnerFaxTextBox)
        Me.Panel1.Controls.Add(Guard_nameLabel)
        Me.Panel1.Controls.Add(Me.Guard_nameTextBox)
        Me.Panel1.Controls.Add(Guard_Mobile_NLabel)
        Me.Panel1.Controls.Add(Me.Guard_Mobile_NTextBox)
        Me.Panel1.Controls.Add(Property_nameLabel)
        Me.Panel1.Controls.Add(Me.Property_nameTextBox)
        Me.Panel1.Controls.Add(Property_addressLabel)
        Me.Panel1.Controls.Add(Me.Property_addressTextBox)
        Me.Panel1.Controls.Add(LocationLabel)
        Me.Panel1.Controls.Add(Me.LocationTextBox)
        Me.Panel1.Controls.Add(MapLabel)
        Me.Panel1.Controls.Add(Me.MapTextBox)
        Me.Panel1.Controls.Add(FlatsNoLabel)
        Me.Panel1.Controls.Add(Me.FlatsNoTextBox)
        Me.Panel1.Controls.Add(CountryLabel)
        Me.Panel1.Controls.Add(Me.CountryTextBox)
        Me.Panel1.Controls.Add(Building_statusLabel)
        Me.Panel1.Controls.Add(Me.Building_statusTextBox)
        Me.Panel1.Controls.Add(Building_ImageLabel)
        Me.Panel1.Controls.Add(Me.Building_ImageTextBox)
        Me.Panel1.Controls.Add(OwnerLabel)
        Me.Panel1.Controls.Add(Me.OwnerTextBox)
        Me.Panel1.Controls.Add(Ower_TelLabel)
        Me.Panel1.Controls.Add(Me.Ower_TelTextBox)
        Me.Panel1.Controls.Add(OwnerMobileNo1Label)
        Me.Panel1.Controls.Add(Me.OwnerMobileNo1TextBox)
        Me.Panel1.Controls.Add(OwnerMobileNo2Label)
        Me.Panel1.Controls.Add(Me.OwnerMobileNo2TextBox)
        Me.Panel1.Location = New System.Drawing.Point(6, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(392, 573)
        Me.Panel1.TabIndex = 35
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(3, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(127, 23)
        Me.Button4.TabIndex = 68
        Me.Button4.Text = "Add new Unit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'OwnerFaxTextBox
        '
        Me.OwnerFaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "OwnerFax", True))
        Me.OwnerFaxTextBox.Location = New System.Drawing.Point(122, 357)
        Me.OwnerFaxTextBox.Name = "OwnerFaxTextBox"
        Me.OwnerFaxTextBox.Size = New System.Drawing.Size(239, 20)
        Me.OwnerFaxTextBox.TabIndex = 63
        '
        'Guard_nameTextBox
        '
        Me.Guard_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Guard_name", True))
        Me.Guard_nameTextBox.Location = New System.Drawing.Point(122, 383)
        Me.Guard_nameTextBox.Name = "Guard_nameTextBox"
        Me.Guard_nameTextBox.Size = New System.Drawing.Size(239, 20)
        Me.Guard_nameTextBox.TabIndex = 65
        '
        'Guard_Mobile_NTextBox
        '
        Me.Guard_Mobile_NTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Guard_Mobile_N", True))
        Me.Guard_Mobile_NTextBox.Location = New System.Drawing.Point(122, 409)
        Me.Guard_Mobile_NTextBox.Name = "Guard_Mobile_NTextBox"
        Me.Guard_Mobile_NTextBox.Size = New System.Drawing.Size(239, 20)
        Me.Guard_Mobile_NTextBox.TabIndex = 67
        '
        'Property_nameTextBox
        '
        Me.Property_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Property_name", True))
        Me.Property_nameTextBox.Location = New System.Drawing.Point(121, 45)
        Me.Property_nameTextBox.Name = "Property_nameTextBox"
        Me.Property_nameTextBox.Size = New System.Drawing.Size(239, 20)
        Me.Property_nameTextBox.TabIndex = 39
        '
        'Property_addressTextBox
        '
        Me.Property_addressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Property_address", True))
        Me.Property_addressTextBox.Location = New System.Drawing.Point(122, 72)
        Me.Property_addressTextBox.Name = "Property_addressTextBox"
        Me.Property_addressTextBox.Size = New System.Drawing.Size(239, 20)
        Me.Property_addressTextBox.TabIndex = 41
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(122, 98)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(239, 20)
        Me.LocationTextBox.TabIndex = 43
        '
        'MapTextBox
        '
        Me.MapTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Map", True))
        Me.MapTextBox.Location = New System.Drawing.Point(122, 124)
        Me.MapTextBox.Name = "MapTextBox"
        Me.MapTextBox.Size = New System.Drawing.Size(239, 20)
        Me.MapTextBox.TabIndex = 45
        '
        'FlatsNoTextBox
        '
        Me.FlatsNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "FlatsNo", True))
        Me.FlatsNoTextBox.Location = New System.Drawing.Point(122, 150)
        Me.FlatsNoTextBox.Name = "FlatsNoTextBox"
        Me.FlatsNoTextBox.Size = New System.Drawing.Size(239, 20)
        Me.FlatsNoTextBox.TabIndex = 47
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Country", True))
        Me.CountryTextBox.Location = New System.Drawing.Point(122, 176)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(239, 20)
        Me.CountryTextBox.TabIndex = 49
        '
        'Building_statusTextBox
        '
        Me.Building_statusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Building_status", True))
        Me.Building_statusTextBox.Location = New System.Drawing.Point(122, 202)
        Me.Building_statusTextBox.Name = "Building_statusTextBox"
        Me.Building_statusTextBox.Size = New System.Drawing.Size(239, 20)
        Me.Building_statusTextBox.TabIndex = 51
        '
        'Building_ImageTextBox
        '
        Me.Building_ImageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Building_Image", True))
        Me.Building_ImageTextBox.Location = New System.Drawing.Point(122, 228)
        Me.Building_ImageTextBox.Name = "Building_ImageTextBox"
        Me.Building_ImageTextBox.Size = New System.Drawing.Size(239, 20)
        Me.Building_ImageTextBox.TabIndex = 53
        '
        'OwnerTextBox
        '
        Me.OwnerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "Owner", True))
        Me.OwnerTextBox.Location = New System.Drawing.Point(122, 254)
        Me.OwnerTextBox.Name = "OwnerTextBox"
        Me.OwnerTextBox.Size = New System.Drawing.Size(239, 20)
        Me.OwnerTextBox.TabIndex = 55
        '
        'Ower_TelTextBox
        '
        Me.Ower_TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "ower_Tel", True))
        Me.Ower_TelTextBox.Location = New System.Drawing.Point(122, 280)
        Me.Ower_TelTextBox.Name = "Ower_TelTextBox"
        Me.Ower_TelTextBox.Size = New System.Drawing.Size(239, 20)
        Me.Ower_TelTextBox.TabIndex = 57
        '
        'OwnerMobileNo1TextBox
        '
        Me.OwnerMobileNo1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "OwnerMobileNo1", True))
        Me.OwnerMobileNo1TextBox.Location = New System.Drawing.Point(122, 306)
        Me.OwnerMobileNo1TextBox.Name = "OwnerMobileNo1TextBox"
        Me.OwnerMobileNo1TextBox.Size = New System.Drawing.Size(239, 20)
        Me.OwnerMobileNo1TextBox.TabIndex = 59
        '
        'OwnerMobileNo2TextBox
        '
        Me.OwnerMobileNo2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblbuildingsBindingSource, "OwnerMobileNo2", True))
        Me.OwnerMobileNo2TextBox.Location = New System.Drawing.Point(122, 332)
        Me.OwnerMobileNo2TextBox.Name = "OwnerMobileNo2TextBox"
        Me.OwnerMobileNo2TextBox.Size = New System.Drawing.Size(239, 20)
        Me.OwnerMobileNo2TextBox.TabIndex = 61
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BindingNavigator1)
        Me.TabPage2.Controls.Add(Me.TabControl4)
        Me.TabPage2.Controls.Add(Me.TabControl3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1121, 626)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Units"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.ToolStripButton1
        Me.BindingNavigator1.BindingSource = Me.Tbl_unitsBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Me.ToolStripButton2
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton13})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton3
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton6
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton5
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton4
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(1115, 25)
        Me.BindingNavigator1.TabIndex = 81
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add new"
        '
        'Tbl_unitsBindingSource
        '
        Me.Tbl_unitsBindingSource.AllowNew = True
        Me.Tbl_unitsBindingSource.DataMember = "tbl_units"
        Me.Tbl_unitsBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Delete"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Move first"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Move previous"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Move next"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Move last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "Save Data"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage10)
        Me.TabControl4.Controls.Add(Me.TabPage11)
        Me.TabControl4.Location = New System.Drawing.Point(546, 73)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(519, 501)
        Me.TabControl4.TabIndex = 80
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Button6)
        Me.TabPage10.Controls.Add(Me.DataRepeater1)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(511, 475)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Images"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(10, 385)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(248, 84)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Add new image"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'DataRepeater1
        '
        '
        'DataRepeater1.ItemTemplate
        '
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.PictureBox1)
        Me.DataRepeater1.ItemTemplate.Size = New System.Drawing.Size(198, 353)
        Me.DataRepeater1.LayoutStyle = Microsoft.VisualBasic.PowerPacks.DataRepeaterLayoutStyles.Horizontal
        Me.DataRepeater1.Location = New System.Drawing.Point(6, 7)
        Me.DataRepeater1.Name = "DataRepeater1"
        Me.DataRepeater1.Size = New System.Drawing.Size(478, 361)
        Me.DataRepeater1.TabIndex = 4
        Me.DataRepeater1.Text = "DataRepeater1"
        '
        'PictureBox1
        '
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.Tblfile_imgBindingSource, "Address", True))
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(197, 338)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TabPage11
        '
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.Controls.Add(Me.Button7)
        Me.TabPage11.Controls.Add(Me.Tblfile_fileDataGridView)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(511, 475)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "files"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(15, 376)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(248, 84)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "Add new file"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Tblfile_fileDataGridView
        '
        Me.Tblfile_fileDataGridView.AutoGenerateColumns = False
        Me.Tblfile_fileDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tblfile_fileDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.FiletypeDataGridViewTextBoxColumn, Me.Fk2unitDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.LocationDataGridViewTextBoxColumn, Me.FilekindDataGridViewTextBoxColumn, Me.Fk2keyDataGridViewTextBoxColumn})
        Me.Tblfile_fileDataGridView.DataSource = Me.Tblfile_fileBindingSource
        Me.Tblfile_fileDataGridView.Location = New System.Drawing.Point(15, 45)
        Me.Tblfile_fileDataGridView.Name = "Tblfile_fileDataGridView"
        Me.Tblfile_fileDataGridView.Size = New System.Drawing.Size(488, 307)
        Me.Tblfile_fileDataGridView.TabIndex = 0
        '
        'Address
        '
        Me.Address.DataPropertyName = "Address"
        Me.Address.HeaderText = "Addressopen"
        Me.Address.Name = "Address"
        Me.Address.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Address.Width = 300
        '
        'FiletypeDataGridViewTextBoxColumn
        '
        Me.FiletypeDataGridViewTextBoxColumn.DataPropertyName = "file_type"
        Me.FiletypeDataGridViewTextBoxColumn.HeaderText = "file_type"
        Me.FiletypeDataGridViewTextBoxColumn.Name = "FiletypeDataGridViewTextBoxColumn"
        Me.FiletypeDataGridViewTextBoxColumn.Visible = False
        '
        'Fk2unitDataGridViewTextBoxColumn
        '
        Me.Fk2unitDataGridViewTextBoxColumn.DataPropertyName = "fk2unit"
        Me.Fk2unitDataGridViewTextBoxColumn.HeaderText = "fk2unit"
        Me.Fk2unitDataGridViewTextBoxColumn.Name = "Fk2unitDataGridViewTextBoxColumn"
        Me.Fk2unitDataGridViewTextBoxColumn.Visible = False
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        Me.AddressDataGridViewTextBoxColumn.Visible = False
        '
        'LocationDataGridViewTextBoxColumn
        '
        Me.LocationDataGridViewTextBoxColumn.DataPropertyName = "location"
        Me.LocationDataGridViewTextBoxColumn.HeaderText = "location"
        Me.LocationDataGridViewTextBoxColumn.Name = "LocationDataGridViewTextBoxColumn"
        Me.LocationDataGridViewTextBoxColumn.Visible = False
        '
        'FilekindDataGridViewTextBoxColumn
        '
        Me.FilekindDataGridViewTextBoxColumn.DataPropertyName = "file_kind"
        Me.FilekindDataGridViewTextBoxColumn.HeaderText = "file_kind"
        Me.FilekindDataGridViewTextBoxColumn.Name = "FilekindDataGridViewTextBoxColumn"
        Me.FilekindDataGridViewTextBoxColumn.Visible = False
        '
        'Fk2keyDataGridViewTextBoxColumn
        '
        Me.Fk2keyDataGridViewTextBoxColumn.DataPropertyName = "fk2key"
        Me.Fk2keyDataGridViewTextBoxColumn.HeaderText = "fk2key"
        Me.Fk2keyDataGridViewTextBoxColumn.Name = "Fk2keyDataGridViewTextBoxColumn"
        Me.Fk2keyDataGridViewTextBoxColumn.Visible = False
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Location = New System.Drawing.Point(6, 51)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(534, 523)
        Me.TabControl3.TabIndex = 78
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Unit_typeLabel)
        Me.TabPage7.Controls.Add(Me.Unit_typeComboBox)
        Me.TabPage7.Controls.Add(Unit_RemarksLabel)
        Me.TabPage7.Controls.Add(Me.Unit_RemarksTextBox)
        Me.TabPage7.Controls.Add(Me.Unit_statusComboBox)
        Me.TabPage7.Controls.Add(Me.Button5)
        Me.TabPage7.Controls.Add(Me.TextBox2)
        Me.TabPage7.Controls.Add(Flat_NumberLabel)
        Me.TabPage7.Controls.Add(Unit_livingroomLabel)
        Me.TabPage7.Controls.Add(Me.Unit_livingroomTextBox)
        Me.TabPage7.Controls.Add(Me.Unit_BathroomTextBox)
        Me.TabPage7.Controls.Add(Unit_DenroomLabel)
        Me.TabPage7.Controls.Add(Me.Unit_DenroomTextBox)
        Me.TabPage7.Controls.Add(Unit_DenLabel)
        Me.TabPage7.Controls.Add(Unit_BathroomLabel)
        Me.TabPage7.Controls.Add(Me.Unit_DenTextBox)
        Me.TabPage7.Controls.Add(Me.Unit_bedroomTextBox)
        Me.TabPage7.Controls.Add(Unit_bedroomLabel)
        Me.TabPage7.Controls.Add(Me.Unit_furnishedTextBox)
        Me.TabPage7.Controls.Add(Me.Flat_NumberTextBox)
        Me.TabPage7.Controls.Add(Unit_furnishedLabel)
        Me.TabPage7.Controls.Add(DescriptionLabel)
        Me.TabPage7.Controls.Add(Me.Unit_ClassTextBox)
        Me.TabPage7.Controls.Add(Me.DescriptionTextBox)
        Me.TabPage7.Controls.Add(Unit_ClassLabel)
        Me.TabPage7.Controls.Add(Unit_statusLabel)
        Me.TabPage7.Controls.Add(Me.Unit_ContainTextBox)
        Me.TabPage7.Controls.Add(Unit_ContainLabel)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(526, 497)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "General information"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Unit_typeComboBox
        '
        Me.Unit_typeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_type", True))
        Me.Unit_typeComboBox.FormattingEnabled = True
        Me.Unit_typeComboBox.Items.AddRange(New Object() {"Architecture", "Home", "House", "Palace", "Villa", "Shops (shops) Commercial"})
        Me.Unit_typeComboBox.Location = New System.Drawing.Point(128, 167)
        Me.Unit_typeComboBox.Name = "Unit_typeComboBox"
        Me.Unit_typeComboBox.Size = New System.Drawing.Size(247, 21)
        Me.Unit_typeComboBox.TabIndex = 31
        '
        'Unit_RemarksTextBox
        '
        Me.Unit_RemarksTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Remarks", True))
        Me.Unit_RemarksTextBox.Location = New System.Drawing.Point(131, 413)
        Me.Unit_RemarksTextBox.Multiline = True
        Me.Unit_RemarksTextBox.Name = "Unit_RemarksTextBox"
        Me.Unit_RemarksTextBox.Size = New System.Drawing.Size(247, 53)
        Me.Unit_RemarksTextBox.TabIndex = 30
        '
        'Unit_statusComboBox
        '
        Me.Unit_statusComboBox.CausesValidation = False
        Me.Unit_statusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_status", True))
        Me.Unit_statusComboBox.FormattingEnabled = True
        Me.Unit_statusComboBox.Items.AddRange(New Object() {"Occupied", "Vacant", "Under maintenace"})
        Me.Unit_statusComboBox.Location = New System.Drawing.Point(128, 140)
        Me.Unit_statusComboBox.Name = "Unit_statusComboBox"
        Me.Unit_statusComboBox.Size = New System.Drawing.Size(247, 21)
        Me.Unit_statusComboBox.TabIndex = 29
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(0, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(125, 23)
        Me.Button5.TabIndex = 28
        Me.Button5.Text = "Add new Contract"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "PropertyID", True))
        Me.TextBox2.Location = New System.Drawing.Point(3, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(14, 13)
        Me.TextBox2.TabIndex = 27
        '
        'Unit_livingroomTextBox
        '
        Me.Unit_livingroomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_livingroom", True))
        Me.Unit_livingroomTextBox.Location = New System.Drawing.Point(131, 325)
        Me.Unit_livingroomTextBox.Name = "Unit_livingroomTextBox"
        Me.Unit_livingroomTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_livingroomTextBox.TabIndex = 22
        '
        'Unit_BathroomTextBox
        '
        Me.Unit_BathroomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Bathroom", True))
        Me.Unit_BathroomTextBox.Location = New System.Drawing.Point(128, 298)
        Me.Unit_BathroomTextBox.Name = "Unit_BathroomTextBox"
        Me.Unit_BathroomTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_BathroomTextBox.TabIndex = 20
        '
        'Unit_DenroomTextBox
        '
        Me.Unit_DenroomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Denroom", True))
        Me.Unit_DenroomTextBox.Location = New System.Drawing.Point(131, 351)
        Me.Unit_DenroomTextBox.Name = "Unit_DenroomTextBox"
        Me.Unit_DenroomTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_DenroomTextBox.TabIndex = 24
        '
        'Unit_DenTextBox
        '
        Me.Unit_DenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Den", True))
        Me.Unit_DenTextBox.Location = New System.Drawing.Point(131, 377)
        Me.Unit_DenTextBox.Name = "Unit_DenTextBox"
        Me.Unit_DenTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_DenTextBox.TabIndex = 26
        '
        'Unit_bedroomTextBox
        '
        Me.Unit_bedroomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_bedroom", True))
        Me.Unit_bedroomTextBox.Location = New System.Drawing.Point(128, 272)
        Me.Unit_bedroomTextBox.Name = "Unit_bedroomTextBox"
        Me.Unit_bedroomTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_bedroomTextBox.TabIndex = 18
        '
        'Unit_furnishedTextBox
        '
        Me.Unit_furnishedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_furnished", True))
        Me.Unit_furnishedTextBox.Location = New System.Drawing.Point(128, 246)
        Me.Unit_furnishedTextBox.Name = "Unit_furnishedTextBox"
        Me.Unit_furnishedTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_furnishedTextBox.TabIndex = 16
        '
        'Flat_NumberTextBox
        '
        Me.Flat_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Flat_Number", True))
        Me.Flat_NumberTextBox.Location = New System.Drawing.Point(128, 89)
        Me.Flat_NumberTextBox.Name = "Flat_NumberTextBox"
        Me.Flat_NumberTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Flat_NumberTextBox.TabIndex = 6
        '
        'Unit_ClassTextBox
        '
        Me.Unit_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Class", True))
        Me.Unit_ClassTextBox.Location = New System.Drawing.Point(128, 220)
        Me.Unit_ClassTextBox.Name = "Unit_ClassTextBox"
        Me.Unit_ClassTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_ClassTextBox.TabIndex = 14
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(128, 115)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(247, 20)
        Me.DescriptionTextBox.TabIndex = 8
        '
        'Unit_ContainTextBox
        '
        Me.Unit_ContainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Contain", True))
        Me.Unit_ContainTextBox.Location = New System.Drawing.Point(128, 194)
        Me.Unit_ContainTextBox.Name = "Unit_ContainTextBox"
        Me.Unit_ContainTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_ContainTextBox.TabIndex = 12
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(KitchenLabel)
        Me.TabPage8.Controls.Add(WallsLabel)
        Me.TabPage8.Controls.Add(StudyLabel)
        Me.TabPage8.Controls.Add(Me.WallsTextBox)
        Me.TabPage8.Controls.Add(Me.Key_DepositTextBox)
        Me.TabPage8.Controls.Add(CellingLabel)
        Me.TabPage8.Controls.Add(Me.CellingTextBox)
        Me.TabPage8.Controls.Add(Me.StudyTextBox)
        Me.TabPage8.Controls.Add(DoorsLabel)
        Me.TabPage8.Controls.Add(Key_DepositLabel)
        Me.TabPage8.Controls.Add(Me.DoorsTextBox)
        Me.TabPage8.Controls.Add(Me.TypeTextBox)
        Me.TabPage8.Controls.Add(GarageLabel)
        Me.TabPage8.Controls.Add(Me.KitchenTextBox)
        Me.TabPage8.Controls.Add(Me.GarageTextBox)
        Me.TabPage8.Controls.Add(TypeLabel)
        Me.TabPage8.Controls.Add(FencingLabel)
        Me.TabPage8.Controls.Add(FlooringLabel)
        Me.TabPage8.Controls.Add(Me.FencingTextBox)
        Me.TabPage8.Controls.Add(Me.GameRoomTextBox)
        Me.TabPage8.Controls.Add(StorageLabel)
        Me.TabPage8.Controls.Add(Me.FlooringTextBox)
        Me.TabPage8.Controls.Add(Me.StorageTextBox)
        Me.TabPage8.Controls.Add(GameRoomLabel)
        Me.TabPage8.Controls.Add(WindowcoverLabel)
        Me.TabPage8.Controls.Add(Me.WindowcoverTextBox)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(526, 497)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Internal"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'WallsTextBox
        '
        Me.WallsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Walls", True))
        Me.WallsTextBox.Location = New System.Drawing.Point(121, 221)
        Me.WallsTextBox.Name = "WallsTextBox"
        Me.WallsTextBox.Size = New System.Drawing.Size(193, 20)
        Me.WallsTextBox.TabIndex = 42
        '
        'Key_DepositTextBox
        '
        Me.Key_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Key_Deposit", True))
        Me.Key_DepositTextBox.Location = New System.Drawing.Point(121, 184)
        Me.Key_DepositTextBox.Name = "Key_DepositTextBox"
        Me.Key_DepositTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Key_DepositTextBox.TabIndex = 40
        '
        'CellingTextBox
        '
        Me.CellingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Celling", True))
        Me.CellingTextBox.Location = New System.Drawing.Point(121, 247)
        Me.CellingTextBox.Name = "CellingTextBox"
        Me.CellingTextBox.Size = New System.Drawing.Size(193, 20)
        Me.CellingTextBox.TabIndex = 44
        '
        'StudyTextBox
        '
        Me.StudyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Study", True))
        Me.StudyTextBox.Location = New System.Drawing.Point(121, 28)
        Me.StudyTextBox.Name = "StudyTextBox"
        Me.StudyTextBox.Size = New System.Drawing.Size(193, 20)
        Me.StudyTextBox.TabIndex = 28
        '
        'DoorsTextBox
        '
        Me.DoorsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Doors", True))
        Me.DoorsTextBox.Location = New System.Drawing.Point(121, 273)
        Me.DoorsTextBox.Name = "DoorsTextBox"
        Me.DoorsTextBox.Size = New System.Drawing.Size(193, 20)
        Me.DoorsTextBox.TabIndex = 46
        '
        'TypeTextBox
        '
        Me.TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Type", True))
        Me.TypeTextBox.Location = New System.Drawing.Point(121, 158)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.Size = New System.Drawing.Size(193, 20)
        Me.TypeTextBox.TabIndex = 38
        '
        'KitchenTextBox
        '
        Me.KitchenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Kitchen", True))
        Me.KitchenTextBox.Location = New System.Drawing.Point(121, 54)
        Me.KitchenTextBox.Name = "KitchenTextBox"
        Me.KitchenTextBox.Size = New System.Drawing.Size(193, 20)
        Me.KitchenTextBox.TabIndex = 30
        '
        'GarageTextBox
        '
        Me.GarageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Garage", True))
        Me.GarageTextBox.Location = New System.Drawing.Point(121, 299)
        Me.GarageTextBox.Name = "GarageTextBox"
        Me.GarageTextBox.Size = New System.Drawing.Size(193, 20)
        Me.GarageTextBox.TabIndex = 48
        '
        'FencingTextBox
        '
        Me.FencingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Fencing", True))
        Me.FencingTextBox.Location = New System.Drawing.Point(121, 325)
        Me.FencingTextBox.Name = "FencingTextBox"
        Me.FencingTextBox.Size = New System.Drawing.Size(193, 20)
        Me.FencingTextBox.TabIndex = 50
        '
        'GameRoomTextBox
        '
        Me.GameRoomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "GameRoom", True))
        Me.GameRoomTextBox.Location = New System.Drawing.Point(121, 132)
        Me.GameRoomTextBox.Name = "GameRoomTextBox"
        Me.GameRoomTextBox.Size = New System.Drawing.Size(193, 20)
        Me.GameRoomTextBox.TabIndex = 36
        '
        'FlooringTextBox
        '
        Me.FlooringTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Flooring", True))
        Me.FlooringTextBox.Location = New System.Drawing.Point(121, 80)
        Me.FlooringTextBox.Name = "FlooringTextBox"
        Me.FlooringTextBox.Size = New System.Drawing.Size(193, 20)
        Me.FlooringTextBox.TabIndex = 32
        '
        'StorageTextBox
        '
        Me.StorageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Storage", True))
        Me.StorageTextBox.Location = New System.Drawing.Point(121, 351)
        Me.StorageTextBox.Name = "StorageTextBox"
        Me.StorageTextBox.Size = New System.Drawing.Size(193, 20)
        Me.StorageTextBox.TabIndex = 52
        '
        'WindowcoverTextBox
        '
        Me.WindowcoverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Windowcover", True))
        Me.WindowcoverTextBox.Location = New System.Drawing.Point(121, 106)
        Me.WindowcoverTextBox.Name = "WindowcoverTextBox"
        Me.WindowcoverTextBox.Size = New System.Drawing.Size(193, 20)
        Me.WindowcoverTextBox.TabIndex = 34
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(OrientationLabel)
        Me.TabPage9.Controls.Add(SecurityLabel)
        Me.TabPage9.Controls.Add(Me.SecurityTextBox)
        Me.TabPage9.Controls.Add(YardLabel)
        Me.TabPage9.Controls.Add(TreesLabel)
        Me.TabPage9.Controls.Add(Me.ParkingTextBox)
        Me.TabPage9.Controls.Add(Me.TreesTextBox)
        Me.TabPage9.Controls.Add(Me.YardTextBox)
        Me.TabPage9.Controls.Add(Yard_SizeLabel)
        Me.TabPage9.Controls.Add(ParkingLabel)
        Me.TabPage9.Controls.Add(Me.Yard_SizeTextBox)
        Me.TabPage9.Controls.Add(Me.WindowsTextBox)
        Me.TabPage9.Controls.Add(ConStructionLabel)
        Me.TabPage9.Controls.Add(Me.OrientationTextBox)
        Me.TabPage9.Controls.Add(Me.ConStructionTextBox)
        Me.TabPage9.Controls.Add(WindowsLabel)
        Me.TabPage9.Controls.Add(SidewalksLabel)
        Me.TabPage9.Controls.Add(GrassLabel)
        Me.TabPage9.Controls.Add(Me.SidewalksTextBox)
        Me.TabPage9.Controls.Add(Me.RoofTextBox)
        Me.TabPage9.Controls.Add(StreetlightsLabel)
        Me.TabPage9.Controls.Add(Me.GrassTextBox)
        Me.TabPage9.Controls.Add(Me.StreetlightsTextBox)
        Me.TabPage9.Controls.Add(RoofLabel)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(526, 497)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "External"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'SecurityTextBox
        '
        Me.SecurityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Security", True))
        Me.SecurityTextBox.Location = New System.Drawing.Point(108, 180)
        Me.SecurityTextBox.Name = "SecurityTextBox"
        Me.SecurityTextBox.Size = New System.Drawing.Size(219, 20)
        Me.SecurityTextBox.TabIndex = 66
        '
        'ParkingTextBox
        '
        Me.ParkingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Parking", True))
        Me.ParkingTextBox.Location = New System.Drawing.Point(108, 152)
        Me.ParkingTextBox.Name = "ParkingTextBox"
        Me.ParkingTextBox.Size = New System.Drawing.Size(219, 20)
        Me.ParkingTextBox.TabIndex = 64
        '
        'TreesTextBox
        '
        Me.TreesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Trees", True))
        Me.TreesTextBox.Location = New System.Drawing.Point(108, 206)
        Me.TreesTextBox.Name = "TreesTextBox"
        Me.TreesTextBox.Size = New System.Drawing.Size(219, 20)
        Me.TreesTextBox.TabIndex = 68
        '
        'YardTextBox
        '
        Me.YardTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Yard", True))
        Me.YardTextBox.Location = New System.Drawing.Point(108, 22)
        Me.YardTextBox.Name = "YardTextBox"
        Me.YardTextBox.Size = New System.Drawing.Size(219, 20)
        Me.YardTextBox.TabIndex = 54
        '
        'Yard_SizeTextBox
        '
        Me.Yard_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Yard_Size", True))
        Me.Yard_SizeTextBox.Location = New System.Drawing.Point(108, 232)
        Me.Yard_SizeTextBox.Name = "Yard_SizeTextBox"
        Me.Yard_SizeTextBox.Size = New System.Drawing.Size(219, 20)
        Me.Yard_SizeTextBox.TabIndex = 70
        '
        'WindowsTextBox
        '
        Me.WindowsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Windows", True))
        Me.WindowsTextBox.Location = New System.Drawing.Point(108, 126)
        Me.WindowsTextBox.Name = "WindowsTextBox"
        Me.WindowsTextBox.Size = New System.Drawing.Size(219, 20)
        Me.WindowsTextBox.TabIndex = 62
        '
        'OrientationTextBox
        '
        Me.OrientationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Orientation", True))
        Me.OrientationTextBox.Location = New System.Drawing.Point(108, 48)
        Me.OrientationTextBox.Name = "OrientationTextBox"
        Me.OrientationTextBox.Size = New System.Drawing.Size(219, 20)
        Me.OrientationTextBox.TabIndex = 56
        '
        'ConStructionTextBox
        '
        Me.ConStructionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "ConStruction", True))
        Me.ConStructionTextBox.Location = New System.Drawing.Point(108, 258)
        Me.ConStructionTextBox.Name = "ConStructionTextBox"
        Me.ConStructionTextBox.Size = New System.Drawing.Size(219, 20)
        Me.ConStructionTextBox.TabIndex = 72
        '
        'SidewalksTextBox
        '
        Me.SidewalksTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Sidewalks", True))
        Me.SidewalksTextBox.Location = New System.Drawing.Point(108, 284)
        Me.SidewalksTextBox.Name = "SidewalksTextBox"
        Me.SidewalksTextBox.Size = New System.Drawing.Size(219, 20)
        Me.SidewalksTextBox.TabIndex = 74
        '
        'RoofTextBox
        '
        Me.RoofTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Roof", True))
        Me.RoofTextBox.Location = New System.Drawing.Point(108, 100)
        Me.RoofTextBox.Name = "RoofTextBox"
        Me.RoofTextBox.Size = New System.Drawing.Size(219, 20)
        Me.RoofTextBox.TabIndex = 60
        '
        'GrassTextBox
        '
        Me.GrassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Grass", True))
        Me.GrassTextBox.Location = New System.Drawing.Point(108, 74)
        Me.GrassTextBox.Name = "GrassTextBox"
        Me.GrassTextBox.Size = New System.Drawing.Size(219, 20)
        Me.GrassTextBox.TabIndex = 58
        '
        'StreetlightsTextBox
        '
        Me.StreetlightsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Streetlights", True))
        Me.StreetlightsTextBox.Location = New System.Drawing.Point(108, 310)
        Me.StreetlightsTextBox.Name = "StreetlightsTextBox"
        Me.StreetlightsTextBox.Size = New System.Drawing.Size(219, 20)
        Me.StreetlightsTextBox.TabIndex = 76
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.AutorenewCheckBox)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Remarks_ContractLabel)
        Me.TabPage3.Controls.Add(Me.Remarks_ContractTextBox)
        Me.TabPage3.Controls.Add(FK2insurance_lookLabel1)
        Me.TabPage3.Controls.Add(Me.FK2insurance_lookComboBox)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.StatusComboBox)
        Me.TabPage3.Controls.Add(Me.TabControl5)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.ComboBox1)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.BindingNavigator4)
        Me.TabPage3.Controls.Add(Me.Type_of_termComboBox)
        Me.TabPage3.Controls.Add(Me.PKcontractTextBox)
        Me.TabPage3.Controls.Add(Start_DateLabel)
        Me.TabPage3.Controls.Add(Me.Start_DateDateTimePicker)
        Me.TabPage3.Controls.Add(End_DateLabel)
        Me.TabPage3.Controls.Add(Me.End_DateDateTimePicker)
        Me.TabPage3.Controls.Add(StatusLabel)
        Me.TabPage3.Controls.Add(TotalcostLabel)
        Me.TabPage3.Controls.Add(Me.TotalcostTextBox)
        Me.TabPage3.Controls.Add(Term_CostLabel)
        Me.TabPage3.Controls.Add(Me.Term_CostTextBox)
        Me.TabPage3.Controls.Add(Type_of_termLabel)
        Me.TabPage3.Controls.Add(FK2CustmerLabel)
        Me.TabPage3.Controls.Add(OtherCostsLabel)
        Me.TabPage3.Controls.Add(Me.OtherCostsTextBox)
        Me.TabPage3.Controls.Add(InsuranceLabel)
        Me.TabPage3.Controls.Add(Me.InsuranceTextBox)
        Me.TabPage3.Controls.Add(Contract_DurationLabel)
        Me.TabPage3.Controls.Add(Me.Contract_DurationTextBox)
        Me.TabPage3.Controls.Add(FK2insurance_lookLabel)
        Me.TabPage3.Controls.Add(Me.FK2insurance_lookTextBox)
        Me.TabPage3.Controls.Add(Contract_NumberLabel)
        Me.TabPage3.Controls.Add(Me.Contract_NumberTextBox)
        Me.TabPage3.Controls.Add(Opening_contractLabel)
        Me.TabPage3.Controls.Add(Me.Opening_contractTextBox)
        Me.TabPage3.Controls.Add(Contract_DateLabel)
        Me.TabPage3.Controls.Add(Me.Contract_DateDateTimePicker)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1121, 626)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Contracts"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'AutorenewCheckBox
        '
        Me.AutorenewCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Tbl_contractBindingSource, "Autorenew", True))
        Me.AutorenewCheckBox.Location = New System.Drawing.Point(516, 245)
        Me.AutorenewCheckBox.Name = "AutorenewCheckBox"
        Me.AutorenewCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.AutorenewCheckBox.TabIndex = 95
        Me.AutorenewCheckBox.Text = "Autorenew"
        Me.AutorenewCheckBox.UseVisualStyleBackColor = True
        '
        'Tbl_contractBindingSource
        '
        Me.Tbl_contractBindingSource.DataMember = "tbl_contract"
        Me.Tbl_contractBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(651, 259)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(114, 34)
        Me.Button13.TabIndex = 94
        Me.Button13.Text = "Receipt Voucher"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Remarks_ContractTextBox
        '
        Me.Remarks_ContractTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "Remarks_Contract", True))
        Me.Remarks_ContractTextBox.Location = New System.Drawing.Point(159, 256)
        Me.Remarks_ContractTextBox.Multiline = True
        Me.Remarks_ContractTextBox.Name = "Remarks_ContractTextBox"
        Me.Remarks_ContractTextBox.Size = New System.Drawing.Size(318, 37)
        Me.Remarks_ContractTextBox.TabIndex = 52
        '
        'FK2insurance_lookComboBox
        '
        Me.FK2insurance_lookComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Tbl_contractBindingSource, "fK2insurance_look", True))
        Me.FK2insurance_lookComboBox.DataSource = Me.Lookupinsurance
        Me.FK2insurance_lookComboBox.DisplayMember = "Lookupitem"
        Me.FK2insurance_lookComboBox.FormattingEnabled = True
        Me.FK2insurance_lookComboBox.Location = New System.Drawing.Point(160, 227)
        Me.FK2insurance_lookComboBox.Name = "FK2insurance_lookComboBox"
        Me.FK2insurance_lookComboBox.Size = New System.Drawing.Size(200, 21)
        Me.FK2insurance_lookComboBox.TabIndex = 51
        Me.FK2insurance_lookComboBox.ValueMember = "PKLookup"
        '
        'Lookupinsurance
        '
        Me.Lookupinsurance.DataMember = "tbllookup"
        Me.Lookupinsurance.DataSource = Me.SyvatiadbDataSet
        Me.Lookupinsurance.Filter = "Category='Insurance_Status'"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(790, 98)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(134, 23)
        Me.Button12.TabIndex = 91
        Me.Button12.Text = "Renew contract"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Tbl_contractBindingSource, "Status", True))
        Me.StatusComboBox.DataSource = Me.TbllookupBindingSource
        Me.StatusComboBox.DisplayMember = "Lookupitem"
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Location = New System.Drawing.Point(160, 118)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusComboBox.TabIndex = 90
        Me.StatusComboBox.ValueMember = "PKLookup"
        '
        'TbllookupBindingSource
        '
        Me.TbllookupBindingSource.DataMember = "tbllookup"
        Me.TbllookupBindingSource.DataSource = Me.SyvatiadbDataSet
        Me.TbllookupBindingSource.Filter = "category='Contractstatus'"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage12)
        Me.TabControl5.Controls.Add(Me.TabPage13)
        Me.TabControl5.Controls.Add(Me.TabPage14)
        Me.TabControl5.Location = New System.Drawing.Point(16, 299)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(1007, 289)
        Me.TabControl5.TabIndex = 89
        '
        'TabPage12
        '
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Controls.Add(Me.DataGridView2)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(999, 263)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Payment Tracking"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToOrderColumns = True
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DescriptionDataGridViewTextBoxColumn, Me.PKTTPDataGridViewTextBoxColumn, Me.FK2ContractsDataGridViewTextBoxColumn, Me.DuedateDataGridViewTextBoxColumn, Me.PaymnetvalueDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.PaymentDateDataGridViewTextBoxColumn, Me.AccountDataGridViewTextBoxColumn})
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView2.DataSource = Me.TblttpBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(993, 201)
        Me.DataGridView2.TabIndex = 6
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Width = 85
        '
        'PKTTPDataGridViewTextBoxColumn
        '
        Me.PKTTPDataGridViewTextBoxColumn.DataPropertyName = "PKTTP"
        Me.PKTTPDataGridViewTextBoxColumn.HeaderText = "PKTTP"
        Me.PKTTPDataGridViewTextBoxColumn.Name = "PKTTPDataGridViewTextBoxColumn"
        Me.PKTTPDataGridViewTextBoxColumn.ReadOnly = True
        Me.PKTTPDataGridViewTextBoxColumn.Visible = False
        Me.PKTTPDataGridViewTextBoxColumn.Width = 62
        '
        'FK2ContractsDataGridViewTextBoxColumn
        '
        Me.FK2ContractsDataGridViewTextBoxColumn.DataPropertyName = "FK2Contracts"
        Me.FK2ContractsDataGridViewTextBoxColumn.HeaderText = "FK2Contracts"
        Me.FK2ContractsDataGridViewTextBoxColumn.Name = "FK2ContractsDataGridViewTextBoxColumn"
        Me.FK2ContractsDataGridViewTextBoxColumn.ReadOnly = True
        Me.FK2ContractsDataGridViewTextBoxColumn.Visible = False
        Me.FK2ContractsDataGridViewTextBoxColumn.Width = 97
        '
        'DuedateDataGridViewTextBoxColumn
        '
        Me.DuedateDataGridViewTextBoxColumn.DataPropertyName = "Duedate"
        Me.DuedateDataGridViewTextBoxColumn.HeaderText = "Duedate"
        Me.DuedateDataGridViewTextBoxColumn.Name = "DuedateDataGridViewTextBoxColumn"
        Me.DuedateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DuedateDataGridViewTextBoxColumn.Width = 73
        '
        'PaymnetvalueDataGridViewTextBoxColumn
        '
        Me.PaymnetvalueDataGridViewTextBoxColumn.DataPropertyName = "Paymnetvalue"
        Me.PaymnetvalueDataGridViewTextBoxColumn.HeaderText = "Paymnetvalue"
        Me.PaymnetvalueDataGridViewTextBoxColumn.Name = "PaymnetvalueDataGridViewTextBoxColumn"
        Me.PaymnetvalueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusDataGridViewTextBoxColumn.Width = 63
        '
        'PaymentDateDataGridViewTextBoxColumn
        '
        Me.PaymentDateDataGridViewTextBoxColumn.DataPropertyName = "Payment_Date"
        Me.PaymentDateDataGridViewTextBoxColumn.HeaderText = "Payment_Date"
        Me.PaymentDateDataGridViewTextBoxColumn.Name = "PaymentDateDataGridViewTextBoxColumn"
        Me.PaymentDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.PaymentDateDataGridViewTextBoxColumn.Width = 103
        '
        'AccountDataGridViewTextBoxColumn
        '
        Me.AccountDataGridViewTextBoxColumn.DataPropertyName = "Account"
        Me.AccountDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.AccountDataGridViewTextBoxColumn.Name = "AccountDataGridViewTextBoxColumn"
        Me.AccountDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountDataGridViewTextBoxColumn.Width = 71
        '
        'TblttpBindingSource
        '
        Me.TblttpBindingSource.DataMember = "tblttp"
        Me.TblttpBindingSource.DataSource = Me.SyvatiadbDataSet
        Me.TblttpBindingSource.Filter = ""
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.Button9)
        Me.TabPage13.Controls.Add(Me.DataGridView3)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(999, 263)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "Files"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(575, 54)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(146, 69)
        Me.Button9.TabIndex = 6
        Me.Button9.Text = "Add new file"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewLinkColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DataGridView3.DataSource = Me.Tblfile_fileBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(6, 18)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(499, 184)
        Me.DataGridView3.TabIndex = 1
        '
        'DataGridViewLinkColumn1
        '
        Me.DataGridViewLinkColumn1.DataPropertyName = "Address"
        Me.DataGridViewLinkColumn1.HeaderText = "Addressopen"
        Me.DataGridViewLinkColumn1.Name = "DataGridViewLinkColumn1"
        Me.DataGridViewLinkColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewLinkColumn1.Width = 300
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "file_type"
        Me.DataGridViewTextBoxColumn1.HeaderText = "file_type"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fk2unit"
        Me.DataGridViewTextBoxColumn2.HeaderText = "fk2unit"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "location"
        Me.DataGridViewTextBoxColumn4.HeaderText = "location"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "file_kind"
        Me.DataGridViewTextBoxColumn5.HeaderText = "file_kind"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fk2key"
        Me.DataGridViewTextBoxColumn6.HeaderText = "fk2key"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Button8)
        Me.TabPage14.Controls.Add(Me.DataRepeater2)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(999, 263)
        Me.TabPage14.TabIndex = 2
        Me.TabPage14.Text = "Images"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(39, 196)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(180, 58)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "Add new image"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'DataRepeater2
        '
        '
        'DataRepeater2.ItemTemplate
        '
        Me.DataRepeater2.ItemTemplate.Controls.Add(Me.PictureBox2)
        Me.DataRepeater2.ItemTemplate.Size = New System.Drawing.Size(198, 179)
        Me.DataRepeater2.LayoutStyle = Microsoft.VisualBasic.PowerPacks.DataRepeaterLayoutStyles.Horizontal
        Me.DataRepeater2.Location = New System.Drawing.Point(3, 3)
        Me.DataRepeater2.Name = "DataRepeater2"
        Me.DataRepeater2.Size = New System.Drawing.Size(966, 187)
        Me.DataRepeater2.TabIndex = 5
        Me.DataRepeater2.Text = "DataRepeater2"
        '
        'PictureBox2
        '
        Me.PictureBox2.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.Tblfile_imgBindingSource, "Address", True))
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(197, 164)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "fk2unit", True))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(20, 270)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(31, 13)
        Me.TextBox1.TabIndex = 88
        Me.TextBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Tbl_contractBindingSource, "fK2Custmer", True))
        Me.ComboBox1.DataSource = Me.TbltenantsBindingSourceAll
        Me.ComboBox1.DisplayMember = "Telants_Name"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(507, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 53
        Me.ComboBox1.ValueMember = "Pktenants"
        '
        'TbltenantsBindingSourceAll
        '
        Me.TbltenantsBindingSourceAll.DataMember = "tbltenants"
        Me.TbltenantsBindingSourceAll.DataSource = Me.SyvatiadbDataSet
        Me.TbltenantsBindingSourceAll.Filter = ""
        '
        'Button3
        '
        Me.Button3.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.Tbl_contractBindingSource, "recur", True))
        Me.Button3.Location = New System.Drawing.Point(790, 42)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(134, 43)
        Me.Button3.TabIndex = 84
        Me.Button3.Text = "Recurring the payment"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'BindingNavigator4
        '
        Me.BindingNavigator4.AddNewItem = Me.ToolStripButton15
        Me.BindingNavigator4.BindingSource = Me.Tbl_contractBindingSource
        Me.BindingNavigator4.CountItem = Me.ToolStripLabel3
        Me.BindingNavigator4.DeleteItem = Me.ToolStripButton16
        Me.BindingNavigator4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripSeparator7, Me.ToolStripTextBox3, Me.ToolStripLabel3, Me.ToolStripSeparator8, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripSeparator9, Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripButton28})
        Me.BindingNavigator4.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator4.MoveFirstItem = Me.ToolStripButton17
        Me.BindingNavigator4.MoveLastItem = Me.ToolStripButton20
        Me.BindingNavigator4.MoveNextItem = Me.ToolStripButton19
        Me.BindingNavigator4.MovePreviousItem = Me.ToolStripButton18
        Me.BindingNavigator4.Name = "BindingNavigator4"
        Me.BindingNavigator4.PositionItem = Me.ToolStripTextBox3
        Me.BindingNavigator4.Size = New System.Drawing.Size(1121, 25)
        Me.BindingNavigator4.TabIndex = 83
        Me.BindingNavigator4.Text = "BindingNavigator4"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Enabled = False
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton15.Text = "Add new"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel3.Text = "of {0}"
        Me.ToolStripLabel3.ToolTipText = "Total number of items"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton16.Text = "Delete"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton17.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton17.Text = "Move first"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton18.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton18.Text = "Move previous"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.AccessibleName = "Position"
        Me.ToolStripTextBox3.AutoSize = False
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox3.Text = "0"
        Me.ToolStripTextBox3.ToolTipText = "Current position"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton19.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton19.Text = "Move next"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton20.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton20.Text = "Move last"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton28.Image = CType(resources.GetObject("ToolStripButton28.Image"), System.Drawing.Image)
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton28.Text = "Save Data"
        '
        'Type_of_termComboBox
        '
        Me.Type_of_termComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "type_of_term", True))
        Me.Type_of_termComboBox.FormattingEnabled = True
        Me.Type_of_termComboBox.Items.AddRange(New Object() {"Dailly", "Weekly", "Monthly", "Quarterly", "Half year", "Yearly"})
        Me.Type_of_termComboBox.Location = New System.Drawing.Point(160, 196)
        Me.Type_of_termComboBox.Name = "Type_of_termComboBox"
        Me.Type_of_termComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Type_of_termComboBox.TabIndex = 50
        '
        'PKcontractTextBox
        '
        Me.PKcontractTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.PKcontractTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PKcontractTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "PKcontract", True))
        Me.PKcontractTextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.PKcontractTextBox.Location = New System.Drawing.Point(23, 35)
        Me.PKcontractTextBox.Name = "PKcontractTextBox"
        Me.PKcontractTextBox.Size = New System.Drawing.Size(200, 13)
        Me.PKcontractTextBox.TabIndex = 40
        '
        'Start_DateDateTimePicker
        '
        Me.Start_DateDateTimePicker.CustomFormat = " """""
        Me.Start_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Tbl_contractBindingSource, "Start_Date", True))
        Me.Start_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Start_DateDateTimePicker.Location = New System.Drawing.Point(160, 68)
        Me.Start_DateDateTimePicker.Name = "Start_DateDateTimePicker"
        Me.Start_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Start_DateDateTimePicker.TabIndex = 42
        '
        'End_DateDateTimePicker
        '
        Me.End_DateDateTimePicker.CustomFormat = " """""
        Me.End_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Tbl_contractBindingSource, "End_Date", True))
        Me.End_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.End_DateDateTimePicker.Location = New System.Drawing.Point(160, 94)
        Me.End_DateDateTimePicker.Name = "End_DateDateTimePicker"
        Me.End_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.End_DateDateTimePicker.TabIndex = 44
        '
        'TotalcostTextBox
        '
        Me.TotalcostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "Totalcost", True))
        Me.TotalcostTextBox.Location = New System.Drawing.Point(160, 146)
        Me.TotalcostTextBox.Name = "TotalcostTextBox"
        Me.TotalcostTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TotalcostTextBox.TabIndex = 47
        '
        'Term_CostTextBox
        '
        Me.Term_CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "Term_Cost", True))
        Me.Term_CostTextBox.Location = New System.Drawing.Point(160, 172)
        Me.Term_CostTextBox.Name = "Term_CostTextBox"
        Me.Term_CostTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Term_CostTextBox.TabIndex = 49
        '
        'OtherCostsTextBox
        '
        Me.OtherCostsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "OtherCosts", True))
        Me.OtherCostsTextBox.Location = New System.Drawing.Point(507, 63)
        Me.OtherCostsTextBox.Name = "OtherCostsTextBox"
        Me.OtherCostsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OtherCostsTextBox.TabIndex = 54
        '
        'InsuranceTextBox
        '
        Me.InsuranceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "Insurance", True))
        Me.InsuranceTextBox.Location = New System.Drawing.Point(507, 89)
        Me.InsuranceTextBox.Name = "InsuranceTextBox"
        Me.InsuranceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.InsuranceTextBox.TabIndex = 55
        '
        'Contract_DurationTextBox
        '
        Me.Contract_DurationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "Contract_Duration", True))
        Me.Contract_DurationTextBox.Location = New System.Drawing.Point(507, 115)
        Me.Contract_DurationTextBox.Name = "Contract_DurationTextBox"
        Me.Contract_DurationTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Contract_DurationTextBox.TabIndex = 56
        '
        'FK2insurance_lookTextBox
        '
        Me.FK2insurance_lookTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "fK2insurance_look", True))
        Me.FK2insurance_lookTextBox.Location = New System.Drawing.Point(507, 141)
        Me.FK2insurance_lookTextBox.Name = "FK2insurance_lookTextBox"
        Me.FK2insurance_lookTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FK2insurance_lookTextBox.TabIndex = 60
        Me.FK2insurance_lookTextBox.TabStop = False
        Me.FK2insurance_lookTextBox.Visible = False
        '
        'Contract_NumberTextBox
        '
        Me.Contract_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "Contract_Number", True))
        Me.Contract_NumberTextBox.Location = New System.Drawing.Point(507, 167)
        Me.Contract_NumberTextBox.Name = "Contract_NumberTextBox"
        Me.Contract_NumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Contract_NumberTextBox.TabIndex = 58
        '
        'Opening_contractTextBox
        '
        Me.Opening_contractTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contractBindingSource, "Opening_contract", True))
        Me.Opening_contractTextBox.Location = New System.Drawing.Point(507, 193)
        Me.Opening_contractTextBox.Name = "Opening_contractTextBox"
        Me.Opening_contractTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Opening_contractTextBox.TabIndex = 59
        '
        'Contract_DateDateTimePicker
        '
        Me.Contract_DateDateTimePicker.CustomFormat = " "
        Me.Contract_DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Tbl_contractBindingSource, "Contract_Date", True))
        Me.Contract_DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Contract_DateDateTimePicker.Location = New System.Drawing.Point(507, 219)
        Me.Contract_DateDateTimePicker.Name = "Contract_DateDateTimePicker"
        Me.Contract_DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Contract_DateDateTimePicker.TabIndex = 60
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Remark_TenantLabel)
        Me.TabPage4.Controls.Add(Me.Remark_TenantTextBox)
        Me.TabPage4.Controls.Add(Me.TabControl6)
        Me.TabPage4.Controls.Add(Me.PktenantsTextBox)
        Me.TabPage4.Controls.Add(Telants_NameLabel)
        Me.TabPage4.Controls.Add(Me.Telants_NameTextBox)
        Me.TabPage4.Controls.Add(Telants_IDLabel)
        Me.TabPage4.Controls.Add(Me.Telants_IDTextBox)
        Me.TabPage4.Controls.Add(Telants_MobileLabel)
        Me.TabPage4.Controls.Add(Me.Telants_MobileTextBox)
        Me.TabPage4.Controls.Add(Me.Fk_flatTextBox)
        Me.TabPage4.Controls.Add(OtherinfoLabel)
        Me.TabPage4.Controls.Add(Me.OtherinfoTextBox)
        Me.TabPage4.Controls.Add(NationalityLabel)
        Me.TabPage4.Controls.Add(Me.NationalityTextBox)
        Me.TabPage4.Controls.Add(Me.BindingNavigator3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1121, 626)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Tenants"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Remark_TenantTextBox
        '
        Me.Remark_TenantTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltenantsBindingSource, "Remark_Tenant", True))
        Me.Remark_TenantTextBox.Location = New System.Drawing.Point(106, 222)
        Me.Remark_TenantTextBox.Multiline = True
        Me.Remark_TenantTextBox.Name = "Remark_TenantTextBox"
        Me.Remark_TenantTextBox.Size = New System.Drawing.Size(296, 79)
        Me.Remark_TenantTextBox.TabIndex = 88
        '
        'TbltenantsBindingSource
        '
        Me.TbltenantsBindingSource.DataMember = "tbltenants"
        Me.TbltenantsBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage15)
        Me.TabControl6.Controls.Add(Me.TabPage16)
        Me.TabControl6.Location = New System.Drawing.Point(439, 28)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(519, 501)
        Me.TabControl6.TabIndex = 87
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Button10)
        Me.TabPage15.Controls.Add(Me.DataRepeater3)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(511, 475)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Images"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(10, 385)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(248, 84)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "Add new image"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'DataRepeater3
        '
        Me.DataRepeater3.DataSource = Me.Tblfile_imgBindingSource
        '
        'DataRepeater3.ItemTemplate
        '
        Me.DataRepeater3.ItemTemplate.Controls.Add(Me.PictureBox3)
        Me.DataRepeater3.ItemTemplate.Size = New System.Drawing.Size(198, 353)
        Me.DataRepeater3.LayoutStyle = Microsoft.VisualBasic.PowerPacks.DataRepeaterLayoutStyles.Horizontal
        Me.DataRepeater3.Location = New System.Drawing.Point(6, 7)
        Me.DataRepeater3.Name = "DataRepeater3"
        Me.DataRepeater3.Size = New System.Drawing.Size(478, 361)
        Me.DataRepeater3.TabIndex = 4
        Me.DataRepeater3.Text = "DataRepeater3"
        '
        'PictureBox3
        '
        Me.PictureBox3.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.Tblfile_imgBindingSource, "Address", True))
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(197, 338)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'TabPage16
        '
        Me.TabPage16.AutoScroll = True
        Me.TabPage16.Controls.Add(Me.Button11)
        Me.TabPage16.Controls.Add(Me.DataGridView4)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(511, 475)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "files"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(15, 376)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(248, 84)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "Add new file"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewLinkColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView4.DataSource = Me.Tblfile_fileBindingSource
        Me.DataGridView4.Location = New System.Drawing.Point(15, 45)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(488, 307)
        Me.DataGridView4.TabIndex = 0
        '
        'DataGridViewLinkColumn2
        '
        Me.DataGridViewLinkColumn2.DataPropertyName = "Address"
        Me.DataGridViewLinkColumn2.HeaderText = "Addressopen"
        Me.DataGridViewLinkColumn2.Name = "DataGridViewLinkColumn2"
        Me.DataGridViewLinkColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewLinkColumn2.Width = 300
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "file_type"
        Me.DataGridViewTextBoxColumn7.HeaderText = "file_type"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "fk2unit"
        Me.DataGridViewTextBoxColumn8.HeaderText = "fk2unit"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "location"
        Me.DataGridViewTextBoxColumn10.HeaderText = "location"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "file_kind"
        Me.DataGridViewTextBoxColumn11.HeaderText = "file_kind"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "fk2key"
        Me.DataGridViewTextBoxColumn12.HeaderText = "fk2key"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'PktenantsTextBox
        '
        Me.PktenantsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PktenantsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltenantsBindingSource, "Pktenants", True))
        Me.PktenantsTextBox.ForeColor = System.Drawing.SystemColors.Window
        Me.PktenantsTextBox.Location = New System.Drawing.Point(106, 44)
        Me.PktenantsTextBox.Name = "PktenantsTextBox"
        Me.PktenantsTextBox.Size = New System.Drawing.Size(318, 13)
        Me.PktenantsTextBox.TabIndex = 74
        '
        'Telants_NameTextBox
        '
        Me.Telants_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltenantsBindingSource, "Telants_Name", True))
        Me.Telants_NameTextBox.Location = New System.Drawing.Point(106, 70)
        Me.Telants_NameTextBox.Name = "Telants_NameTextBox"
        Me.Telants_NameTextBox.Size = New System.Drawing.Size(318, 20)
        Me.Telants_NameTextBox.TabIndex = 76
        '
        'Telants_IDTextBox
        '
        Me.Telants_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltenantsBindingSource, "Telants_ID", True))
        Me.Telants_IDTextBox.Location = New System.Drawing.Point(106, 96)
        Me.Telants_IDTextBox.Name = "Telants_IDTextBox"
        Me.Telants_IDTextBox.Size = New System.Drawing.Size(318, 20)
        Me.Telants_IDTextBox.TabIndex = 78
        '
        'Telants_MobileTextBox
        '
        Me.Telants_MobileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltenantsBindingSource, "Telants_Mobile", True))
        Me.Telants_MobileTextBox.Location = New System.Drawing.Point(106, 122)
        Me.Telants_MobileTextBox.Name = "Telants_MobileTextBox"
        Me.Telants_MobileTextBox.Size = New System.Drawing.Size(318, 20)
        Me.Telants_MobileTextBox.TabIndex = 80
        '
        'Fk_flatTextBox
        '
        Me.Fk_flatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltenantsBindingSource, "fk_flat", True))
        Me.Fk_flatTextBox.Location = New System.Drawing.Point(24, 320)
        Me.Fk_flatTextBox.Name = "Fk_flatTextBox"
        Me.Fk_flatTextBox.Size = New System.Drawing.Size(52, 20)
        Me.Fk_flatTextBox.TabIndex = 82
        Me.Fk_flatTextBox.Visible = False
        '
        'OtherinfoTextBox
        '
        Me.OtherinfoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltenantsBindingSource, "Otherinfo", True))
        Me.OtherinfoTextBox.Location = New System.Drawing.Point(106, 148)
        Me.OtherinfoTextBox.Name = "OtherinfoTextBox"
        Me.OtherinfoTextBox.Size = New System.Drawing.Size(318, 20)
        Me.OtherinfoTextBox.TabIndex = 84
        '
        'NationalityTextBox
        '
        Me.NationalityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TbltenantsBindingSource, "Nationality", True))
        Me.NationalityTextBox.Location = New System.Drawing.Point(106, 174)
        Me.NationalityTextBox.Name = "NationalityTextBox"
        Me.NationalityTextBox.Size = New System.Drawing.Size(318, 20)
        Me.NationalityTextBox.TabIndex = 86
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Me.ToolStripButton21
        Me.BindingNavigator3.BindingSource = Me.TbltenantsBindingSource
        Me.BindingNavigator3.CountItem = Me.ToolStripLabel4
        Me.BindingNavigator3.DeleteItem = Me.ToolStripButton22
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSeparator10, Me.ToolStripTextBox4, Me.ToolStripLabel4, Me.ToolStripSeparator11, Me.ToolStripButton25, Me.ToolStripButton26, Me.ToolStripSeparator12, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripButton27})
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.MoveFirstItem = Me.ToolStripButton23
        Me.BindingNavigator3.MoveLastItem = Me.ToolStripButton26
        Me.BindingNavigator3.MoveNextItem = Me.ToolStripButton25
        Me.BindingNavigator3.MovePreviousItem = Me.ToolStripButton24
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.ToolStripTextBox4
        Me.BindingNavigator3.Size = New System.Drawing.Size(1121, 25)
        Me.BindingNavigator3.TabIndex = 72
        Me.BindingNavigator3.Text = "BindingNavigator1"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton21.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton21.Text = "Add new"
        Me.ToolStripButton21.Visible = False
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel4.Text = "of {0}"
        Me.ToolStripLabel4.ToolTipText = "Total number of items"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton22.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton22.Text = "Delete"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton23.Text = "Move first"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton24.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton24.Text = "Move previous"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.AccessibleName = "Position"
        Me.ToolStripTextBox4.AutoSize = False
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox4.Text = "0"
        Me.ToolStripTextBox4.ToolTipText = "Current position"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Image = CType(resources.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton25.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton25.Text = "Move next"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton26.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton26.Text = "Move last"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton27.Text = "Save Data"
        '
        'TblbuildingstblfilefileBindingSource
        '
        Me.TblbuildingstblfilefileBindingSource.DataMember = "tblbuildings_tblfile_file"
        Me.TblbuildingstblfilefileBindingSource.DataSource = Me.TblbuildingsBindingSource
        '
        'TblunitsBindingSourceall
        '
        Me.TblunitsBindingSourceall.DataMember = "tbl_units"
        Me.TblunitsBindingSourceall.DataSource = Me.SyvatiadbDataSet
        '
        'Tblfile_fileTableAdapter
        '
        Me.Tblfile_fileTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_actTableAdapter = Nothing
        Me.TableAdapterManager.tbl_contractTableAdapter = Me.Tbl_contractTableAdapter
        Me.TableAdapterManager.tbl_paymenttrackTableAdapter = Nothing
        Me.TableAdapterManager.tbl_sec_usersTableAdapter = Nothing
        Me.TableAdapterManager.tbl_treeviewTableAdapter = Nothing
        Me.TableAdapterManager.tbl_unitsTableAdapter = Me.Tbl_unitsTableAdapter
        Me.TableAdapterManager.tblbuildingsTableAdapter = Me.TblbuildingsTableAdapter
        Me.TableAdapterManager.tblcompanyinfoTableAdapter = Nothing
        Me.TableAdapterManager.tblfile_fileTableAdapter = Me.Tblfile_fileTableAdapter
        Me.TableAdapterManager.tblfile_imgTableAdapter = Me.Tblfile_imgTableAdapter
        Me.TableAdapterManager.tbllookupTableAdapter = Nothing
        Me.TableAdapterManager.tbltenants_uponlyTableAdapter = Nothing
        Me.TableAdapterManager.tbltenantsTableAdapter = Nothing
        Me.TableAdapterManager.tblttpTableAdapter = Me.TblttpTableAdapter
        Me.TableAdapterManager.tblvendoraccountTableAdapter = Nothing
        Me.TableAdapterManager.tblvendoraccountttpTableAdapter = Nothing
        Me.TableAdapterManager.tblvendorsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tbl_contractTableAdapter
        '
        Me.Tbl_contractTableAdapter.ClearBeforeFill = True
        '
        'Tbl_unitsTableAdapter
        '
        Me.Tbl_unitsTableAdapter.ClearBeforeFill = True
        '
        'TblbuildingsTableAdapter
        '
        Me.TblbuildingsTableAdapter.ClearBeforeFill = True
        '
        'Tblfile_imgTableAdapter
        '
        Me.Tblfile_imgTableAdapter.ClearBeforeFill = True
        '
        'TblttpTableAdapter
        '
        Me.TblttpTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "tblfile_file"
        Me.BindingSource1.DataSource = Me.SyvatiadbDataSet
        '
        'TbltenantsTableAdapter
        '
        Me.TbltenantsTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "tbltenants"
        Me.BindingSource2.DataSource = Me.SyvatiadbDataSet
        '
        'TbllookupTableAdapter
        '
        Me.TbllookupTableAdapter.ClearBeforeFill = True
        '
        'frm_building
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 685)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frm_building"
        Me.Text = "Building"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.TblbuildingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Tblfile_imgDataRepeater.ItemTemplate.ResumeLayout(False)
        Me.Tblfile_imgDataRepeater.ResumeLayout(False)
        CType(Me.AddressPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tblfile_imgBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tblfile_fileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.Tbl_unitsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.DataRepeater1.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        CType(Me.Tblfile_fileDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Tbl_contractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lookupinsurance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbllookupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblttpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.DataRepeater2.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbltenantsBindingSourceAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator4.ResumeLayout(False)
        Me.BindingNavigator4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.TbltenantsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.DataRepeater3.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        CType(Me.TblbuildingstblfilefileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblunitsBindingSourceall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
