''' <summary>Helpers the screen tests share to drive the controls as a user does.</summary>
Friend Module UserInput
    ''' <summary>Gives the control the value and leaves it, as a user does: its bindings take it.</summary>
    Friend Sub Enter(control As Control, propertyName As String, value As Object)
        CallByName(control, propertyName, CallType.Set, value)
        For Each bound As Binding In control.DataBindings
            bound.WriteValue()
        Next
    End Sub

    ''' <summary>Picks the item from the combo box's list with the mouse, as a user does before a toolbar's Save.</summary>
    Friend Sub Pick(combo As ComboBox, item As String)
        combo.DroppedDown = True
        Dim list = GetType(ComboBox).GetField("listbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(combo)
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(list, {New MouseEventArgs(MouseButtons.Left, 1, 5, (combo.FindStringExact(item) + 0.5) * combo.ItemHeight, 0)})
    End Sub

    ''' <summary>Presses the key (Tab, Enter, Down) in the grid, as a user does: an input key of the grid's goes to its KeyDown, another is a dialog key.</summary>
    Friend Sub Press(grid As DataGridView, key As Keys)
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        If GetType(DataGridView).GetMethod("IsInputKey", flags).Invoke(grid, {key}) Then
            GetType(DataGridView).GetMethod("OnKeyDown", flags).Invoke(grid, {New KeyEventArgs(key)})
        Else
            GetType(DataGridView).GetMethod("ProcessDialogKey", flags).Invoke(grid, {key})
        End If
    End Sub

    ''' <summary>Clicks the picker's check box, as a user ticks or clears it.</summary>
    Friend Sub Tick(picker As DateTimePicker)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(picker, {New MouseEventArgs(MouseButtons.Left, 1, 8, picker.ClientSize.Height \ 2, 0)})
    End Sub

    ''' <summary>The values that the grid shows in the column, its new row left out.</summary>
    Friend Function ColumnValues(grid As DataGridView, column As Integer) As IEnumerable(Of Object)
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(column).Value)
    End Function

    ''' <summary>Runs the action with dates written day first (en-GB), as on such a machine.</summary>
    Friend Sub DayFirst(action As Action)
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>Picks the day from the picker's drop-down calendar (the picker keeps its time of day).</summary>
    Friend Sub PickDate(picker As DateTimePicker, day As Date)
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(DateTimePicker).GetMethod("DropDownMonthCalendar", flags).Invoke(picker, Nothing)
        CType(GetType(DateTimePicker).GetField("month_calendar", flags).GetValue(picker), MonthCalendar).SetDate(day)
        GetType(DateTimePicker).GetMethod("HideMonthCalendar", flags).Invoke(picker, Nothing)
    End Sub
End Module
