' Stand-in for the dock manager of the commercial Infragistics.Win docking library, written from this
' program's calls alone: not the real library. No pane is unpinned or floats here.
Namespace Infragistics.Win.UltraWinDock

    ''' <summary>Shows its dock areas on HostControl, once initialised, and raises PaneActivate.</summary>
    Public Class UltraDockManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private _initialized As Boolean

        ''' <summary>Raised once for each activation, after the activated pane's tab is selected.</summary>
        Public Event PaneActivate(sender As Object, e As ControlPaneEventArgs)

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
            DockAreas = New DockAreasCollection(Me)
        End Sub

        Public Property CompressUnpinnedTabs As Boolean
        Public ReadOnly Property DockAreas As DockAreasCollection
        Public Property HostControl As Control

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            _initialized = True
            For Each area In DockAreas
                ShowArea(area)
            Next
        End Sub

        Public Function PaneFromControl(control As Control) As DockableControlPane
            Return DockAreas.SelectMany(Function(area) area.ControlPanes()).FirstOrDefault(Function(pane) pane.Control Is control)
        End Function

        Friend Sub OnPaneActivate(pane As DockableControlPane)
            RaiseEvent PaneActivate(Me, New ControlPaneEventArgs(pane))
        End Sub

        ''' <summary>
        ''' Shows an area on the host, in the WindowDockingArea that already holds its panes' windows
        ''' (the designer's), or else in a new one with new windows that the panes' controls move into.
        ''' </summary>
        Friend Sub ShowArea(area As DockAreaPane)
            If Not _initialized Then Return
            Dim dockingArea As WindowDockingArea = Nothing
            For Each pane In area.ControlPanes()
                pane.Window = TryCast(pane.Control.Parent, DockableWindow)
                If pane.Window IsNot Nothing AndAlso pane.Window.Owner Is Me Then
                    dockingArea = If(TryCast(pane.Window.Parent, WindowDockingArea), dockingArea)
                Else
                    pane.Window = New DockableWindow With {.Owner = Me}
                    pane.Window.Controls.Add(pane.Control)
                End If
                pane.Control.Dock = DockStyle.Fill
            Next
            If dockingArea Is Nothing Then
                dockingArea = New WindowDockingArea With {.Owner = Me}
                HostControl.Controls.Add(dockingArea)
            End If
            dockingArea.Dock = If(area.DockedLocation = DockedLocation.DockedLeft, DockStyle.Left, DockStyle.Right)
            If area.Size.Width > 0 Then dockingArea.Width = area.Size.Width
            Place(area, dockingArea)
            area.ShowSelected(True)
        End Sub

        ''' <summary>Puts a group's windows into the docking area, under a row of tabs where it is a tab group.</summary>
        Private Sub Place(group As DockableGroupPane, dockingArea As WindowDockingArea)
            For Each child In group.Panes
                child.ParentGroup = group
                Dim pane = TryCast(child, DockableControlPane)
                If pane Is Nothing Then
                    Place(DirectCast(child, DockableGroupPane), dockingArea)
                Else
                    pane.Manager = Me
                    pane.Window.Dock = DockStyle.Fill
                    If pane.Window.Parent IsNot dockingArea Then dockingArea.Controls.Add(pane.Window)
                End If
            Next
            If group.ChildPaneStyle <> ChildPaneStyle.TabGroup Then Return
            ' The tabs of a tab group stand for control panes: this program nests no group in one.
            group.TabStrip = New ToolStrip With {.Dock = DockStyle.Bottom, .GripStyle = ToolStripGripStyle.Hidden, .LayoutStyle = ToolStripLayoutStyle.Flow}
            For Each pane As DockableControlPane In group.Panes
                group.TabStrip.Items.Add(pane.TabCaption, Nothing, Sub() pane.Activate())
            Next
            dockingArea.Controls.Add(group.TabStrip)
            group.TabStrip.SendToBack()
        End Sub
    End Class

    ''' <summary>The manager's dock areas: one added after the manager is initialised shows at once.</summary>
    Public Class DockAreasCollection
        Inherits System.Collections.ObjectModel.Collection(Of DockAreaPane)

        Private ReadOnly _manager As UltraDockManager

        Friend Sub New(manager As UltraDockManager)
            _manager = manager
        End Sub

        Public Sub AddRange(areas As DockAreaPane())
            For Each area In areas
                Add(area)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DockAreaPane)
            MyBase.InsertItem(index, item)
            _manager.ShowArea(item)
        End Sub
    End Class

    Public Class ControlPaneEventArgs
        Inherits EventArgs

        Public Sub New(pane As DockableControlPane)
            Me.Pane = pane
        End Sub

        Public ReadOnly Property Pane As DockableControlPane
    End Class

End Namespace
