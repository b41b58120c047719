' Stand-in for the panes of the commercial Infragistics.Win docking library, written from this program's
' calls alone: not the real library.
Namespace Infragistics.Win.UltraWinDock

    Public Enum DockedLocation
        DockedLeft
        DockedRight
    End Enum

    Public Enum ChildPaneStyle
        ''' <summary>The style of a group that sets none: its child fills the group.</summary>
        [Default]
        ''' <summary>A row of tabs, one per child; only the selected child is shown.</summary>
        TabGroup
    End Enum

    Public MustInherit Class DockablePaneBase
        Friend ParentGroup As DockableGroupPane

        Public Property Size As Size

        ''' <summary>The control panes in this pane, itself included, in the order of the tabs.</summary>
        Friend MustOverride Function ControlPanes() As IEnumerable(Of DockableControlPane)

        ''' <summary>Shows or hides this pane's windows; a tab group shows its selected child alone.</summary>
        Friend MustOverride Sub ShowSelected(shown As Boolean)
    End Class

    ''' <summary>A pane that holds one control, in a DockableWindow of its own once its area is shown.</summary>
    Public Class DockableControlPane
        Inherits DockablePaneBase

        Friend Manager As UltraDockManager
        Friend Window As DockableWindow

        Public Sub New()
        End Sub

        ''' <summary>The designer's form; the ids are accepted and do nothing more.</summary>
        Public Sub New(id As Guid, floatingParentId As Guid, floatingIndex As Integer, dockedParentId As Guid, dockedIndex As Integer)
        End Sub

        Public Property Control As Control
        Public Property Key As String
        Public Property OriginalControlBounds As Rectangle
        Public Property Text As String
        Public Property TextTab As String

        Friend ReadOnly Property TabCaption As String
            Get
                Return If(String.IsNullOrEmpty(TextTab), Text, TextTab)
            End Get
        End Property

        ''' <summary>Selects this pane's tab in each group above it, shows its window, then raises PaneActivate.</summary>
        Public Sub Activate()
            Dim pane As DockablePaneBase = Me
            While pane.ParentGroup IsNot Nothing
                pane.ParentGroup.SelectedTabIndex = pane.ParentGroup.Panes.IndexOf(pane)
                pane = pane.ParentGroup
            End While
            pane.ShowSelected(True)
            Manager.OnPaneActivate(Me)
        End Sub

        Friend Overrides Iterator Function ControlPanes() As IEnumerable(Of DockableControlPane)
            Yield Me
        End Function

        Friend Overrides Sub ShowSelected(shown As Boolean)
            Window.Visible = shown
        End Sub
    End Class

    Public Class DockableGroupPane
        Inherits DockablePaneBase

        ''' <summary>The row of tabs of a tab group, once its area is shown.</summary>
        Friend TabStrip As ToolStrip

        Public Property ChildPaneStyle As ChildPaneStyle
        Public ReadOnly Property Panes As New List(Of DockablePaneBase)
        Public Property SelectedTabIndex As Integer

        Friend Overrides Iterator Function ControlPanes() As IEnumerable(Of DockableControlPane)
            For Each child In Panes
                For Each pane In child.ControlPanes()
                    Yield pane
                Next
            Next
        End Function

        Friend Overrides Sub ShowSelected(shown As Boolean)
            For i = 0 To Panes.Count - 1
                Dim selected = ChildPaneStyle <> ChildPaneStyle.TabGroup OrElse i = SelectedTabIndex
                Panes(i).ShowSelected(shown AndAlso selected)
                If TabStrip IsNot Nothing Then DirectCast(TabStrip.Items(i), ToolStripButton).Checked = selected
            Next
        End Sub
    End Class

    ''' <summary>The outermost group, docked to one edge of the manager's host.</summary>
    Public Class DockAreaPane
        Inherits DockableGroupPane

        Friend ReadOnly DockedLocation As DockedLocation

        Public Sub New(dockedLocation As DockedLocation)
            Me.DockedLocation = dockedLocation
        End Sub

        Public Sub New(dockedLocation As DockedLocation, id As Guid)
            Me.New(dockedLocation)
        End Sub
    End Class

End Namespace
