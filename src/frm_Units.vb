Imports Telerik.WinControls


Public Class frm_Units
    Public Units_filter As Integer
    Public form_status As String

    ''' <summary>Before a save: each bound control's value goes to its row, as on .NET (MonoBindings).</summary>
    Public Shadows Function Validate() As Boolean
        WriteValues(Me)
        Return True
    End Function

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        FixBindings(Me)
        MyBase.OnLoad(e)
    End Sub

    Private Sub Tbl_unitsBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Tbl_unitsBindingNavigatorSaveItem.Click

        ' Validate and EndEdit push the focused box's pending edit into the row; without them the
        ' last typed value is not saved.
        Me.Validate()
        Me.Tbl_unitsBindingSource.EndEdit()
        ' Only the tbl_units adapter is set on the manager, so only unit rows are written.
        Me.TableAdapterManager.UpdateAll(Me.SyvatiadbDataSet)

    End Sub

    Private Sub frm_Units_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Mono sizes a toolbar text box to its text: empty, the key box would have no width.
        Me.PkunitsToolStripTextBox.TextBox.MinimumSize = New Size(100, 0)
        Me.Tblfile_fileTableAdapter.Fill(Me.SyvatiadbDataSet.tblfile_file)
        ' Units_filter must be set before Load; unset, it is 0.
        Me.Tbl_unitsTableAdapter.FillBy1(Me.SyvatiadbDataSet.tbl_units, Me.Units_filter)

    End Sub

    Private Sub FillBy1ToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillBy1ToolStripButton.Click
        Try
            ' CInt throws on empty or non-numeric text, and the catch shows that message.
            ' The unit's files are filtered on Units_filter: it takes the key typed.
            Units_filter = CInt(PkunitsToolStripTextBox.Text)
            Me.Tbl_unitsTableAdapter.FillBy1(Me.SyvatiadbDataSet.tbl_units, Units_filter)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub frm_Units_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        form_status = "shown"

    End Sub

    Private Sub Tbl_unitsBindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles Tbl_unitsBindingSource.CurrentChanged
        Me.Tblfile_fileBindingSource.Filter = "fk2key=" & Units_filter & " and file_type ='files' and file_kind='units'"
        Me.Tblfile_fileTableAdapter.Fill(Me.SyvatiadbDataSet.tblfile_file)

    End Sub

    ''' <summary>
    ''' Opens the building screen on the unit shown, as the main window does for the unit picked in
    ''' its tree, and starts a new contract there with that screen's Button5, on its Units tab (an
    ''' open building screen is closed first: a contract started there left that tab disabled).
    ''' With no unit shown there is no contract to start.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim unit = frm_masterv1.TreeView1.Nodes.Find(PkunitsTextBox.Text, True).FirstOrDefault(Function(node) node.Tag = "unit")
        If unit Is Nothing Then Exit Sub
        frm_building.Close()
        frm_masterv1.TreeView1.SelectedNode = unit
        frm_masterv1.BuildingsToolStripMenuItem.PerformClick()
        frm_building.TabControl1.SelectedTab = frm_building.TabPage2
        frm_building.Button5.PerformClick()
    End Sub
End Class
