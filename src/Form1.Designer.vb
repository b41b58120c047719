<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DockAreaPane1 As Infragistics.Win.UltraWinDock.DockAreaPane = New Infragistics.Win.UltraWinDock.DockAreaPane(Infragistics.Win.UltraWinDock.DockedLocation.DockedRight, New System.Guid("f01dd12a-c3bf-4661-a4cd-d6489efb1fc5"))
        Dim DockableControlPane1 As Infragistics.Win.UltraWinDock.DockableControlPane = New Infragistics.Win.UltraWinDock.DockableControlPane(New System.Guid("818d6405-e4bc-45f9-9ead-06f5654c45c0"), New System.Guid("00000000-0000-0000-0000-000000000000"), -1, New System.Guid("f01dd12a-c3bf-4661-a4cd-d6489efb1fc5"), -1)
        Dim DockableControlPane2 As Infragistics.Win.UltraWinDock.DockableControlPane = New Infragistics.Win.UltraWinDock.DockableControlPane(New System.Guid("4058ea6e-c423-4e7e-a0e7-f4355c478ee8"), New System.Guid("00000000-0000-0000-0000-000000000000"), -1, New System.Guid("f01dd12a-c3bf-4661-a4cd-d6489efb1fc5"), -1)
        Dim DockableControlPane3 As Infragistics.Win.UltraWinDock.DockableControlPane = New Infragistics.Win.UltraWinDock.DockableControlPane(New System.Guid("8671fc8c-db5f-4b81-a97a-73f479470360"), New System.Guid("00000000-0000-0000-0000-000000000000"), -1, New System.Guid("f01dd12a-c3bf-4661-a4cd-d6489efb1fc5"), -1)
        Dim UltraExplorerBarGroup1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup()
        Dim UltraExplorerBarItem1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarGroup2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup()
        Dim UltraExplorerBarItem2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraDockManager1 = New Infragistics.Win.UltraWinDock.UltraDockManager(Me.components)
        Me._Form1UnpinnedTabAreaLeft = New Infragistics.Win.UltraWinDock.UnpinnedTabArea()
        Me._Form1UnpinnedTabAreaRight = New Infragistics.Win.UltraWinDock.UnpinnedTabArea()
        Me._Form1UnpinnedTabAreaTop = New Infragistics.Win.UltraWinDock.UnpinnedTabArea()
        Me._Form1UnpinnedTabAreaBottom = New Infragistics.Win.UltraWinDock.UnpinnedTabArea()
        Me._Form1AutoHideControl = New Infragistics.Win.UltraWinDock.AutoHideControl()
        Me.UltraFormattedTextEditor1 = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraFormattedTextEditor2 = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraFormattedTextEditor3 = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.ultraExplorerBar1 = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar()
        Me.WindowDockingArea1 = New Infragistics.Win.UltraWinDock.WindowDockingArea()
        Me.DockableWindow1 = New Infragistics.Win.UltraWinDock.DockableWindow()
        Me.pnlPanel1 = New System.Windows.Forms.Panel()
        Me.DockableWindow4 = New Infragistics.Win.UltraWinDock.DockableWindow()
        Me.ultraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.DockableWindow2 = New Infragistics.Win.UltraWinDock.DockableWindow()
        CType(Me.UltraDockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ultraExplorerBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WindowDockingArea1.SuspendLayout()
        Me.DockableWindow1.SuspendLayout()
        Me.DockableWindow4.SuspendLayout()
        Me.ultraPanel1.SuspendLayout()
        Me.DockableWindow2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraDockManager1
        '
        Me.UltraDockManager1.CompressUnpinnedTabs = False
        DockAreaPane1.ChildPaneStyle = Infragistics.Win.UltraWinDock.ChildPaneStyle.TabGroup
        DockableControlPane1.Control = Me.ultraExplorerBar1
        DockableControlPane1.Key = "EB1"
        DockableControlPane1.OriginalControlBounds = New System.Drawing.Rectangle(292, 25, 175, 230)
        DockableControlPane1.Size = New System.Drawing.Size(100, 100)
        DockableControlPane1.Text = "ultraExplorerBar1"
        DockableControlPane2.Control = Me.pnlPanel1
        DockableControlPane2.Key = "P2"
        DockableControlPane2.OriginalControlBounds = New System.Drawing.Rectangle(71, 202, 138, 213)
        DockableControlPane2.Size = New System.Drawing.Size(100, 100)
        DockableControlPane2.Text = "pnlPanel1"
        DockableControlPane3.Control = Me.ultraPanel1
        DockableControlPane3.OriginalControlBounds = New System.Drawing.Rectangle(255, 99, 149, 307)
        DockableControlPane3.Size = New System.Drawing.Size(100, 100)
        DockableControlPane3.Text = "ultraPanel1"
        DockAreaPane1.Panes.AddRange(New Infragistics.Win.UltraWinDock.DockablePaneBase() {DockableControlPane1, DockableControlPane2, DockableControlPane3})
        DockAreaPane1.SelectedTabIndex = 2
        DockAreaPane1.Size = New System.Drawing.Size(168, 463)
        Me.UltraDockManager1.DockAreas.AddRange(New Infragistics.Win.UltraWinDock.DockAreaPane() {DockAreaPane1})
        Me.UltraDockManager1.HostControl = Me
        '
        '_Form1UnpinnedTabAreaLeft
        '
        Me._Form1UnpinnedTabAreaLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me._Form1UnpinnedTabAreaLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Form1UnpinnedTabAreaLeft.Location = New System.Drawing.Point(0, 0)
        Me._Form1UnpinnedTabAreaLeft.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me._Form1UnpinnedTabAreaLeft.Name = "_Form1UnpinnedTabAreaLeft"
        Me._Form1UnpinnedTabAreaLeft.Owner = Me.UltraDockManager1
        Me._Form1UnpinnedTabAreaLeft.Size = New System.Drawing.Size(0, 463)
        Me._Form1UnpinnedTabAreaLeft.TabIndex = 0
        '
        '_Form1UnpinnedTabAreaRight
        '
        Me._Form1UnpinnedTabAreaRight.Dock = System.Windows.Forms.DockStyle.Right
        Me._Form1UnpinnedTabAreaRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Form1UnpinnedTabAreaRight.Location = New System.Drawing.Point(612, 0)
        Me._Form1UnpinnedTabAreaRight.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me._Form1UnpinnedTabAreaRight.Name = "_Form1UnpinnedTabAreaRight"
        Me._Form1UnpinnedTabAreaRight.Owner = Me.UltraDockManager1
        Me._Form1UnpinnedTabAreaRight.Size = New System.Drawing.Size(0, 463)
        Me._Form1UnpinnedTabAreaRight.TabIndex = 1
        '
        '_Form1UnpinnedTabAreaTop
        '
        Me._Form1UnpinnedTabAreaTop.Dock = System.Windows.Forms.DockStyle.Top
        Me._Form1UnpinnedTabAreaTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Form1UnpinnedTabAreaTop.Location = New System.Drawing.Point(0, 0)
        Me._Form1UnpinnedTabAreaTop.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me._Form1UnpinnedTabAreaTop.Name = "_Form1UnpinnedTabAreaTop"
        Me._Form1UnpinnedTabAreaTop.Owner = Me.UltraDockManager1
        Me._Form1UnpinnedTabAreaTop.Size = New System.Drawing.Size(612, 0)
        Me._Form1UnpinnedTabAreaTop.TabIndex = 2
        '
        '_Form1UnpinnedTabAreaBottom
        '
        Me._Form1UnpinnedTabAreaBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._Form1UnpinnedTabAreaBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Form1UnpinnedTabAreaBottom.Location = New System.Drawing.Point(0, 463)
        Me._Form1UnpinnedTabAreaBottom.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me._Form1UnpinnedTabAreaBottom.Name = "_Form1UnpinnedTabAreaBottom"
        Me._Form1UnpinnedTabAreaBottom.Owner = Me.UltraDockManager1
        Me._Form1UnpinnedTabAreaBottom.Size = New System.Drawing.Size(612, 0)
        Me._Form1UnpinnedTabAreaBottom.TabIndex = 3
        '
        '_Form1AutoHideControl
        '
        Me._Form1AutoHideControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Form1AutoHideControl.Location = New System.Drawing.Point(0, 0)
        Me._Form1AutoHideControl.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me._Form1AutoHideControl.Name = "_Form1AutoHideControl"
        Me._Form1AutoHideControl.Owner = Me.UltraDockManager1
        Me._Form1AutoHideControl.Size = New System.Drawing.Size(0, 0)
        Me._Form1AutoHideControl.TabIndex = 4
        '
        'UltraFormattedTextEditor1
        '
        Me.UltraFormattedTextEditor1.Location = New System.Drawing.Point(25, 80)
        Me.UltraFormattedTextEditor1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.UltraFormattedTextEditor1.Name = "UltraFormattedTextEditor1"
        Me.UltraFormattedTextEditor1.Size = New System.Drawing.Size(185, 19)
        Me.UltraFormattedTextEditor1.TabIndex = 5
        Me.UltraFormattedTextEditor1.Value = "UltraFormattedTextEditor1"
        '
        'UltraFormattedTextEditor2
        '
        Me.UltraFormattedTextEditor2.Location = New System.Drawing.Point(25, 103)
        Me.UltraFormattedTextEditor2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.UltraFormattedTextEditor2.Name = "UltraFormattedTextEditor2"
        Me.UltraFormattedTextEditor2.Size = New System.Drawing.Size(178, 19)
        Me.UltraFormattedTextEditor2.TabIndex = 6
        Me.UltraFormattedTextEditor2.Value = "UltraFormattedTextEditor2"
        '
        'UltraFormattedTextEditor3
        '
        Me.UltraFormattedTextEditor3.Location = New System.Drawing.Point(25, 126)
        Me.UltraFormattedTextEditor3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.UltraFormattedTextEditor3.Name = "UltraFormattedTextEditor3"
        Me.UltraFormattedTextEditor3.Size = New System.Drawing.Size(162, 19)
        Me.UltraFormattedTextEditor3.TabIndex = 7
        Me.UltraFormattedTextEditor3.Value = "UltraFormattedTextEditor3"
        '
        'ultraExplorerBar1
        '
        UltraExplorerBarItem1.Text = "New Item"
        UltraExplorerBarGroup1.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem1})
        UltraExplorerBarGroup1.Text = "New Group"
        UltraExplorerBarItem2.Text = "New Item"
        UltraExplorerBarGroup2.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem2})
        UltraExplorerBarGroup2.Text = "New Group"
        Me.ultraExplorerBar1.Groups.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup() {UltraExplorerBarGroup1, UltraExplorerBarGroup2})
        Me.ultraExplorerBar1.Location = New System.Drawing.Point(0, 18)
        Me.ultraExplorerBar1.Name = "ultraExplorerBar1"
        Me.ultraExplorerBar1.Size = New System.Drawing.Size(168, 423)
        Me.ultraExplorerBar1.TabIndex = 8
        '
        'WindowDockingArea1
        '
        Me.WindowDockingArea1.Controls.Add(Me.DockableWindow1)
        Me.WindowDockingArea1.Controls.Add(Me.DockableWindow4)
        Me.WindowDockingArea1.Controls.Add(Me.DockableWindow2)
        Me.WindowDockingArea1.Dock = System.Windows.Forms.DockStyle.Right
        Me.WindowDockingArea1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowDockingArea1.Location = New System.Drawing.Point(439, 0)
        Me.WindowDockingArea1.Name = "WindowDockingArea1"
        Me.WindowDockingArea1.Owner = Me.UltraDockManager1
        Me.WindowDockingArea1.Size = New System.Drawing.Size(173, 463)
        Me.WindowDockingArea1.TabIndex = 9
        '
        'DockableWindow1
        '
        Me.DockableWindow1.Controls.Add(Me.ultraExplorerBar1)
        Me.DockableWindow1.Location = New System.Drawing.Point(-10000, 0)
        Me.DockableWindow1.Name = "DockableWindow1"
        Me.DockableWindow1.Owner = Me.UltraDockManager1
        Me.DockableWindow1.Size = New System.Drawing.Size(168, 443)
        Me.DockableWindow1.TabIndex = 10
        '
        'pnlPanel1
        '
        Me.pnlPanel1.BackColor = System.Drawing.Color.White
        Me.pnlPanel1.Location = New System.Drawing.Point(0, 18)
        Me.pnlPanel1.Name = "pnlPanel1"
        Me.pnlPanel1.Size = New System.Drawing.Size(168, 423)
        Me.pnlPanel1.TabIndex = 10
        '
        'DockableWindow4
        '
        Me.DockableWindow4.Controls.Add(Me.pnlPanel1)
        Me.DockableWindow4.Location = New System.Drawing.Point(-10000, 0)
        Me.DockableWindow4.Name = "DockableWindow4"
        Me.DockableWindow4.Owner = Me.UltraDockManager1
        Me.DockableWindow4.Size = New System.Drawing.Size(168, 443)
        Me.DockableWindow4.TabIndex = 11
        '
        'ultraPanel1
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Me.ultraPanel1.Appearance = Appearance1
        Me.ultraPanel1.Location = New System.Drawing.Point(0, 18)
        Me.ultraPanel1.Name = "ultraPanel1"
        Me.ultraPanel1.Size = New System.Drawing.Size(168, 423)
        Me.ultraPanel1.TabIndex = 10
        '
        'DockableWindow2
        '
        Me.DockableWindow2.Controls.Add(Me.ultraPanel1)
        Me.DockableWindow2.Location = New System.Drawing.Point(5, 0)
        Me.DockableWindow2.Name = "DockableWindow2"
        Me.DockableWindow2.Owner = Me.UltraDockManager1
        Me.DockableWindow2.Size = New System.Drawing.Size(168, 443)
        Me.DockableWindow2.TabIndex = 12
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 463)
        Me.Controls.Add(Me._Form1AutoHideControl)
        Me.Controls.Add(Me.UltraFormattedTextEditor3)
        Me.Controls.Add(Me.UltraFormattedTextEditor2)
        Me.Controls.Add(Me.UltraFormattedTextEditor1)
        Me.Controls.Add(Me.WindowDockingArea1)
        Me.Controls.Add(Me._Form1UnpinnedTabAreaBottom)
        Me.Controls.Add(Me._Form1UnpinnedTabAreaTop)
        Me.Controls.Add(Me._Form1UnpinnedTabAreaRight)
        Me.Controls.Add(Me._Form1UnpinnedTabAreaLeft)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.UltraDockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ultraExplorerBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WindowDockingArea1.ResumeLayout(False)
        Me.DockableWindow1.ResumeLayout(False)
        Me.DockableWindow4.ResumeLayout(False)
        Me.ultraPanel1.ResumeLayout(False)
        Me.DockableWindow2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraDockManager1 As Infragistics.Win.UltraWinDock.UltraDockManager
    Friend WithEvents _Form1AutoHideControl As Infragistics.Win.UltraWinDock.AutoHideControl
    Friend WithEvents _Form1UnpinnedTabAreaBottom As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _Form1UnpinnedTabAreaTop As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _Form1UnpinnedTabAreaRight As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _Form1UnpinnedTabAreaLeft As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents UltraFormattedTextEditor2 As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents UltraFormattedTextEditor1 As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents UltraFormattedTextEditor3 As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents ultraExplorerBar1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar
    Friend WithEvents WindowDockingArea1 As Infragistics.Win.UltraWinDock.WindowDockingArea
    Friend WithEvents DockableWindow1 As Infragistics.Win.UltraWinDock.DockableWindow
    Friend WithEvents pnlPanel1 As System.Windows.Forms.Panel
    Friend WithEvents DockableWindow4 As Infragistics.Win.UltraWinDock.DockableWindow
    Friend WithEvents ultraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents DockableWindow2 As Infragistics.Win.UltraWinDock.DockableWindow

End Class
