' Stand-in for the panel of the commercial Infragistics.Win library, written from this program's
' calls alone: not the real library.
Namespace Infragistics.Win.Misc

    ''' <summary>A panel whose Appearance gives its background.</summary>
    Public Class UltraPanel
        Inherits Panel

        Private WithEvents _appearance As Appearance

        Public Property Appearance As Appearance
            Get
                Return _appearance
            End Get
            Set(value As Appearance)
                _appearance = value
                ApplyAppearance()
            End Set
        End Property

        Private Sub ApplyAppearance() Handles _appearance.Changed
            BackColor = _appearance.BackColor
        End Sub
    End Class

End Namespace
