Imports Infragistics.Win.FormattedLinkLabel
Imports Infragistics.Win.UltraWinDock

''' <summary>The jobs of ../shared/JOBS.md, through Form1 as the program makes and shows it.</summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each Fact and disposes it afterwards, so each test gets a
    ''' fresh form.
    ''' </summary>
    Private ReadOnly form As New Form1()

    ''' <summary>
    ''' Show raises the form's Load event, and DoEvents runs the pending window messages, so each
    ''' test sees the form as it is displayed.
    ''' </summary>
    Public Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' This searches only the form's own child controls. Single fails unless exactly one docking
    ''' area is on that side.
    ''' </summary>
    Private Function Area(side As DockStyle) As WindowDockingArea
        Return form.Controls.OfType(Of WindowDockingArea)().Single(Function(a) a.Dock = side)
    End Function

    ''' <summary>
    ''' Place adds one ToolStrip for each tab group, so this expects the area to hold exactly one
    ''' tab group.
    ''' </summary>
    Private Shared Function Tabs(dockingArea As WindowDockingArea) As ToolStripItemCollection
        Return dockingArea.Controls.OfType(Of ToolStrip)().Single().Items
    End Function

    Private Shared Function TabTexts(dockingArea As WindowDockingArea) As String()
        Return Tabs(dockingArea).Cast(Of ToolStripItem)().Select(Function(tab) tab.Text).ToArray()
    End Function

    ''' <summary>
    ''' ShowSelected checks only the button at SelectedTabIndex in a tab group, so exactly one tab
    ''' is checked.
    ''' </summary>
    Private Shared Function SelectedTab(dockingArea As WindowDockingArea) As String
        Return Tabs(dockingArea).OfType(Of ToolStripButton)().Single(Function(tab) tab.Checked).Text
    End Function

    ''' <summary>
    ''' ShowArea reuses the designer's WindowDockingArea1 because the panes' controls already sit in
    ''' windows this manager owns. The tab order follows Panes.
    ''' </summary>
    <Fact>
    Public Sub J1_DesignerTabGroupIsDockedRightWithUltraPanel1Shown()
        Dim right = Area(DockStyle.Right)
        Assert.Same(form.WindowDockingArea1, right)
        Assert.Equal({"ultraExplorerBar1", "pnlPanel1", "ultraPanel1"}, TabTexts(right))
        Assert.Equal("ultraPanel1", SelectedTab(right))
        Assert.True(form.ultraPanel1.Visible)
        Assert.False(form.ultraExplorerBar1.Visible)
        Assert.False(form.pnlPanel1.Visible)
    End Sub

    <Fact>
    Public Sub J2_LoadBuildsLeftTabGroupOfColouredEditors()
        Dim left = Area(DockStyle.Left)
        Assert.Equal({"Text Editor 1", "Text Editor 2", "Text Editor 3"}, TabTexts(left))
        Assert.True(left.Contains(form.UltraFormattedTextEditor1))
        Assert.True(left.Contains(form.UltraFormattedTextEditor2))
        Assert.True(left.Contains(form.UltraFormattedTextEditor3))
        Assert.Equal(Color.Blue, form.UltraFormattedTextEditor1.BackColor)
        Assert.Equal(Color.Red, form.UltraFormattedTextEditor2.BackColor)
        ' Editor 3 is compared against a fresh editor, so the check holds whatever the default
        ' background is.
        Assert.Equal(New UltraFormattedTextEditor().BackColor, form.UltraFormattedTextEditor3.BackColor)
        Assert.Equal("UltraFormattedTextEditor1", form.UltraFormattedTextEditor1.Value)
    End Sub

    <Fact>
    Public Sub J3_DisabledTabsRedirectActivation()
        Dim activated As New List(Of Control)
        ' Handlers run in the order they were added. This one follows Form1's and records each
        ' pane as its PaneActivate finishes.
        AddHandler form.UltraDockManager1.PaneActivate, Sub(sender, e) activated.Add(e.Pane.Control)
        Dim left = Area(DockStyle.Left)
        Dim right = Area(DockStyle.Right)

        DirectCast(Tabs(left)(1), ToolStripButton).PerformClick()
        ' Form1's handler runs first, so the redirect's event is recorded before the click's own.
        Assert.Equal(New Control() {form.UltraFormattedTextEditor1, form.UltraFormattedTextEditor2}, activated)
        ' The redirected activation runs inside the click's own Activate, after the click has set
        ' SelectedTabIndex to 1. It then resets the index to 0, so tab 0 stays selected.
        Assert.Equal("Text Editor 1", SelectedTab(left))
        Assert.True(form.UltraFormattedTextEditor1.Visible)
        Assert.False(form.UltraFormattedTextEditor2.Visible)

        form.UltraDockManager1.PaneFromControl(form.UltraFormattedTextEditor3).Activate()
        Assert.Equal("Text Editor 3", SelectedTab(left))
        Assert.True(form.UltraFormattedTextEditor3.Visible)

        ' Activating pnlPanel1 is expected to end on the explorer bar's tab. ultraPanel1 below is
        ' expected to do the same.
        form.UltraDockManager1.PaneFromControl(form.pnlPanel1).Activate()
        Assert.Equal("ultraExplorerBar1", SelectedTab(right))
        Assert.True(form.ultraExplorerBar1.Visible)
        Assert.False(form.pnlPanel1.Visible)

        form.UltraDockManager1.PaneFromControl(form.ultraPanel1).Activate()
        Assert.Equal("ultraExplorerBar1", SelectedTab(right))
        Assert.True(form.ultraExplorerBar1.Visible)
        Assert.False(form.ultraPanel1.Visible)
    End Sub

End Class
