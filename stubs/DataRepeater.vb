' Stand-in for the PowerPacks DataRepeater (Microsoft.VisualBasic.PowerPacks), which can't be had
' here. It shows one item for each record of the list that its ItemTemplate's controls are bound
' to, side by side (or one under another), in a scrolling view: each item a copy of the
' template's controls, bound to its own record. The template itself isn't shown.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum DataRepeaterLayoutStyles
        Vertical
        Horizontal
    End Enum

    Public Class DataRepeaterItem
        Inherits Panel

        Public Property ItemIndex As Integer
    End Class

    Public Class DataRepeaterItemEventArgs
        Inherits EventArgs

        Public ReadOnly Property DataRepeaterItem As DataRepeaterItem

        Public Sub New(ByVal item As DataRepeaterItem)
            DataRepeaterItem = item
        End Sub
    End Class

    Public Class DataRepeater
        Inherits Panel

        Public ReadOnly Property ItemTemplate As New DataRepeaterItem
        Public Property LayoutStyle As DataRepeaterLayoutStyles
        ''' <summary>Has no effect: the bindings of the template's controls decide what is shown.</summary>
        Public Property DataSource As Object

        ''' <summary>Raised for each item made, its controls bound, before it is shown.</summary>
        Public Event ItemCloned As EventHandler(Of DataRepeaterItemEventArgs)

        Private list As BindingSource

        Public Sub New()
            AutoScroll = True
        End Sub

        ''' <summary>Follows the list of the template's bindings, from when the repeater is shown.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If list IsNot Nothing Then Return
            list = ItemTemplate.Controls.Cast(Of Control).SelectMany(Function(c) c.DataBindings.Cast(Of Binding)).
                Select(Function(b) TryCast(b.DataSource, BindingSource)).FirstOrDefault(Function(source) source IsNot Nothing)
            If list Is Nothing Then Return
            AddHandler list.ListChanged, Sub() ShowItems()
            ShowItems()
        End Sub

        ''' <summary>Shows one item for each record of the list, in place of those shown.</summary>
        Private Sub ShowItems()
            For Each shown In Controls.OfType(Of DataRepeaterItem).ToList()
                shown.Dispose()
            Next
            Dim size = ItemTemplate.Size
            For index = 0 To list.Count - 1
                Dim item As New DataRepeaterItem With {.ItemIndex = index, .Size = size}
                item.Location = AutoScrollPosition + If(LayoutStyle = DataRepeaterLayoutStyles.Horizontal, New Drawing.Size(index * size.Width, 0), New Drawing.Size(0, index * size.Height))
                For Each control As Control In ItemTemplate.Controls
                    item.Controls.Add(Copy(control, list(index)))
                Next
                RaiseEvent ItemCloned(Me, New DataRepeaterItemEventArgs(item))
                item.BindingContext = New BindingContext
                Controls.Add(item)
            Next
        End Sub

        ''' <summary>A control like the template's, its bindings given the record.</summary>
        Private Shared Function Copy(ByVal template As Control, ByVal record As Object) As Control
            Dim made = CType(Activator.CreateInstance(template.GetType()), Control)
            For Each p As PropertyDescriptor In TypeDescriptor.GetProperties(template)
                If Not p.IsReadOnly AndAlso p.SerializationVisibility = DesignerSerializationVisibility.Visible AndAlso p.ShouldSerializeValue(template) Then p.SetValue(made, p.GetValue(template))
            Next
            For Each b As Binding In template.DataBindings
                made.DataBindings.Add(New Binding(b.PropertyName, record, b.BindingMemberInfo.BindingField, b.FormattingEnabled))
            Next
            For Each child As Control In template.Controls
                made.Controls.Add(Copy(child, record))
            Next
            Return made
        End Function
    End Class
End Namespace
