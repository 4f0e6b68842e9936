' Stand-in for the PowerPacks DataRepeater (Microsoft.VisualBasic.PowerPacks), which can't be had
' here. It repeats nothing: it shows its ItemTemplate once, whose controls are bound (by the
' form's designer) to the current row of their binding source.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum DataRepeaterLayoutStyles
        Vertical
        Horizontal
    End Enum

    Public Class DataRepeaterItem
        Inherits Panel

        Public Property ItemIndex As Integer
    End Class

    Public Class DataRepeater
        Inherits Panel

        Public ReadOnly Property ItemTemplate As New DataRepeaterItem
        Public Property LayoutStyle As DataRepeaterLayoutStyles
        Public Property DataSource As Object

        Public Sub New()
            Controls.Add(ItemTemplate)
        End Sub
    End Class
End Namespace
