' Stand-in for Telerik's WinForms controls (Telerik.WinControls.UI RadForm and RadLabel), which
' can't be had here: a plain form and a plain label with the members the designers call.
Namespace Telerik.WinControls

    ''' <summary>The root element of a RadForm; its shape setting changes nothing here.</summary>
    Public Class RootRadElement
        Public Property ApplyShapeToControl As Boolean
    End Class
End Namespace

Namespace Telerik.WinControls.UI

    Public Class RadForm
        Inherits Form
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property RootElement As New RootRadElement

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadLabel
        Inherits Label
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
            AutoSize = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
