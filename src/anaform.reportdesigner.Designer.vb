Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UserDesigner.Extensions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting

Partial Class anaform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents RecentlyUsedItemsComboBox1 As DevExpress.XtraReports.UserDesigner.RecentlyUsedItemsComboBox
    Friend WithEvents DesignRepositoryItemComboBox1 As DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox
    Friend WithEvents panelContainer2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents PropertyGridDockPanel1_Container As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents ErrorListDockPanel1 As DevExpress.XtraReports.UserDesigner.ErrorListDockPanel
    Friend WithEvents GroupAndSortDockPanel1 As DevExpress.XtraReports.UserDesigner.GroupAndSortDockPanel
    Friend WithEvents ReportExplorerDockPanel1 As DevExpress.XtraReports.UserDesigner.ReportExplorerDockPanel
    Friend WithEvents DesignControlContainer1 As DevExpress.XtraReports.UserDesigner.DesignControlContainer
    Friend WithEvents PropertyGridDockPanel1 As DevExpress.XtraReports.UserDesigner.PropertyGridDockPanel
    Friend WithEvents FieldListDockPanel1 As DevExpress.XtraReports.UserDesigner.FieldListDockPanel
    Friend WithEvents Bar4 As DevExpress.XtraBars.Bar
    Friend WithEvents CommandBarItem50 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents DesignRepositoryItemComboBox2 As DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox
    Friend WithEvents XrZoomBarEditItem1 As DevExpress.XtraReports.UserDesigner.XRZoomBarEditItem
    Friend WithEvents CommandBarItem49 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents CommandBarItem48 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents BarMdiChildrenListItem1 As DevExpress.XtraBars.BarMdiChildrenListItem
    Friend WithEvents CommandBarItem47 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem46 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem45 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarCheckItem1 As DevExpress.XtraReports.UserDesigner.CommandBarCheckItem
    Friend WithEvents BarSubItem20 As BarSubItem
    Friend WithEvents CommandBarItem44 As CommandBarItem
    Friend WithEvents CommandBarItem43 As CommandBarItem
    Friend WithEvents CommandBarItem42 As CommandBarItem
    Friend WithEvents CommandBarItem41 As CommandBarItem
    Friend WithEvents CommandBarItem40 As CommandBarItem
    Friend WithEvents CommandBarItem39 As CommandBarItem
    Friend WithEvents BarSubItem19 As BarSubItem
    Friend WithEvents BarSubItem18 As BarSubItem
    Friend WithEvents BarSubItem17 As BarSubItem
    Friend WithEvents BarSubItem16 As BarSubItem
    Friend WithEvents BarSubItem15 As BarSubItem
    Friend WithEvents BarSubItem14 As BarSubItem
    Friend WithEvents BarSubItem13 As BarSubItem
    Friend WithEvents BarSubItem12 As BarSubItem
    Friend WithEvents BarSubItem11 As BarSubItem
    Friend WithEvents BarDockPanelsListItem1 As BarDockPanelsListItem
    Friend WithEvents BarSubItem10 As BarSubItem
    Friend WithEvents XrBarToolbarsListItem1 As XRBarToolbarsListItem
    Friend WithEvents BarSubItem9 As BarSubItem
    Friend WithEvents BarReportTabButtonsListItem1 As BarReportTabButtonsListItem
    Friend WithEvents BarSubItem8 As BarSubItem
    Friend WithEvents BarSubItem7 As BarSubItem
    Friend WithEvents BarSubItem6 As BarSubItem
    Friend WithEvents BarStaticItem4 As BarStaticItem
    Friend WithEvents CommandBarItem38 As CommandBarItem
    Friend WithEvents CommandBarItem37 As CommandBarItem
    Friend WithEvents CommandBarItem36 As CommandBarItem
    Friend WithEvents CommandBarItem35 As CommandBarItem
    Friend WithEvents CommandBarItem34 As CommandBarItem
    Friend WithEvents CommandBarItem33 As CommandBarItem
    Friend WithEvents CommandBarItem32 As CommandBarItem
    Friend WithEvents CommandBarItem31 As CommandBarItem
    Friend WithEvents CommandBarItem30 As CommandBarItem
    Friend WithEvents CommandBarItem29 As CommandBarItem
    Friend WithEvents CommandBarItem28 As CommandBarItem
    Friend WithEvents CommandBarItem27 As CommandBarItem
    Friend WithEvents CommandBarItem26 As CommandBarItem
End Class
