' Stand-in for the Appearance of the commercial Infragistics.Win library, written from this program's
' calls alone: not the real library.
Namespace Infragistics.Win

    ''' <summary>The look of a control: a control that uses it takes BackColor as its background.</summary>
    Public Class Appearance
        Private _backColor As Color

        ''' <summary>Raised when BackColor changes, so that the controls that use it follow.</summary>
        Friend Event Changed As EventHandler

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

End Namespace
