''' <summary>Helpers the screen tests share to drive the controls as a user does.</summary>
Friend Module UserInput
    ''' <summary>Gives the control the value and leaves it, as a user does: its bindings take it.</summary>
    Friend Sub Enter(control As Control, propertyName As String, value As Object)
        CallByName(control, propertyName, CallType.Set, value)
        For Each bound As Binding In control.DataBindings
            bound.WriteValue()
        Next
    End Sub
End Module
