' Stand-in for the explorer bar of the commercial Infragistics.Win library, written from this program's
' calls alone: not the real library.
Namespace Infragistics.Win.UltraWinExplorerBar

    ''' <summary>Shows each group's Text as a header, with its items' Text beneath it, in order.</summary>
    Public Class UltraExplorerBar
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' This stub only paints. Every group is drawn expanded with all its items, and nothing
        ''' answers clicks, whereas the library's explorer bar lets groups collapse and raises
        ''' ItemClick for items.
        ''' </summary>
        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public ReadOnly Property Groups As New List(Of UltraExplorerBarGroup)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim lineHeight = Font.Height + 8
            Dim row = New Rectangle(0, 0, Width, lineHeight)
            Using headerFont As New Font(Font, FontStyle.Bold)
                For Each group In Groups
                    e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, row)
                    TextRenderer.DrawText(e.Graphics, group.Text, headerFont, row, SystemColors.ActiveCaptionText, TextFormatFlags.VerticalCenter)
                    For Each item In group.Items
                        row.Offset(0, lineHeight)
                        Dim indented = New Rectangle(row.X + 12, row.Y, row.Width - 12, row.Height)
                        TextRenderer.DrawText(e.Graphics, item.Text, Font, indented, ForeColor, TextFormatFlags.VerticalCenter)
                    Next
                    row.Offset(0, lineHeight)
                Next
            End Using
        End Sub
    End Class

    Public Class UltraExplorerBarGroup
        Public Property Text As String
        Public ReadOnly Property Items As New List(Of UltraExplorerBarItem)
    End Class

    Public Class UltraExplorerBarItem
        Public Property Text As String
    End Class

End Namespace
