' Stand-in for the commercial docking and controls library (no registry serves it): panel, button and label.
Namespace Infragistics.Win.Misc

    ' A panel whose children sit in ClientArea, which fills it.
    Public Class UltraPanel
        Inherits Panel

        Private _appearance As Appearance

        Public Sub New()
            Controls.Add(ClientArea)
        End Sub

        Public ReadOnly Property ClientArea As New Panel With {.Dock = DockStyle.Fill}

        Public Property Appearance As Appearance
            Get
                Return _appearance
            End Get
            Set(value As Appearance)
                _appearance = value
                BackColor = value.BackColor
            End Set
        End Property
    End Class

    Public Class UltraButton
        Inherits Button
    End Class

    Public Class UltraLabel
        Inherits Label
    End Class

End Namespace
