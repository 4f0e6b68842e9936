''' <summary>
''' Where Mono's Windows Forms differ from .NET's in what the forms rely on. Mono's Binding drops
''' the formattingEnabled argument of its constructors, so a value that a control can't show (a
''' DBNull date in a DateTimePicker) throws where .NET passes over it; and Mono's
''' BindingSource.AddNew leaves Position on the row it was on, where .NET moves to the new row;
''' Mono's Validate does nothing and its EndEdit writes no control's value to the row, where .NET's
''' EndEdit writes the values of all the controls bound to it.
''' </summary>
Friend Module MonoBindings
    ''' <summary>
    ''' Gives the bindings of the control and of every control in it the FormattingEnabled that the
    ''' designer asked for, and makes their binding sources move to a row that AddNew adds.
    ''' </summary>
    Friend Sub EnableFormatting(ByVal control As Control)
        For Each b As Binding In control.DataBindings
            b.FormattingEnabled = True
            Dim source = TryCast(b.DataSource, BindingSource)
            If source IsNot Nothing Then
                RemoveHandler source.ListChanged, AddressOf FollowNewRow
                AddHandler source.ListChanged, AddressOf FollowNewRow
            End If
        Next
        For Each child As Control In control.Controls
            EnableFormatting(child)
        Next
    End Sub

    ''' <summary>Writes the value of every bound control in the control to its data source.</summary>
    Friend Sub WriteValues(ByVal control As Control)
        For Each b As Binding In control.DataBindings
            If b.IsBinding Then b.WriteValue()
        Next
        For Each child As Control In control.Controls
            WriteValues(child)
        Next
    End Sub

    Private Sub FollowNewRow(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source As BindingSource = sender
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso e.NewIndex < source.Count AndAlso
           TypeOf source(e.NewIndex) Is DataRowView AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then
            source.Position = e.NewIndex
        End If
    End Sub
End Module
