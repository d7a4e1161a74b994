' Stand-in for DevExpress XtraReports UserDesigner (not served here): the report designer's bars, items and dock panels as plain bar items and panels that keep their settings.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking

Namespace DevExpress.XtraReports.UserDesigner
    ''' <summary>
    ''' Only two commands exist here, whereas DevExpress's ReportCommand lists many more.
    ''' </summary>
    Public Enum ReportCommand
        ShowTabbedInterface
        ShowWindowInterface
    End Enum

    Public Partial Class CommandBarItem
        Inherits BarButtonItem
    End Class

    Public Partial Class CommandColorBarItem
        Inherits CommandBarItem
    End Class

    Public Partial Class CommandBarCheckItem
        Inherits BarCheckItem
        ''' <summary>
        ''' These are only stored in this stub; in DevExpress, checking the item runs CheckedCommand
        ''' in the designer and unchecking it runs UncheckedCommand.
        ''' </summary>
        Public Property BindableChecked As Boolean
        Public Property CheckedCommand As ReportCommand
        Public Property UncheckedCommand As ReportCommand
    End Class

    Public Partial Class XRZoomBarEditItem
        Inherits BarEditItem
    End Class

    Public Partial Class BarDockPanelsListItem
        Inherits BarItem
        Public Property ShowCustomizationItem As Boolean = True
        Public Property ShowDockPanels As Boolean = True
        Public Property ShowToolbars As Boolean = True
    End Class

    Public Partial Class XRBarToolbarsListItem
        Inherits BarItem
    End Class

    Public Partial Class BarReportTabButtonsListItem
        Inherits BarItem
    End Class

    Public Partial Class DesignBar
        Inherits Bar
    End Class

    Public Partial Class DesignRepositoryItemComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    End Class

    Public Partial Class RecentlyUsedItemsComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    End Class

    Public Partial Class DesignControlContainer
        Inherits ControlContainer
    End Class

    Public Partial Class DesignDockPanel
        Inherits DockPanel
    End Class

    Public Partial Class ErrorListDockPanel
        Inherits DesignDockPanel
    End Class

    Public Partial Class GroupAndSortDockPanel
        Inherits DesignDockPanel
    End Class

    Public Partial Class ReportExplorerDockPanel
        Inherits DesignDockPanel
    End Class

    Public Partial Class PropertyGridDockPanel
        Inherits DesignDockPanel
    End Class

    Public Partial Class FieldListDockPanel
        Inherits DesignDockPanel
    End Class
End Namespace
