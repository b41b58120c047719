' Stand-in for the formatted text editor of the commercial Infragistics.Win library, written from this
' program's calls alone: not the real library.
Namespace Infragistics.Win.FormattedLinkLabel

    ''' <summary>An editable text control whose Value is the text it shows and the user edits.</summary>
    Public Class UltraFormattedTextEditor
        Inherits TextBox

        Private WithEvents _appearance As New Appearance

        Public Sub New()
            Multiline = True
        End Sub

        Public ReadOnly Property Appearance As Appearance
            Get
                Return _appearance
            End Get
        End Property

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = CStr(value)
            End Set
        End Property

        Private Sub ApplyAppearance() Handles _appearance.Changed
            BackColor = _appearance.BackColor
        End Sub
    End Class

End Namespace
