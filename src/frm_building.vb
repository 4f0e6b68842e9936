<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_building
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly. Because they are
    ''' WithEvents, assigning a new control to a field moves every Handles-clause handler in this
    ''' class from the old instance to the new one.
    ''' </summary>
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A BindingNavigator moves through, adds to and deletes from whatever is set as its
    ''' BindingSource. Its position box and count label refresh when that source's Position or list
    ''' changes, so it needs no code of its own to stay in step.
    ''' </summary>
    Friend WithEvents BindingNavigator4 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton28 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A BindingSource keeps one current position over its data. Every control bound through it
    ''' shows the row at that position, so moving it from any control or code moves all of them at
    ''' once.
    ''' </summary>
    Friend WithEvents TbltenantsBindingSourceAll As System.Windows.Forms.BindingSource
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TblttpBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The type comes from the dataset's TableAdapters namespace. In that pattern, rows edited
    ''' through a bound BindingSource stay only in the in-memory DataTable until the adapter's
    ''' Update is called with them.
    ''' </summary>
    Friend WithEvents TblttpTableAdapter As syvatia.syvatiadbDataSetTableAdapters.tblttpTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' Controls on a TabPage that has not yet been shown may have no window handle. Their data
    ''' bindings may not read or push values until the page is first displayed, so bound controls on
    ''' an unselected page can hold stale values when read from code.
    ''' </summary>
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView2 As NewRowDataGridView
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' A DataRepeater clones the controls on its ItemTemplate once for each item in its data
    ''' source. If PictureBox1 sits on that template, this field refers to the template, not to the
    ''' copy shown in any one row, so per-row changes have to go through the repeater's item events.
    ''' </summary>
    Friend WithEvents DataRepeater1 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PkfilesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Clicks on a link column's cells are raised by the owning DataGridView as CellContentClick,
    ''' not by the column. Any handler for these links has to sit on the grid and check the column
    ''' index.
    ''' </summary>
    Friend WithEvents AddressDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewLinkColumn
    ''' <summary>
    ''' The columns ending in 1 are separate objects from the same-named columns without the suffix.
    ''' A DataGridViewColumn can belong to only one grid at a time, and adding it to a second grid
    ''' throws, so each grid needs its own set.
    ''' </summary>
    Friend WithEvents FiletypeDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fk2unitDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilekindDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fk2keyDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents FiletypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fk2unitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilekindDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fk2keyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents DataRepeater2 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As NewRowDataGridView
    Friend WithEvents DataGridViewLinkColumn1 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TabControl6 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents DataRepeater3 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents DataGridView4 As NewRowDataGridView
    Friend WithEvents DataGridViewLinkColumn2 As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit_statusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents PKTTPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FK2ContractsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DuedateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymnetvalueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a separate BindingSource. A ComboBox such as FK2insurance_lookComboBox, given its
    ''' own source as DataSource, keeps its list position apart from the record source. If its list
    ''' and its bound value shared one source, picking an item would move the current record instead
    ''' of changing a field.
    ''' </summary>
    Friend WithEvents Lookupinsurance As System.Windows.Forms.BindingSource
    Friend WithEvents FK2insurance_lookComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Remarks_ContractTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Remark_TenantTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_RemarksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents AutorenewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Unit_typeComboBox As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' These fields are Public on a Public class, so any code holding a reference to the form can
    ''' read or change them. Their values are not kept by this form alone. String fields start as
    ''' Nothing rather than holding text, and Integer fields start at 0, until something assigns
    ''' them.
    ''' </summary>
    Public form_status As String
    ''' <summary>
    ''' As value types these can never hold Nothing. A 0 that was set on purpose cannot be told
    ''' apart from one that was never assigned.
    ''' </summary>
    Public combostatus As Integer
    Public stopflag As Integer
    ''' <summary>
    ''' Declared without a size, this array is Nothing until it is assigned or sized with ReDim.
    ''' Reading its Length or any element before that throws a NullReferenceException. ReDim without
    ''' Preserve discards any values already stored.
    ''' </summary>
    Public payment_cell() As Integer
    ''' <summary>
    ''' Both are public, so any other code can overwrite a value captured here before the old and
    ''' new values are compared.
    ''' </summary>
    Public oldvalue As String
    Public newvalue As String
    ''' <summary>
    ''' It starts at 0, which is also the first valid BindingSource position or grid row index. An
    ''' unassigned value therefore reads as the first item, not as "no location".
    ''' </summary>
    Public currentlocation As Integer
    ''' <summary>
    ''' These String fields are independent of one another. For example, setting addnewunit leaves
    ''' addnewunit_tab unchanged, so code that needs the two to agree must assign both.
    ''' </summary>
    Public addnewunit_tab As String
    Public addnewcontract_tab As String
    Public editttp As Integer
    Public addnewunit As String
    Public addnewcontract As String
    Public addnewbuilding As String
    ''' <summary>
    ''' These two are Private, so only code in this class, across all of its partial files, can read
    ''' or set them. Like the public String fields, they start as Nothing until first assigned.
    ''' </summary>
    Private ComboBoxoldvalue As String
    ''' <summary>
    ''' Being Private, these cannot be reset from outside the class. A value stored here stays until
    ''' code in this class overwrites it.
    ''' </summary>
    Private Statusoldvalue As String

End Class
