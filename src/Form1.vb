Imports Infragistics.Win.FormattedLinkLabel
Imports Infragistics.Win.UltraWinDock
Imports Infragistics.Win.UltraWinExplorerBar
Imports Infragistics.Win

Public Class Form1

    ''' <summary>
    ''' Builds a second tab group in code, docked left, opposite the designer's right-docked group.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Declare the necessary framework variables:
        Dim dockManagerGroupPane As DockableGroupPane = New DockableGroupPane()
        Dim areaPane As DockAreaPane = New DockAreaPane(DockedLocation.DockedLeft)
        Dim firstPane As DockableControlPane = New DockableControlPane()
        Dim secondPane As DockableControlPane = New DockableControlPane()
        Dim thirdPane As DockableControlPane = New DockableControlPane()

        ' Initialize the string which will be used as the main text of the tab
        firstPane.Control = Me.UltraFormattedTextEditor1
        firstPane.TextTab = "Text Editor 1"
        Me.UltraFormattedTextEditor1.Appearance.BackColor = Color.Blue
        secondPane.Control = Me.UltraFormattedTextEditor2
        Me.UltraFormattedTextEditor2.Appearance.BackColor = Color.Red
        secondPane.TextTab = "Text Editor 2"
        thirdPane.Control = Me.UltraFormattedTextEditor3
        thirdPane.TextTab = "Text Editor 3"
        ' Add the DockableControlPanes into the DockableGroupPane so the tabs behave
        ' as a tab group rather than separate tabs:
        dockManagerGroupPane.ChildPaneStyle = ChildPaneStyle.TabGroup
        ' The order of adding sets the tab order.
        dockManagerGroupPane.Panes.Add(firstPane)
        dockManagerGroupPane.Panes.Add(secondPane)
        dockManagerGroupPane.Panes.Add(thirdPane)
        ' Add the DockableGroupPane into the dockable areapane 
        areaPane.Panes.Add(dockManagerGroupPane)
        ' Finally add the dockable areapane to the UltraDockManager DockAreas collection
        UltraDockManager1.DockAreas.Add(areaPane)


    End Sub

    ''' <summary>
    ''' Redirects activation so the Text Editor 2, pnlPanel1 and ultraPanel1 tabs behave as
    ''' disabled. Each target must never be a redirected pane itself, or activation could bounce
    ''' between panes.
    ''' </summary>
    Private Sub ultraDockManager1_PaneActivate(ByVal sender As Object, ByVal e As ControlPaneEventArgs) Handles UltraDockManager1.PaneActivate
        If e.Pane.Control Is Me.UltraFormattedTextEditor2 Then
            Me.UltraDockManager1.PaneFromControl(Me.UltraFormattedTextEditor1).Activate()
        End If
        ' pnlPanel1 and ultraPanel1 share the designer's tab group with ultraExplorerBar1, so both
        ' fall back to it.
        If e.Pane.Control Is Me.pnlPanel1 Then
            Me.UltraDockManager1.PaneFromControl(Me.ultraExplorerBar1).Activate()
        End If
        If e.Pane.Control Is Me.ultraPanel1 Then
            Me.UltraDockManager1.PaneFromControl(Me.ultraExplorerBar1).Activate()
        End If
    End Sub

End Class
