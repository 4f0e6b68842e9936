''' <summary>
''' Mono's Binding drops the formattingEnabled argument of its constructors, so a value that a
''' control can't show (a DBNull date in a DateTimePicker) throws where .NET passes over it.
''' EnableFormatting gives the bindings of a control and of every control in it the
''' FormattingEnabled that the designer asked for.
''' </summary>
Friend Module MonoBindings
    Friend Sub EnableFormatting(ByVal control As Control)
        For Each b As Binding In control.DataBindings
            b.FormattingEnabled = True
        Next
        For Each child As Control In control.Controls
            EnableFormatting(child)
        Next
    End Sub
End Module
