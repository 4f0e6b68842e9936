' Stand-ins for the parts of .NET's Windows Forms that Mono's do not follow, which the vendor
' screens rely on.

''' <summary>
''' A DataGridView for a list that its screen refills, whose new row stays a placeholder and
''' whose cells are not edited in place (there an edit is never saved). Mono's grid adds a row
''' to the data source whenever its current cell lands on the new row, also when a refill of an
''' empty list moves the position there, and a refill while a cell is edited (a double-click
''' begins to edit it) leaves it without rows; a blank row that a filter hides makes it add again
''' without end.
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
''' A BindingSource whose EndEdit first writes the bound controls' values into the current item,
''' as .NET's does; Mono's writes none (and Form.Validate is not implemented), so a value the
''' code or the user put into a control that still has the focus was lost.
''' </summary>
Public Class PullingBindingSource
    Inherits BindingSource

    Public Sub New(container As System.ComponentModel.IContainer)
        MyBase.New(container)
    End Sub

    Public Shadows Sub EndEdit()
        ' Mono puts the item back into every control each time one value is written: hold that
        ' until all are written.
        RaiseListChangedEvents = False
        For Each bound As Binding In CurrencyManager.Bindings
            ' As .NET's, a value that does not parse (e.g. "" for a number) is left out.
            Try
                bound.WriteValue()
            Catch ex As ArgumentException
            End Try
        Next
        RaiseListChangedEvents = True
        MyBase.EndEdit()
    End Sub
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
