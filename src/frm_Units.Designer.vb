<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Units
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PkunitsLabel As System.Windows.Forms.Label
        Dim PropertyIDLabel As System.Windows.Forms.Label
        Dim Flat_NumberLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim Unit_statusLabel As System.Windows.Forms.Label
        Dim Unit_ContainLabel As System.Windows.Forms.Label
        Dim Unit_ClassLabel As System.Windows.Forms.Label
        Dim Unit_furnishedLabel As System.Windows.Forms.Label
        Dim Unit_bedroomLabel As System.Windows.Forms.Label
        Dim Unit_BathroomLabel As System.Windows.Forms.Label
        Dim Unit_livingroomLabel As System.Windows.Forms.Label
        Dim Unit_DenroomLabel As System.Windows.Forms.Label
        Dim Unit_DenLabel As System.Windows.Forms.Label
        Dim StudyLabel As System.Windows.Forms.Label
        Dim KitchenLabel As System.Windows.Forms.Label
        Dim FlooringLabel As System.Windows.Forms.Label
        Dim WindowcoverLabel As System.Windows.Forms.Label
        Dim GameRoomLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim Key_DepositLabel As System.Windows.Forms.Label
        Dim WallsLabel As System.Windows.Forms.Label
        Dim CellingLabel As System.Windows.Forms.Label
        Dim DoorsLabel As System.Windows.Forms.Label
        Dim GarageLabel As System.Windows.Forms.Label
        Dim FencingLabel As System.Windows.Forms.Label
        Dim StorageLabel As System.Windows.Forms.Label
        Dim YardLabel As System.Windows.Forms.Label
        Dim OrientationLabel As System.Windows.Forms.Label
        Dim GrassLabel As System.Windows.Forms.Label
        Dim RoofLabel As System.Windows.Forms.Label
        Dim WindowsLabel As System.Windows.Forms.Label
        Dim ParkingLabel As System.Windows.Forms.Label
        Dim SecurityLabel As System.Windows.Forms.Label
        Dim TreesLabel As System.Windows.Forms.Label
        Dim Yard_SizeLabel As System.Windows.Forms.Label
        Dim ConStructionLabel As System.Windows.Forms.Label
        Dim SidewalksLabel As System.Windows.Forms.Label
        Dim StreetlightsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Units))
        Me.SyvatiadbDataSet = New syvatia.syvatiadbDataSet()
        Me.Tbl_unitsTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter()
        Me.Tbl_unitsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Tbl_unitsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tbl_unitsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PkunitsTextBox = New System.Windows.Forms.TextBox()
        Me.PropertyIDTextBox = New System.Windows.Forms.TextBox()
        Me.Flat_NumberTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_statusTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_ContainTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_ClassTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_furnishedTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_bedroomTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_BathroomTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_livingroomTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_DenroomTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_DenTextBox = New System.Windows.Forms.TextBox()
        Me.StudyTextBox = New System.Windows.Forms.TextBox()
        Me.KitchenTextBox = New System.Windows.Forms.TextBox()
        Me.FlooringTextBox = New System.Windows.Forms.TextBox()
        Me.WindowcoverTextBox = New System.Windows.Forms.TextBox()
        Me.GameRoomTextBox = New System.Windows.Forms.TextBox()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.Key_DepositTextBox = New System.Windows.Forms.TextBox()
        Me.WallsTextBox = New System.Windows.Forms.TextBox()
        Me.CellingTextBox = New System.Windows.Forms.TextBox()
        Me.DoorsTextBox = New System.Windows.Forms.TextBox()
        Me.GarageTextBox = New System.Windows.Forms.TextBox()
        Me.FencingTextBox = New System.Windows.Forms.TextBox()
        Me.StorageTextBox = New System.Windows.Forms.TextBox()
        Me.YardTextBox = New System.Windows.Forms.TextBox()
        Me.OrientationTextBox = New System.Windows.Forms.TextBox()
        Me.GrassTextBox = New System.Windows.Forms.TextBox()
        Me.RoofTextBox = New System.Windows.Forms.TextBox()
        Me.WindowsTextBox = New System.Windows.Forms.TextBox()
        Me.ParkingTextBox = New System.Windows.Forms.TextBox()
        Me.SecurityTextBox = New System.Windows.Forms.TextBox()
        Me.TreesTextBox = New System.Windows.Forms.TextBox()
        Me.Yard_SizeTextBox = New System.Windows.Forms.TextBox()
        Me.ConStructionTextBox = New System.Windows.Forms.TextBox()
        Me.SidewalksTextBox = New System.Windows.Forms.TextBox()
        Me.StreetlightsTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableAdapterManager = New syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager()
        Me.FillBy1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.PkunitsToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.PkunitsToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillBy1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Tblfile_fileDataGridView = New NewRowDataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tblfile_fileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tblfile_fileTableAdapter = New syvatia.syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        PkunitsLabel = New System.Windows.Forms.Label()
        PropertyIDLabel = New System.Windows.Forms.Label()
        Flat_NumberLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        Unit_statusLabel = New System.Windows.Forms.Label()
        Unit_ContainLabel = New System.Windows.Forms.Label()
        Unit_ClassLabel = New System.Windows.Forms.Label()
        Unit_furnishedLabel = New System.Windows.Forms.Label()
        Unit_bedroomLabel = New System.Windows.Forms.Label()
        Unit_BathroomLabel = New System.Windows.Forms.Label()
        Unit_livingroomLabel = New System.Windows.Forms.Label()
        Unit_DenroomLabel = New System.Windows.Forms.Label()
        Unit_DenLabel = New System.Windows.Forms.Label()
        StudyLabel = New System.Windows.Forms.Label()
        KitchenLabel = New System.Windows.Forms.Label()
        FlooringLabel = New System.Windows.Forms.Label()
        WindowcoverLabel = New System.Windows.Forms.Label()
        GameRoomLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        Key_DepositLabel = New System.Windows.Forms.Label()
        WallsLabel = New System.Windows.Forms.Label()
        CellingLabel = New System.Windows.Forms.Label()
        DoorsLabel = New System.Windows.Forms.Label()
        GarageLabel = New System.Windows.Forms.Label()
        FencingLabel = New System.Windows.Forms.Label()
        StorageLabel = New System.Windows.Forms.Label()
        YardLabel = New System.Windows.Forms.Label()
        OrientationLabel = New System.Windows.Forms.Label()
        GrassLabel = New System.Windows.Forms.Label()
        RoofLabel = New System.Windows.Forms.Label()
        WindowsLabel = New System.Windows.Forms.Label()
        ParkingLabel = New System.Windows.Forms.Label()
        SecurityLabel = New System.Windows.Forms.Label()
        TreesLabel = New System.Windows.Forms.Label()
        Yard_SizeLabel = New System.Windows.Forms.Label()
        ConStructionLabel = New System.Windows.Forms.Label()
        SidewalksLabel = New System.Windows.Forms.Label()
        StreetlightsLabel = New System.Windows.Forms.Label()
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_unitsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tbl_unitsBindingNavigator.SuspendLayout()
        CType(Me.Tbl_unitsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.FillBy1ToolStrip.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.Tblfile_fileDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tblfile_fileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PkunitsLabel
        '
        PkunitsLabel.AutoSize = True
        PkunitsLabel.Location = New System.Drawing.Point(41, 40)
        PkunitsLabel.Name = "PkunitsLabel"
        PkunitsLabel.Size = New System.Drawing.Size(45, 13)
        PkunitsLabel.TabIndex = 1
        PkunitsLabel.Text = "pkunits:"
        '
        'PropertyIDLabel
        '
        PropertyIDLabel.AutoSize = True
        PropertyIDLabel.Location = New System.Drawing.Point(41, 66)
        PropertyIDLabel.Name = "PropertyIDLabel"
        PropertyIDLabel.Size = New System.Drawing.Size(67, 13)
        PropertyIDLabel.TabIndex = 3
        PropertyIDLabel.Text = "Property ID:"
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
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(41, 118)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(64, 13)
        DescriptionLabel.TabIndex = 7
        DescriptionLabel.Text = "Description:"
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
        Unit_ContainLabel.Location = New System.Drawing.Point(41, 170)
        Unit_ContainLabel.Name = "Unit_ContainLabel"
        Unit_ContainLabel.Size = New System.Drawing.Size(70, 13)
        Unit_ContainLabel.TabIndex = 11
        Unit_ContainLabel.Text = "Unit Contain:"
        '
        'Unit_ClassLabel
        '
        Unit_ClassLabel.AutoSize = True
        Unit_ClassLabel.Location = New System.Drawing.Point(41, 196)
        Unit_ClassLabel.Name = "Unit_ClassLabel"
        Unit_ClassLabel.Size = New System.Drawing.Size(58, 13)
        Unit_ClassLabel.TabIndex = 13
        Unit_ClassLabel.Text = "Unit Class:"
        '
        'Unit_furnishedLabel
        '
        Unit_furnishedLabel.AutoSize = True
        Unit_furnishedLabel.Location = New System.Drawing.Point(41, 222)
        Unit_furnishedLabel.Name = "Unit_furnishedLabel"
        Unit_furnishedLabel.Size = New System.Drawing.Size(78, 13)
        Unit_furnishedLabel.TabIndex = 15
        Unit_furnishedLabel.Text = "Unit furnished:"
        '
        'Unit_bedroomLabel
        '
        Unit_bedroomLabel.AutoSize = True
        Unit_bedroomLabel.Location = New System.Drawing.Point(41, 248)
        Unit_bedroomLabel.Name = "Unit_bedroomLabel"
        Unit_bedroomLabel.Size = New System.Drawing.Size(75, 13)
        Unit_bedroomLabel.TabIndex = 17
        Unit_bedroomLabel.Text = "Unit bedroom:"
        '
        'Unit_BathroomLabel
        '
        Unit_BathroomLabel.AutoSize = True
        Unit_BathroomLabel.Location = New System.Drawing.Point(41, 274)
        Unit_BathroomLabel.Name = "Unit_BathroomLabel"
        Unit_BathroomLabel.Size = New System.Drawing.Size(79, 13)
        Unit_BathroomLabel.TabIndex = 19
        Unit_BathroomLabel.Text = "Unit Bathroom:"
        '
        'Unit_livingroomLabel
        '
        Unit_livingroomLabel.AutoSize = True
        Unit_livingroomLabel.Location = New System.Drawing.Point(44, 301)
        Unit_livingroomLabel.Name = "Unit_livingroomLabel"
        Unit_livingroomLabel.Size = New System.Drawing.Size(81, 13)
        Unit_livingroomLabel.TabIndex = 21
        Unit_livingroomLabel.Text = "Unit livingroom:"
        '
        'Unit_DenroomLabel
        '
        Unit_DenroomLabel.AutoSize = True
        Unit_DenroomLabel.Location = New System.Drawing.Point(44, 327)
        Unit_DenroomLabel.Name = "Unit_DenroomLabel"
        Unit_DenroomLabel.Size = New System.Drawing.Size(76, 13)
        Unit_DenroomLabel.TabIndex = 23
        Unit_DenroomLabel.Text = "Unit Denroom:"
        '
        'Unit_DenLabel
        '
        Unit_DenLabel.AutoSize = True
        Unit_DenLabel.Location = New System.Drawing.Point(44, 353)
        Unit_DenLabel.Name = "Unit_DenLabel"
        Unit_DenLabel.Size = New System.Drawing.Size(52, 13)
        Unit_DenLabel.TabIndex = 25
        Unit_DenLabel.Text = "Unit Den:"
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
        'KitchenLabel
        '
        KitchenLabel.AutoSize = True
        KitchenLabel.Location = New System.Drawing.Point(34, 57)
        KitchenLabel.Name = "KitchenLabel"
        KitchenLabel.Size = New System.Drawing.Size(46, 13)
        KitchenLabel.TabIndex = 29
        KitchenLabel.Text = "Kitchen:"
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
        'WindowcoverLabel
        '
        WindowcoverLabel.AutoSize = True
        WindowcoverLabel.Location = New System.Drawing.Point(34, 109)
        WindowcoverLabel.Name = "WindowcoverLabel"
        WindowcoverLabel.Size = New System.Drawing.Size(76, 13)
        WindowcoverLabel.TabIndex = 33
        WindowcoverLabel.Text = "Windowcover:"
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
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        TypeLabel.Location = New System.Drawing.Point(34, 161)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(35, 13)
        TypeLabel.TabIndex = 37
        TypeLabel.Text = "Type:"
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
        'WallsLabel
        '
        WallsLabel.AutoSize = True
        WallsLabel.Location = New System.Drawing.Point(34, 224)
        WallsLabel.Name = "WallsLabel"
        WallsLabel.Size = New System.Drawing.Size(36, 13)
        WallsLabel.TabIndex = 41
        WallsLabel.Text = "Walls:"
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
        'GarageLabel
        '
        GarageLabel.AutoSize = True
        GarageLabel.Location = New System.Drawing.Point(34, 302)
        GarageLabel.Name = "GarageLabel"
        GarageLabel.Size = New System.Drawing.Size(46, 13)
        GarageLabel.TabIndex = 47
        GarageLabel.Text = "Garage:"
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
        'StorageLabel
        '
        StorageLabel.AutoSize = True
        StorageLabel.Location = New System.Drawing.Point(34, 354)
        StorageLabel.Name = "StorageLabel"
        StorageLabel.Size = New System.Drawing.Size(49, 13)
        StorageLabel.TabIndex = 51
        StorageLabel.Text = "Storage:"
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
        'OrientationLabel
        '
        OrientationLabel.AutoSize = True
        OrientationLabel.Location = New System.Drawing.Point(21, 51)
        OrientationLabel.Name = "OrientationLabel"
        OrientationLabel.Size = New System.Drawing.Size(65, 13)
        OrientationLabel.TabIndex = 55
        OrientationLabel.Text = "Orientation:"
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
        'RoofLabel
        '
        RoofLabel.AutoSize = True
        RoofLabel.Location = New System.Drawing.Point(21, 103)
        RoofLabel.Name = "RoofLabel"
        RoofLabel.Size = New System.Drawing.Size(34, 13)
        RoofLabel.TabIndex = 59
        RoofLabel.Text = "Roof:"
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
        'ParkingLabel
        '
        ParkingLabel.AutoSize = True
        ParkingLabel.Location = New System.Drawing.Point(21, 155)
        ParkingLabel.Name = "ParkingLabel"
        ParkingLabel.Size = New System.Drawing.Size(46, 13)
        ParkingLabel.TabIndex = 63
        ParkingLabel.Text = "Parking:"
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
        'ConStructionLabel
        '
        ConStructionLabel.AutoSize = True
        ConStructionLabel.Location = New System.Drawing.Point(21, 261)
        ConStructionLabel.Name = "ConStructionLabel"
        ConStructionLabel.Size = New System.Drawing.Size(76, 13)
        ConStructionLabel.TabIndex = 71
        ConStructionLabel.Text = "Con Struction:"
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
        'StreetlightsLabel
        '
        StreetlightsLabel.AutoSize = True
        StreetlightsLabel.Location = New System.Drawing.Point(21, 313)
        StreetlightsLabel.Name = "StreetlightsLabel"
        StreetlightsLabel.Size = New System.Drawing.Size(66, 13)
        StreetlightsLabel.TabIndex = 75
        StreetlightsLabel.Text = "Streetlights:"
        '
        'SyvatiadbDataSet
        '
        Me.SyvatiadbDataSet.DataSetName = "syvatiadbDataSet"
        Me.SyvatiadbDataSet.EnforceConstraints = False
        Me.SyvatiadbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_unitsTableAdapter
        '
        Me.Tbl_unitsTableAdapter.ClearBeforeFill = True
        '
        'Tbl_unitsBindingNavigator
        '
        Me.Tbl_unitsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tbl_unitsBindingNavigator.BindingSource = Me.Tbl_unitsBindingSource
        Me.Tbl_unitsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Tbl_unitsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Tbl_unitsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Tbl_unitsBindingNavigatorSaveItem})
        Me.Tbl_unitsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Tbl_unitsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Tbl_unitsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Tbl_unitsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Tbl_unitsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Tbl_unitsBindingNavigator.Name = "Tbl_unitsBindingNavigator"
        Me.Tbl_unitsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Tbl_unitsBindingNavigator.Size = New System.Drawing.Size(1107, 25)
        Me.Tbl_unitsBindingNavigator.TabIndex = 0
        Me.Tbl_unitsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'Tbl_unitsBindingSource
        '
        Me.Tbl_unitsBindingSource.DataMember = "tbl_units"
        Me.Tbl_unitsBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Tbl_unitsBindingNavigatorSaveItem
        '
        Me.Tbl_unitsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tbl_unitsBindingNavigatorSaveItem.Image = CType(resources.GetObject("Tbl_unitsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Tbl_unitsBindingNavigatorSaveItem.Name = "Tbl_unitsBindingNavigatorSaveItem"
        Me.Tbl_unitsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Tbl_unitsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PkunitsTextBox
        '
        Me.PkunitsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "pkunits", True))
        Me.PkunitsTextBox.Location = New System.Drawing.Point(128, 37)
        Me.PkunitsTextBox.Name = "PkunitsTextBox"
        Me.PkunitsTextBox.Size = New System.Drawing.Size(247, 20)
        Me.PkunitsTextBox.TabIndex = 2
        '
        'PropertyIDTextBox
        '
        Me.PropertyIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "PropertyID", True))
        Me.PropertyIDTextBox.Location = New System.Drawing.Point(128, 63)
        Me.PropertyIDTextBox.Name = "PropertyIDTextBox"
        Me.PropertyIDTextBox.Size = New System.Drawing.Size(247, 20)
        Me.PropertyIDTextBox.TabIndex = 4
        '
        'Flat_NumberTextBox
        '
        Me.Flat_NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Flat_Number", True))
        Me.Flat_NumberTextBox.Location = New System.Drawing.Point(128, 89)
        Me.Flat_NumberTextBox.Name = "Flat_NumberTextBox"
        Me.Flat_NumberTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Flat_NumberTextBox.TabIndex = 6
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(128, 115)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(247, 20)
        Me.DescriptionTextBox.TabIndex = 8
        '
        'Unit_statusTextBox
        '
        Me.Unit_statusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_status", True))
        Me.Unit_statusTextBox.Location = New System.Drawing.Point(128, 141)
        Me.Unit_statusTextBox.Name = "Unit_statusTextBox"
        Me.Unit_statusTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_statusTextBox.TabIndex = 10
        '
        'Unit_ContainTextBox
        '
        Me.Unit_ContainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Contain", True))
        Me.Unit_ContainTextBox.Location = New System.Drawing.Point(128, 167)
        Me.Unit_ContainTextBox.Name = "Unit_ContainTextBox"
        Me.Unit_ContainTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_ContainTextBox.TabIndex = 12
        '
        'Unit_ClassTextBox
        '
        Me.Unit_ClassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Class", True))
        Me.Unit_ClassTextBox.Location = New System.Drawing.Point(128, 193)
        Me.Unit_ClassTextBox.Name = "Unit_ClassTextBox"
        Me.Unit_ClassTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_ClassTextBox.TabIndex = 14
        '
        'Unit_furnishedTextBox
        '
        Me.Unit_furnishedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_furnished", True))
        Me.Unit_furnishedTextBox.Location = New System.Drawing.Point(128, 219)
        Me.Unit_furnishedTextBox.Name = "Unit_furnishedTextBox"
        Me.Unit_furnishedTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_furnishedTextBox.TabIndex = 16
        '
        'Unit_bedroomTextBox
        '
        Me.Unit_bedroomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_bedroom", True))
        Me.Unit_bedroomTextBox.Location = New System.Drawing.Point(128, 245)
        Me.Unit_bedroomTextBox.Name = "Unit_bedroomTextBox"
        Me.Unit_bedroomTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_bedroomTextBox.TabIndex = 18
        '
        'Unit_BathroomTextBox
        '
        Me.Unit_BathroomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Bathroom", True))
        Me.Unit_BathroomTextBox.Location = New System.Drawing.Point(128, 271)
        Me.Unit_BathroomTextBox.Name = "Unit_BathroomTextBox"
        Me.Unit_BathroomTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_BathroomTextBox.TabIndex = 20
        '
        'Unit_livingroomTextBox
        '
        Me.Unit_livingroomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_livingroom", True))
        Me.Unit_livingroomTextBox.Location = New System.Drawing.Point(131, 298)
        Me.Unit_livingroomTextBox.Name = "Unit_livingroomTextBox"
        Me.Unit_livingroomTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_livingroomTextBox.TabIndex = 22
        '
        'Unit_DenroomTextBox
        '
        Me.Unit_DenroomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Denroom", True))
        Me.Unit_DenroomTextBox.Location = New System.Drawing.Point(131, 324)
        Me.Unit_DenroomTextBox.Name = "Unit_DenroomTextBox"
        Me.Unit_DenroomTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_DenroomTextBox.TabIndex = 24
        '
        'Unit_DenTextBox
        '
        Me.Unit_DenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Unit_Den", True))
        Me.Unit_DenTextBox.Location = New System.Drawing.Point(131, 350)
        Me.Unit_DenTextBox.Name = "Unit_DenTextBox"
        Me.Unit_DenTextBox.Size = New System.Drawing.Size(247, 20)
        Me.Unit_DenTextBox.TabIndex = 26
        '
        'StudyTextBox
        '
        Me.StudyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Study", True))
        Me.StudyTextBox.Location = New System.Drawing.Point(121, 28)
        Me.StudyTextBox.Name = "StudyTextBox"
        Me.StudyTextBox.Size = New System.Drawing.Size(193, 20)
        Me.StudyTextBox.TabIndex = 28
        '
        'KitchenTextBox
        '
        Me.KitchenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Kitchen", True))
        Me.KitchenTextBox.Location = New System.Drawing.Point(121, 54)
        Me.KitchenTextBox.Name = "KitchenTextBox"
        Me.KitchenTextBox.Size = New System.Drawing.Size(193, 20)
        Me.KitchenTextBox.TabIndex = 30
        '
        'FlooringTextBox
        '
        Me.FlooringTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Flooring", True))
        Me.FlooringTextBox.Location = New System.Drawing.Point(121, 80)
        Me.FlooringTextBox.Name = "FlooringTextBox"
        Me.FlooringTextBox.Size = New System.Drawing.Size(193, 20)
        Me.FlooringTextBox.TabIndex = 32
        '
        'WindowcoverTextBox
        '
        Me.WindowcoverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Windowcover", True))
        Me.WindowcoverTextBox.Location = New System.Drawing.Point(121, 106)
        Me.WindowcoverTextBox.Name = "WindowcoverTextBox"
        Me.WindowcoverTextBox.Size = New System.Drawing.Size(193, 20)
        Me.WindowcoverTextBox.TabIndex = 34
        '
        'GameRoomTextBox
        '
        Me.GameRoomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "GameRoom", True))
        Me.GameRoomTextBox.Location = New System.Drawing.Point(121, 132)
        Me.GameRoomTextBox.Name = "GameRoomTextBox"
        Me.GameRoomTextBox.Size = New System.Drawing.Size(193, 20)
        Me.GameRoomTextBox.TabIndex = 36
        '
        'TypeTextBox
        '
        Me.TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Type", True))
        Me.TypeTextBox.Location = New System.Drawing.Point(121, 158)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.Size = New System.Drawing.Size(193, 20)
        Me.TypeTextBox.TabIndex = 38
        '
        'Key_DepositTextBox
        '
        Me.Key_DepositTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Key_Deposit", True))
        Me.Key_DepositTextBox.Location = New System.Drawing.Point(121, 184)
        Me.Key_DepositTextBox.Name = "Key_DepositTextBox"
        Me.Key_DepositTextBox.Size = New System.Drawing.Size(193, 20)
        Me.Key_DepositTextBox.TabIndex = 40
        '
        'WallsTextBox
        '
        Me.WallsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Walls", True))
        Me.WallsTextBox.Location = New System.Drawing.Point(121, 221)
        Me.WallsTextBox.Name = "WallsTextBox"
        Me.WallsTextBox.Size = New System.Drawing.Size(193, 20)
        Me.WallsTextBox.TabIndex = 42
        '
        'CellingTextBox
        '
        Me.CellingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Celling", True))
        Me.CellingTextBox.Location = New System.Drawing.Point(121, 247)
        Me.CellingTextBox.Name = "CellingTextBox"
        Me.CellingTextBox.Size = New System.Drawing.Size(193, 20)
        Me.CellingTextBox.TabIndex = 44
        '
        'DoorsTextBox
        '
        Me.DoorsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Doors", True))
        Me.DoorsTextBox.Location = New System.Drawing.Point(121, 273)
        Me.DoorsTextBox.Name = "DoorsTextBox"
        Me.DoorsTextBox.Size = New System.Drawing.Size(193, 20)
        Me.DoorsTextBox.TabIndex = 46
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
        'StorageTextBox
        '
        Me.StorageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Storage", True))
        Me.StorageTextBox.Location = New System.Drawing.Point(121, 351)
        Me.StorageTextBox.Name = "StorageTextBox"
        Me.StorageTextBox.Size = New System.Drawing.Size(193, 20)
        Me.StorageTextBox.TabIndex = 52
        '
        'YardTextBox
        '
        Me.YardTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Yard", True))
        Me.YardTextBox.Location = New System.Drawing.Point(108, 22)
        Me.YardTextBox.Name = "YardTextBox"
        Me.YardTextBox.Size = New System.Drawing.Size(219, 20)
        Me.YardTextBox.TabIndex = 54
        '
        'OrientationTextBox
        '
        Me.OrientationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Orientation", True))
        Me.OrientationTextBox.Location = New System.Drawing.Point(108, 48)
        Me.OrientationTextBox.Name = "OrientationTextBox"
        Me.OrientationTextBox.Size = New System.Drawing.Size(219, 20)
        Me.OrientationTextBox.TabIndex = 56
        '
        'GrassTextBox
        '
        Me.GrassTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Grass", True))
        Me.GrassTextBox.Location = New System.Drawing.Point(108, 74)
        Me.GrassTextBox.Name = "GrassTextBox"
        Me.GrassTextBox.Size = New System.Drawing.Size(219, 20)
        Me.GrassTextBox.TabIndex = 58
        '
        'RoofTextBox
        '
        Me.RoofTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Roof", True))
        Me.RoofTextBox.Location = New System.Drawing.Point(108, 100)
        Me.RoofTextBox.Name = "RoofTextBox"
        Me.RoofTextBox.Size = New System.Drawing.Size(219, 20)
        Me.RoofTextBox.TabIndex = 60
        '
        'WindowsTextBox
        '
        Me.WindowsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Windows", True))
        Me.WindowsTextBox.Location = New System.Drawing.Point(108, 126)
        Me.WindowsTextBox.Name = "WindowsTextBox"
        Me.WindowsTextBox.Size = New System.Drawing.Size(219, 20)
        Me.WindowsTextBox.TabIndex = 62
        '
        'ParkingTextBox
        '
        Me.ParkingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Parking", True))
        Me.ParkingTextBox.Location = New System.Drawing.Point(108, 152)
        Me.ParkingTextBox.Name = "ParkingTextBox"
        Me.ParkingTextBox.Size = New System.Drawing.Size(219, 20)
        Me.ParkingTextBox.TabIndex = 64
        '
        'SecurityTextBox
        '
        Me.SecurityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Security", True))
        Me.SecurityTextBox.Location = New System.Drawing.Point(108, 180)
        Me.SecurityTextBox.Name = "SecurityTextBox"
        Me.SecurityTextBox.Size = New System.Drawing.Size(219, 20)
        Me.SecurityTextBox.TabIndex = 66
        '
        'TreesTextBox
        '
        Me.TreesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Trees", True))
        Me.TreesTextBox.Location = New System.Drawing.Point(108, 206)
        Me.TreesTextBox.Name = "TreesTextBox"
        Me.TreesTextBox.Size = New System.Drawing.Size(219, 20)
        Me.TreesTextBox.TabIndex = 68
        '
        'Yard_SizeTextBox
        '
        Me.Yard_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Yard_Size", True))
        Me.Yard_SizeTextBox.Location = New System.Drawing.Point(108, 232)
        Me.Yard_SizeTextBox.Name = "Yard_SizeTextBox"
        Me.Yard_SizeTextBox.Size = New System.Drawing.Size(219, 20)
        Me.Yard_SizeTextBox.TabIndex = 70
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
        'StreetlightsTextBox
        '
        Me.StreetlightsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_unitsBindingSource, "Streetlights", True))
        Me.StreetlightsTextBox.Location = New System.Drawing.Point(108, 310)
        Me.StreetlightsTextBox.Name = "StreetlightsTextBox"
        Me.StreetlightsTextBox.Size = New System.Drawing.Size(219, 20)
        Me.StreetlightsTextBox.TabIndex = 76
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(30, 86)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(534, 485)
        Me.TabControl1.TabIndex = 77
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Flat_NumberLabel)
        Me.TabPage1.Controls.Add(Unit_livingroomLabel)
        Me.TabPage1.Controls.Add(PkunitsLabel)
        Me.TabPage1.Controls.Add(Me.Unit_livingroomTextBox)
        Me.TabPage1.Controls.Add(Me.Unit_BathroomTextBox)
        Me.TabPage1.Controls.Add(Unit_DenroomLabel)
        Me.TabPage1.Controls.Add(Me.Unit_DenroomTextBox)
        Me.TabPage1.Controls.Add(Me.PkunitsTextBox)
        Me.TabPage1.Controls.Add(Unit_DenLabel)
        Me.TabPage1.Controls.Add(Unit_BathroomLabel)
        Me.TabPage1.Controls.Add(Me.Unit_DenTextBox)
        Me.TabPage1.Controls.Add(PropertyIDLabel)
        Me.TabPage1.Controls.Add(Me.Unit_bedroomTextBox)
        Me.TabPage1.Controls.Add(Me.PropertyIDTextBox)
        Me.TabPage1.Controls.Add(Unit_bedroomLabel)
        Me.TabPage1.Controls.Add(Me.Unit_furnishedTextBox)
        Me.TabPage1.Controls.Add(Me.Flat_NumberTextBox)
        Me.TabPage1.Controls.Add(Unit_furnishedLabel)
        Me.TabPage1.Controls.Add(DescriptionLabel)
        Me.TabPage1.Controls.Add(Me.Unit_ClassTextBox)
        Me.TabPage1.Controls.Add(Me.DescriptionTextBox)
        Me.TabPage1.Controls.Add(Unit_ClassLabel)
        Me.TabPage1.Controls.Add(Unit_statusLabel)
        Me.TabPage1.Controls.Add(Me.Unit_ContainTextBox)
        Me.TabPage1.Controls.Add(Me.Unit_statusTextBox)
        Me.TabPage1.Controls.Add(Unit_ContainLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(526, 459)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(KitchenLabel)
        Me.TabPage2.Controls.Add(WallsLabel)
        Me.TabPage2.Controls.Add(StudyLabel)
        Me.TabPage2.Controls.Add(Me.WallsTextBox)
        Me.TabPage2.Controls.Add(Me.Key_DepositTextBox)
        Me.TabPage2.Controls.Add(CellingLabel)
        Me.TabPage2.Controls.Add(Me.CellingTextBox)
        Me.TabPage2.Controls.Add(Me.StudyTextBox)
        Me.TabPage2.Controls.Add(DoorsLabel)
        Me.TabPage2.Controls.Add(Key_DepositLabel)
        Me.TabPage2.Controls.Add(Me.DoorsTextBox)
        Me.TabPage2.Controls.Add(Me.TypeTextBox)
        Me.TabPage2.Controls.Add(GarageLabel)
        Me.TabPage2.Controls.Add(Me.KitchenTextBox)
        Me.TabPage2.Controls.Add(Me.GarageTextBox)
        Me.TabPage2.Controls.Add(TypeLabel)
        Me.TabPage2.Controls.Add(FencingLabel)
        Me.TabPage2.Controls.Add(FlooringLabel)
        Me.TabPage2.Controls.Add(Me.FencingTextBox)
        Me.TabPage2.Controls.Add(Me.GameRoomTextBox)
        Me.TabPage2.Controls.Add(StorageLabel)
        Me.TabPage2.Controls.Add(Me.FlooringTextBox)
        Me.TabPage2.Controls.Add(Me.StorageTextBox)
        Me.TabPage2.Controls.Add(GameRoomLabel)
        Me.TabPage2.Controls.Add(WindowcoverLabel)
        Me.TabPage2.Controls.Add(Me.WindowcoverTextBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(526, 459)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Internal"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(OrientationLabel)
        Me.TabPage3.Controls.Add(SecurityLabel)
        Me.TabPage3.Controls.Add(Me.SecurityTextBox)
        Me.TabPage3.Controls.Add(YardLabel)
        Me.TabPage3.Controls.Add(TreesLabel)
        Me.TabPage3.Controls.Add(Me.ParkingTextBox)
        Me.TabPage3.Controls.Add(Me.TreesTextBox)
        Me.TabPage3.Controls.Add(Me.YardTextBox)
        Me.TabPage3.Controls.Add(Yard_SizeLabel)
        Me.TabPage3.Controls.Add(ParkingLabel)
        Me.TabPage3.Controls.Add(Me.Yard_SizeTextBox)
        Me.TabPage3.Controls.Add(Me.WindowsTextBox)
        Me.TabPage3.Controls.Add(ConStructionLabel)
        Me.TabPage3.Controls.Add(Me.OrientationTextBox)
        Me.TabPage3.Controls.Add(Me.ConStructionTextBox)
        Me.TabPage3.Controls.Add(WindowsLabel)
        Me.TabPage3.Controls.Add(SidewalksLabel)
        Me.TabPage3.Controls.Add(GrassLabel)
        Me.TabPage3.Controls.Add(Me.SidewalksTextBox)
        Me.TabPage3.Controls.Add(Me.RoofTextBox)
        Me.TabPage3.Controls.Add(StreetlightsLabel)
        Me.TabPage3.Controls.Add(Me.GrassTextBox)
        Me.TabPage3.Controls.Add(Me.StreetlightsTextBox)
        Me.TabPage3.Controls.Add(RoofLabel)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(526, 459)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "External"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_contractTableAdapter = Nothing
        Me.TableAdapterManager.tbl_sec_usersTableAdapter = Nothing
        Me.TableAdapterManager.tbl_unitsTableAdapter = Me.Tbl_unitsTableAdapter
        Me.TableAdapterManager.tblbuildingsTableAdapter = Nothing
        Me.TableAdapterManager.tblcompanyinfoTableAdapter = Nothing
        Me.TableAdapterManager.tblfile_fileTableAdapter = Nothing
        Me.TableAdapterManager.tblfile_imgTableAdapter = Nothing
        Me.TableAdapterManager.tbllookupTableAdapter = Nothing
        Me.TableAdapterManager.tbltenantsTableAdapter = Nothing
        Me.TableAdapterManager.tblttpTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FillBy1ToolStrip
        '
        Me.FillBy1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PkunitsToolStripLabel, Me.PkunitsToolStripTextBox, Me.FillBy1ToolStripButton})
        Me.FillBy1ToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillBy1ToolStrip.Name = "FillBy1ToolStrip"
        Me.FillBy1ToolStrip.Size = New System.Drawing.Size(1107, 25)
        Me.FillBy1ToolStrip.TabIndex = 78
        Me.FillBy1ToolStrip.Text = "FillBy1ToolStrip"
        '
        'PkunitsToolStripLabel
        '
        Me.PkunitsToolStripLabel.Name = "PkunitsToolStripLabel"
        Me.PkunitsToolStripLabel.Size = New System.Drawing.Size(49, 22)
        Me.PkunitsToolStripLabel.Text = "pkunits:"
        '
        'PkunitsToolStripTextBox
        '
        Me.PkunitsToolStripTextBox.Name = "PkunitsToolStripTextBox"
        Me.PkunitsToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillBy1ToolStripButton
        '
        Me.FillBy1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillBy1ToolStripButton.Name = "FillBy1ToolStripButton"
        Me.FillBy1ToolStripButton.Size = New System.Drawing.Size(45, 22)
        Me.FillBy1ToolStripButton.Text = "FillBy1"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Location = New System.Drawing.Point(588, 108)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(519, 453)
        Me.TabControl2.TabIndex = 79
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(511, 427)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Images"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.Tblfile_fileDataGridView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(511, 427)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "files"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Tblfile_fileDataGridView
        '
        Me.Tblfile_fileDataGridView.AutoGenerateColumns = False
        Me.Tblfile_fileDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tblfile_fileDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Tblfile_fileDataGridView.DataSource = Me.Tblfile_fileBindingSource
        Me.Tblfile_fileDataGridView.Location = New System.Drawing.Point(15, 45)
        Me.Tblfile_fileDataGridView.Name = "Tblfile_fileDataGridView"
        Me.Tblfile_fileDataGridView.Size = New System.Drawing.Size(488, 307)
        Me.Tblfile_fileDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "pk_files"
        Me.DataGridViewTextBoxColumn1.HeaderText = "pk_files"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "file_type"
        Me.DataGridViewTextBoxColumn2.HeaderText = "file_type"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fk2unit"
        Me.DataGridViewTextBoxColumn3.HeaderText = "fk2unit"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "location"
        Me.DataGridViewTextBoxColumn5.HeaderText = "location"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "file_kind"
        Me.DataGridViewTextBoxColumn6.HeaderText = "file_kind"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "fk2key"
        Me.DataGridViewTextBoxColumn7.HeaderText = "fk2key"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Tblfile_fileBindingSource
        '
        Me.Tblfile_fileBindingSource.DataMember = "tblfile_file"
        Me.Tblfile_fileBindingSource.DataSource = Me.SyvatiadbDataSet
        '
        'Tblfile_fileTableAdapter
        '
        Me.Tblfile_fileTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(45, 614)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(291, 23)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "Add New Contract"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frm_Units
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1107, 750)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.FillBy1ToolStrip)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Tbl_unitsBindingNavigator)
        Me.Name = "frm_Units"
        Me.Text = "frm_Units"
        CType(Me.SyvatiadbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_unitsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tbl_unitsBindingNavigator.ResumeLayout(False)
        Me.Tbl_unitsBindingNavigator.PerformLayout()
        CType(Me.Tbl_unitsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.FillBy1ToolStrip.ResumeLayout(False)
        Me.FillBy1ToolStrip.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.Tblfile_fileDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tblfile_fileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyvatiadbDataSet As syvatia.syvatiadbDataSet
    Friend WithEvents Tbl_unitsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_unitsTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tbl_unitsTableAdapter
    Friend WithEvents TableAdapterManager As syvatia.syvatiadbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tbl_unitsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tbl_unitsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PkunitsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PropertyIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Flat_NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_statusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_ContainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_ClassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_furnishedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_bedroomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_BathroomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_livingroomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_DenroomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_DenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StudyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KitchenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FlooringTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WindowcoverTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GameRoomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Key_DepositTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WallsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CellingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DoorsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GarageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FencingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StorageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrientationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GrassTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RoofTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WindowsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParkingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecurityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TreesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Yard_SizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConStructionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SidewalksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StreetlightsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents FillBy1ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents PkunitsToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PkunitsToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillBy1ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Tblfile_fileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tblfile_fileTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tblfile_fileTableAdapter
    Friend WithEvents Tblfile_fileDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
