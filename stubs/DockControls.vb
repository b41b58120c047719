' Stand-in for the controls of the commercial Infragistics.Win docking library, written from this
' program's calls alone: not the real library.
Namespace Infragistics.Win.UltraWinDock

    ''' <summary>The strip along one edge of the host that shows a dock area.</summary>
    Public Class WindowDockingArea
        Inherits Panel
        Public Property Owner As UltraDockManager
    End Class

    ''' <summary>The window that holds one control pane's control.</summary>
    Public Class DockableWindow
        Inherits Panel
        Public Property Owner As UltraDockManager
    End Class

    ''' <summary>Where unpinned panes' tabs would stand: no pane is unpinned here, so it stays a plain control.</summary>
    Public Class UnpinnedTabArea
        Inherits Control
        Public Property Owner As UltraDockManager
    End Class

    ''' <summary>Where an unpinned pane would slide out: no pane is unpinned here, so it stays a plain control.</summary>
    Public Class AutoHideControl
        Inherits Control
        Public Property Owner As UltraDockManager
    End Class

End Namespace
