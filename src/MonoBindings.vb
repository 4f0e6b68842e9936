''' <summary>
''' Where Mono's Windows Forms differ from .NET's in what the forms rely on:
''' - Binding drops the formattingEnabled argument of its constructors, so a value that a control
'''   can't show (a DBNull date in a DateTimePicker) throws where .NET passes over it;
''' - BindingSource.AddNew leaves Position on the row it was on, where .NET moves to the new row;
''' - Validate does nothing and EndEdit writes no control's value to the row, where .NET's EndEdit
'''   writes the values of all the controls bound to it;
''' - a ComboBox bound by SelectedValue selects the item at its list's position when the list
'''   changes, where the row may hold another value or none, and keeps the text of an item once
'''   its list is refilled (none selected then);
''' - a ComboBox given a DataSource has no item selected once its list is refilled (it follows the
'''   list's position before it takes the new items), where .NET's selects the item at the list's
'''   position;
''' - a Binding puts nothing in its control when its list is empty (the control keeps the last
'''   row's value), where .NET's puts a null value in (the control shows nothing);
''' - a ComboBox keeps the text that the code gave it (e.g. "") when the item picked from its list
'''   is the one selected already, where .NET shows the item picked (and raises TextChanged);
''' - a DataGridView loses count of its rows when its list is refilled while it holds a new row
'''   (AllowUserToAddRows), and that new row is a blank row in the list, which a save would keep;
''' - a Binding can't parse an empty text into a number or date column, where .NET's gives DBNull
'''   (formatting enabled): a form holding such a box isn't closed, as its validation fails;
''' - a PictureBox's ImageLocation with backslashes (.\fil_img\a.png) is no path to Mono's, and its
'''   load in the background fails when the address is given again before it is done (a refill);
''' - a DateTimePicker with a check box is left unchecked when its Value is set, where .NET's is
'''   checked once it shows a date;
''' - a CurrencyManager puts a change of its current row into the controls only while the row is
'''   being edited, where .NET's does also after its EndEdit;
''' - TreeNodeCollection.Clear collapses each expanded node that it removes (AfterCollapse) and
'''   selects the node after a selected one that it removes (AfterSelect);
''' - a DataGridView's step from an item being added onto its new row cancels that item (its
'''   CurrencyManager's position can't pass the list's end, so the item's edit was never ended);
''' - a BindingSource raises CurrentChanged after a reset (a refill) only when its list has rows,
'''   where .NET's raises it also when the list is left empty (no row is current then);
''' - a DateTimePicker takes its time of day from a fine clock, so pickers made together hold
'''   times apart, where .NET's coarse clock gives them one; a date picked keeps that time;
''' - a Binding writes its control's value when the cursor leaves the control, also a value not
'''   changed (a date picker's own date), where .NET's writes only a changed one;
''' - a form's bindings are bound, and put their rows' values in, only as the form is shown, where
'''   .NET's are bound once it is made: a value the code gave a bound control before is lost;
''' - a DataGridView's new row has no value until its item is committed, where .NET's shows the
'''   item it holds (its key -1), and the row moves the cursor off and back as it takes the item
'''   or drops it, adding more items, and a move to another cell of the new row cancels its item;
''' - a DateTimePicker's check box ticked by the user raises no ValueChanged, where .NET's does.
''' A form calls FixBindings before its Load (and FormatBindings as it is made, where its rows are
''' given before it is shown), and WriteValues from its Validate. (An exception that
''' a handler leaves, on which Mono's default ends the program, is shown by the program's start:
''' My Project/ApplicationEvents.vb.)
''' </summary>
Friend Module MonoBindings
    ''' <summary>
    ''' Gives the bindings of the control and of every control in it the FormattingEnabled that the
    ''' designer asked for (an empty text is the column's null), makes their binding sources move to
    ''' a row that AddNew adds, makes combo boxes bound by SelectedValue show their row's value after
    ''' their list changes, makes a pick from a combo box's list show the item picked and a combo box
    ''' select the item at its list's position after the list changes, makes bound controls show
    ''' nothing when their list is empty (their binding sources raise CurrentChanged when a refill
    ''' empties it), and binds its grids again after a refill; a picture box's (also in a
    ''' DataRepeater's item) address is given with this system's separator (and not written back),
    ''' its image loaded at once; a form's date pickers hold one time.
    ''' </summary>
    Friend Sub FixBindings(ByVal control As Control)
        If TypeOf control Is Form Then madeAt = Now
        If TypeOf control Is DateTimePicker Then ReadOneTick(control)
        For Each b As Binding In control.DataBindings
            b.FormattingEnabled = True
            AddHandler b.Parse, AddressOf EmptyIsNull
            If b.PropertyName = "ImageLocation" Then ShowPicture(b)
            Dim source = TryCast(b.DataSource, BindingSource)
            If source IsNot Nothing Then
                RemoveHandler source.ListChanged, AddressOf FollowNewRow
                AddHandler source.ListChanged, AddressOf FollowNewRow
                RemoveHandler source.ListChanged, AddressOf RaiseCurrentChanged
                AddHandler source.ListChanged, AddressOf RaiseCurrentChanged
                ShowItemChange(source, b)
            End If
            If TypeOf control Is ComboBox AndAlso b.PropertyName = "SelectedValue" Then ShowRowValue(control, b)
            WriteWhenChanged(b)
            AddHandler b.BindingManagerBase.PositionChanged, Sub() If b.BindingManagerBase.Count = 0 Then ShowNothing(b)
            If TypeOf control Is DateTimePicker AndAlso b.PropertyName = "Value" Then AddHandler b.BindingComplete, AddressOf CheckShownDate
        Next
        If TypeOf control Is ComboBox Then
            RemoveHandler CType(control, ComboBox).SelectionChangeCommitted, AddressOf ShowPick
            AddHandler CType(control, ComboBox).SelectionChangeCommitted, AddressOf ShowPick
            If CType(control, ComboBox).DataSource IsNot Nothing Then FollowPosition(control)
        End If
        If TypeOf control Is DataGridView AndAlso Not TypeOf control Is NewRowDataGridView Then RebindOnReset(control)
        If TypeOf control Is Microsoft.VisualBasic.PowerPacks.DataRepeater Then
            RemoveHandler CType(control, Microsoft.VisualBasic.PowerPacks.DataRepeater).ItemCloned, AddressOf ShowPictures
            AddHandler CType(control, Microsoft.VisualBasic.PowerPacks.DataRepeater).ItemCloned, AddressOf ShowPictures
        End If
        For Each child As Control In control.Controls
            FixBindings(child)
        Next
    End Sub

    ''' <summary>
    ''' Before the bindings of the control and of every control in it are bound (as its form is
    ''' made): gives them the FormattingEnabled that the designer asked for, follows which values
    ''' change, and keeps a text that the code gave a bound box before, as .NET's form, bound once it
    ''' is made, shows it (Mono's puts the row's value in over it). FixBindings does the rest.
    ''' </summary>
    Friend Sub FormatBindings(ByVal control As Control)
        For Each b As Binding In control.DataBindings
            b.FormattingEnabled = True
            WriteWhenChanged(b)
            Dim given = control.Text
            If b.PropertyName = "Text" AndAlso given <> "" Then
                Dim keep As BindingCompleteEventHandler = Nothing
                keep = Sub(sender As Object, e As BindingCompleteEventArgs)
                           RemoveHandler b.BindingComplete, keep
                           control.Text = given
                       End Sub
                AddHandler b.BindingComplete, keep
            End If
        Next
        For Each child As Control In control.Controls
            FormatBindings(child)
        Next
    End Sub

    ''' <summary>A change of the current row is shown by the control, also once its edit has ended.</summary>
    Private Sub ShowItemChange(ByVal source As BindingSource, ByVal b As Binding)
        AddHandler source.ListChanged,
            Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                If e.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged AndAlso e.NewIndex = source.Position Then b.ReadValue()
            End Sub
    End Sub

    ''' <summary>
    ''' After its list changes (a Fill, a filter), the combo box shows its row's value again, and
    ''' nothing when the row holds none (its text too, once the value has been put in).
    ''' </summary>
    Private Sub ShowRowValue(ByVal combo As ComboBox, ByVal b As Binding)
        Dim list = TryCast(combo.DataSource, BindingSource)
        If list IsNot Nothing Then AddHandler list.ListChanged, Sub() b.ReadValue()
        AddHandler b.BindingComplete,
            Sub(sender As Object, e As BindingCompleteEventArgs)
                If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso combo.SelectedIndex = -1 Then combo.Text = ""
            End Sub
    End Sub

    Private madeAt As Date

    ''' <summary>
    ''' The picker holds the time that its form's pickers share, as .NET's made together do: two
    ''' dates picked then lie whole days apart. Set without ValueChanged, which the forms take for
    ''' a user's pick.
    ''' </summary>
    Private Sub ReadOneTick(ByVal picker As DateTimePicker)
        GetType(DateTimePicker).GetField("date_value", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(picker, madeAt)
    End Sub

    ''' <summary>After its list changes, the combo box selects the item at the list's position, as .NET's.</summary>
    Private Sub FollowPosition(ByVal combo As ComboBox)
        Dim manager As CurrencyManager = combo.BindingContext(combo.DataSource)
        AddHandler manager.ItemChanged, Sub(sender As Object, e As ItemChangedEventArgs) If e.Index = -1 Then combo.SelectedIndex = manager.Position
    End Sub

    ''' <summary>
    ''' With its list empty, the control shows nothing, as .NET's Binding puts a null value in then
    ''' (DBNull in an Object property; a value the control refuses is passed over).
    ''' </summary>
    Private Sub ShowNothing(ByVal b As Binding)
        Dim value = System.ComponentModel.TypeDescriptor.GetProperties(b.Control)(b.PropertyName)
        Try
            value.SetValue(b.Control, If(value.PropertyType Is GetType(Object), DBNull.Value, Nothing))
        Catch ex As ArgumentException
        End Try
    End Sub

    ''' <summary>
    ''' A pick from the list shows the item picked, also the one that was selected already, and is
    ''' written by the next save (Mono raises no TextChanged for it).
    ''' </summary>
    Private Sub ShowPick(ByVal sender As Object, ByVal e As EventArgs)
        Dim combo As ComboBox = sender
        If combo.SelectedIndex >= 0 Then combo.Text = combo.GetItemText(combo.SelectedItem)
        For Each b As Binding In combo.DataBindings
            b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation
        Next
    End Sub

    Private ReadOnly followed As New HashSet(Of Binding)

    ''' <summary>
    ''' A control's value is written only once it has changed since the row's value was put in, as
    ''' .NET's Validate does: a date picker that can't show an empty date keeps one of its own. Till
    ''' then its binding writes nothing (DataSourceUpdateMode Never), also when the cursor leaves the
    ''' control, where Mono's wrote it. A row's value that the control can't show (an empty date)
    ''' leaves a change made before in place. A binding is followed once (frm_ttp_edit's are
    ''' followed as its form is made, and again before its Load).
    ''' </summary>
    Private Sub WriteWhenChanged(ByVal b As Binding)
        Dim value = System.ComponentModel.TypeDescriptor.GetProperties(b.Control)(b.PropertyName)
        If value Is Nothing OrElse Not value.SupportsChangeEvents OrElse Not followed.Add(b) Then Exit Sub
        b.DataSourceUpdateMode = DataSourceUpdateMode.Never
        value.AddValueChanged(b.Control, Sub() b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation)
        AddHandler b.BindingComplete,
            Sub(sender As Object, e As BindingCompleteEventArgs)
                If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso e.Exception Is Nothing Then b.DataSourceUpdateMode = DataSourceUpdateMode.Never
            End Sub
    End Sub

    ''' <summary>A date picker with a check box is checked once it shows its row's date, as .NET's.</summary>
    Private Sub CheckShownDate(ByVal sender As Object, ByVal e As BindingCompleteEventArgs)
        Dim picker As DateTimePicker = e.Binding.Control
        If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate AndAlso e.Exception Is Nothing AndAlso picker.ShowCheckBox Then picker.Checked = True
    End Sub

    Private ReadOnly rebinding As New HashSet(Of DataGridView)

    ''' <summary>After its list is reset (a Fill), the grid is bound again to show the rows it now has.</summary>
    Private Sub RebindOnReset(ByVal grid As DataGridView)
        Dim source = TryCast(grid.DataSource, BindingSource)
        If source Is Nothing Then Exit Sub
        AddHandler source.ListChanged,
            Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                If e.ListChangedType <> System.ComponentModel.ListChangedType.Reset OrElse Not grid.IsHandleCreated OrElse Not rebinding.Add(grid) Then Exit Sub
                grid.BeginInvoke(New MethodInvoker(
                    Sub()
                        rebinding.Remove(grid)
                        grid.DataSource = Nothing
                        grid.DataSource = source
                        DropBlankRows(grid)
                    End Sub))
            End Sub
    End Sub

    ''' <summary>
    ''' Writes the value of every bound control in the control to its data source, and a grid's cell
    ''' being edited to its row, as .NET's Validate does; then drops the blank row that Mono's grids
    ''' add to their lists for their new row (a save would keep it), its values null, or empty where
    ''' its cell being edited was written.
    ''' </summary>
    Friend Sub WriteValues(ByVal control As Control)
        Dim held As New List(Of BindingSource)
        WriteBindings(control, held)
        held.ForEach(Sub(source) source.RaiseListChangedEvents = True)
        DropBlankRows(control)
    End Sub

    ''' <summary>
    ''' Mono puts the item back into every control each time one value is written: each binding
    ''' source is held (its list changes not raised) until all are written.
    ''' </summary>
    Private Sub WriteBindings(ByVal control As Control, ByVal held As List(Of BindingSource))
        If TypeOf control Is DataGridView Then CType(control, DataGridView).EndEdit()
        For Each b As Binding In control.DataBindings
            Dim source = TryCast(b.DataSource, BindingSource)
            If source IsNot Nothing AndAlso source.RaiseListChangedEvents Then
                source.RaiseListChangedEvents = False
                held.Add(source)
            End If
            If b.IsBinding AndAlso b.DataSourceUpdateMode <> DataSourceUpdateMode.Never Then b.WriteValue()
        Next
        For Each child As Control In control.Controls
            WriteBindings(child, held)
        Next
    End Sub

    Private Sub DropBlankRows(ByVal control As Control)
        Dim grid = TryCast(control, DataGridView)
        If grid IsNot Nothing AndAlso TypeOf grid.DataSource Is BindingSource Then
            Dim list = CType(grid.DataSource, BindingSource).List
            For Each blank In list.OfType(Of DataRowView).Where(Function(row) row.IsNew AndAlso IsBlank(row.Row)).ToList()
                blank.CancelEdit()
            Next
            ' Also the added rows that the list's filter hides.
            If TypeOf list Is DataView Then
                For Each blank In CType(list, DataView).Table.Select("", "", DataViewRowState.Added).Where(AddressOf IsBlank)
                    blank.Delete()
                Next
            End If
        End If
        For Each child As Control In control.Controls
            DropBlankRows(child)
        Next
    End Sub

    ''' <summary>Its values null, or empty where a cell being edited was written; its new key aside.</summary>
    Private Function IsBlank(ByVal row As DataRow) As Boolean
        Return row.Table.Columns.Cast(Of DataColumn).All(Function(column) column.AutoIncrement OrElse IsDBNull(row(column)) OrElse "".Equals(row(column)))
    End Function

    Private Sub EmptyIsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If "".Equals(e.Value) AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' The picture box's address is given with this system's separator (and not written back), its
    ''' image loaded at once.
    ''' </summary>
    Private Sub ShowPicture(ByVal b As Binding)
        AddHandler b.Format, AddressOf LocalPath
        b.DataSourceUpdateMode = DataSourceUpdateMode.Never
        CType(b.Control, PictureBox).WaitOnLoad = True
    End Sub

    ''' <summary>A DataRepeater's item made: its picture boxes as the form's, before it is shown.</summary>
    Private Sub ShowPictures(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.PowerPacks.DataRepeaterItemEventArgs)
        For Each b In e.DataRepeaterItem.Controls.Cast(Of Control).SelectMany(Function(c) c.DataBindings.Cast(Of Binding)).Where(Function(p) p.PropertyName = "ImageLocation")
            ShowPicture(b)
        Next
    End Sub

    Private Sub LocalPath(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is String Then e.Value = CStr(e.Value).Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Sub

    ''' <summary>
    ''' True while Nodes.Clear runs: Mono collapses each expanded node that it removes and selects
    ''' the node after a selected one, where .NET raises no AfterCollapse or AfterSelect; a tree's
    ''' handler passes over these, no user's choice.
    ''' </summary>
    Friend Function ClearingNodes() As Boolean
        Return Running("Clear")
    End Function

    ''' <summary>True while a method of the name (of the type, if given) runs further up the call stack.</summary>
    Friend Function Running(ByVal method As String, Optional ByVal type As Type = Nothing) As Boolean
        Return New StackTrace().GetFrames().Any(Function(frame) frame.GetMethod().Name = method AndAlso (type Is Nothing OrElse frame.GetMethod().DeclaringType Is type))
    End Function

    ''' <summary>A reset (a refill) that leaves the list empty raises CurrentChanged, as .NET's: no row is current now.</summary>
    Private Sub RaiseCurrentChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source As BindingSource = sender
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso source.Count = 0 Then
            GetType(BindingSource).GetMethod("OnCurrentChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(source, {EventArgs.Empty})
        End If
    End Sub

    Private Sub FollowNewRow(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source As BindingSource = sender
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso e.NewIndex < source.Count AndAlso
           TypeOf source(e.NewIndex) Is DataRowView AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then
            source.Position = e.NewIndex
        End If
    End Sub
End Module

''' <summary>
''' A DataGridView for a list that its screen refills and filters, whose new row stays a
''' placeholder and whose cells are not edited in place (there an edit is never saved): Mono's
''' grid adds a row to the data source whenever its current cell lands on the new row, also when
''' a refill moves the position there, a blank row that a filter hides makes it add again without
''' end, and a refill while a cell is edited (a double-click begins to edit it) leaves it without
''' rows.
''' </summary>
Public Class ListDataGridView
    Inherits DataGridView

    Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
    End Sub

    Public Overrides Function BeginEdit(selectAll As Boolean) As Boolean
        Return False
    End Function
End Class

''' <summary>
''' A DataGridView whose new row adds an item only when the user steps onto it (the grid has the
''' focus, or is clicked as its window comes back): Mono's grid adds one whenever its current cell
''' lands on the new row, also when a refill or a filter moves it there (Mono's CurrencyManager
''' moves the position before the grid has the refilled rows) or EndEdit moves it there once the
''' new item's edit is ended, and a blank row that a filter hides makes it add again without end.
''' The item being added on the row left is ended first, as .NET's grid does when its position
''' leaves it: Mono's, stepping onto the new row, cancelled it (an item left by Enter or Tab was
''' lost and the program ended).
''' FixBindings does not bind it again after a refill: its cells are edited in place, and a rebind
''' while one is edited empties a cell of the row then current. A grid with no new row (the
''' company list) is one for its items committed (see DropSecondRow).
''' </summary>
Public Class NewRowDataGridView
    Inherits DataGridView

    Private manager As CurrencyManager

    Private Shared ReadOnly newRowEditing As Reflection.FieldInfo = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    Private withinRow As Boolean

    Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
        ' No step either while the grid's CancelEdit drops the item that the new row holds (on a
        ' move off it when it was never edited, as .NET's grid does, or on Escape): Mono's puts the
        ' cursor on the new row again then.
        If (ContainsFocus OrElse Running("OnMouseDown")) AndAlso Not withinRow AndAlso Not Running("EndEdit") AndAlso Not Running("CancelEdit", GetType(DataGridView)) Then
            manager?.EndCurrentEdit()
            ' Mono's removes the new row to put the item in its place: a current cell on it moved
            ' off first, cancelling the item to come, and back, adding another. It waits in the
            ' row above, in its column, till the item's row takes it.
            CurrentCell = If(NewRowIndex > 0, Rows(NewRowIndex - 1).Cells(CurrentCellAddress.X), Nothing)
            MyBase.OnUserAddedRow(e)
        End If
    End Sub

    ''' <summary>
    ''' A move to another cell of the row whose item is being added, its cell not being edited,
    ''' keeps the item, as .NET's grid does: Mono's cancelled it and removed its row, then entered
    ''' the cell of that row (an error, and the grid was left broken). Its step onto the cell is
    ''' then no step onto the new row.
    ''' </summary>
    Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
        Dim within = rowIndex = CurrentCellAddress.Y AndAlso rowIndex = NewRowIndex AndAlso Not IsCurrentCellInEditMode AndAlso CBool(newRowEditing.GetValue(Me))
        If within Then newRowEditing.SetValue(Me, False)
        withinRow = within
        Try
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        Finally
            If within Then newRowEditing.SetValue(Me, True)
            withinRow = False
        End Try
    End Function

    ''' <summary>
    ''' Mono's grid keeps the current cell's old address when a row before it is removed (a blank
    ''' item dropped before a save): the next key moved from a row that no longer existed.
    ''' </summary>
    Protected Overrides Sub OnRowsRemoved(e As DataGridViewRowsRemovedEventArgs)
        If CurrentCell IsNot Nothing AndAlso CurrentCellAddress.Y <> CurrentCell.RowIndex Then CurrentCell = CurrentCell
        MyBase.OnRowsRemoved(e)
    End Sub

    ''' <summary>
    ''' A move onto the new row ends the item left (see above), which the list's filter can hide:
    ''' its row is removed, and Mono's grid then selects the row index it moved to, past the end.
    ''' The current cell, one row up, is selected then.
    ''' </summary>
    Protected Overrides Sub SetSelectedCellCore(columnIndex As Integer, rowIndex As Integer, selected As Boolean)
        MyBase.SetSelectedCellCore(columnIndex, If(rowIndex < RowCount, rowIndex, CurrentCellAddress.Y), selected)
    End Sub

    ''' <summary>
    ''' An edit begun on the new row adds its item when the row holds none, as after a save: its
    ''' EndEdit moved the cursor onto a new row and added no item (see above), and the blank item
    ''' that the cursor had been on was dropped.
    ''' </summary>
    Public Overrides Function BeginEdit(selectAll As Boolean) As Boolean
        If manager IsNot Nothing AndAlso CurrentCellAddress.Y = NewRowIndex AndAlso RowCount > manager.Count Then OnUserAddedRow(New DataGridViewRowEventArgs(CurrentRow))
        Return MyBase.BeginEdit(selectAll)
    End Function

    ''' <summary>Its text columns' new row shows the item that the row holds (see NewRowTextBoxCell).</summary>
    Protected Overrides Sub OnColumnAdded(e As DataGridViewColumnEventArgs)
        If e.Column.CellTemplate?.GetType() Is GetType(DataGridViewTextBoxCell) Then e.Column.CellTemplate = New NewRowTextBoxCell
        MyBase.OnColumnAdded(e)
    End Sub

    ''' <summary>Once bound, the grid's list changes are followed after the grid's own handler.</summary>
    Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
        If manager IsNot Nothing Then RemoveHandler manager.ListChanged, AddressOf DropSecondRow
        manager = TryCast(BindingContext(DataSource, DataMember), CurrencyManager)
        If manager IsNot Nothing Then AddHandler manager.ListChanged, AddressOf DropSecondRow
        MyBase.OnDataBindingComplete(e)
    End Sub

    ''' <summary>
    ''' A DataView raises ItemAdded a second time for a new item when it is committed: Mono's grid
    ''' then adds a second row for it, past the list's items, which .NET's passes over.
    ''' </summary>
    Private Sub DropSecondRow(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso RowCount - If(AllowUserToAddRows, 1, 0) > manager.Count Then
            Rows.RemoveAt(manager.Count)
        End If
    End Sub
End Class

''' <summary>
''' A text cell whose value on the new row is that of the item the row holds once the cursor has
''' entered it (its key -1, say), as .NET's: Mono's new row has no value until it is committed.
''' </summary>
Public Class NewRowTextBoxCell
    Inherits DataGridViewTextBoxCell

    Public Overrides ReadOnly Property DefaultNewRowValue As Object
        Get
            Dim item = OwningRow?.DataBoundItem
            If item Is Nothing OrElse OwningColumn.DataPropertyName = "" Then Return MyBase.DefaultNewRowValue
            Return System.ComponentModel.TypeDescriptor.GetProperties(item)(OwningColumn.DataPropertyName).GetValue(item)
        End Get
    End Property
End Class

''' <summary>
''' A ComboBox that raises TextChanged for each change of its text: once the code has set the
''' text of Mono's to "", a pick from the list changes the text without raising it.
''' </summary>
Public Class TextChangedComboBox
    Inherits ComboBox

    Private raised As String = ""

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        raised = Text
        MyBase.OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
        If Text <> raised Then OnTextChanged(EventArgs.Empty)
        MyBase.OnSelectedIndexChanged(e)
    End Sub
End Class

''' <summary>
''' A DateTimePicker whose check box, ticked or cleared by the user (a click on it, or Space),
''' raises ValueChanged, as .NET's does: Mono's raises nothing, so the date shown was not taken
''' for a change, and its binding wrote none.
''' </summary>
Public Class CheckBoxDateTimePicker
    Inherits DateTimePicker

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        Dim was = Checked
        MyBase.OnMouseDown(e)
        If Checked <> was Then OnValueChanged(EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        Dim was = Checked
        MyBase.OnKeyPress(e)
        If Checked <> was Then OnValueChanged(EventArgs.Empty)
    End Sub
End Class
