' Declares the ribbon form's components as Friend WithEvents fields: ribbon bar buttons, static,
' header and edit items, navigation bar groups, items and separators, an MDI tab manager, a dock
' manager, a behavior manager, an image collection and two WinForms timers. Friend lets other code
' in the assembly reach each control directly. WithEvents lets handlers attach through Handles
' clauses to whatever instance the field currently holds. The DesignerGenerated attribute marks
' these declarations as kept by the Windows Forms designer, which rewrites them when the form is
' edited visually.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Threading
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports System.ComponentModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class anaform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Clicking any BarButtonItem here raises ItemClick. Because the field is WithEvents, assigning
    ''' a new instance moves Handles-bound handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents calvabex As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Shows MDI child forms as tabs. Only forms whose MdiParent is this manager's MdiParent get a
    ''' tab.
    ''' </summary>
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents BackstageViewButtonItem1 As DevExpress.XtraBars.Ribbon.BackstageViewButtonItem
    ''' <summary>
    ''' A NavBarGroup shows items only through links, so a NavBarItem field below is visible only
    ''' once it is linked into a group.
    ''' </summary>
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem4 As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' Separator items draw a divider between neighbouring item links and raise no click of their
    ''' own.
    ''' </summary>
    Friend WithEvents NavBarSeparatorItem1 As DevExpress.XtraNavBar.NavBarSeparatorItem
    Friend WithEvents NavBarItem5 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem6 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem7 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem8 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem9 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem10 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem11 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarSeparatorItem2 As DevExpress.XtraNavBar.NavBarSeparatorItem
    Friend WithEvents NavBarItem12 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem13 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem14 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem15 As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' A BarStaticItem displays text and takes no input. Its Caption is the value to change when
    ''' updating what the bar shows.
    ''' </summary>
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents NavBarItem16 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem17 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarItem18 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem19 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem20 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem21 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem22 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem23 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem24 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem25 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem26 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem27 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem28 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents BarHeaderItem1 As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarEditItem3 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Holds progress-bar editor settings. A BarEditItem shows it only when its Edit property
    ''' points here, and the shown value lives in that BarEditItem's EditValue.
    ''' </summary>
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem4 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Check-box editor settings. The checked state is read and written through the EditValue of
    ''' the BarEditItem using it, not through this repository item.
    ''' </summary>
    Friend WithEvents toptancek As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BarStaticItem5 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem6 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can touch controls
    ''' without Invoke. It ticks only while Enabled, every Interval milliseconds.
    ''' </summary>
    Friend WithEvents GncTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Images here are fetched by index, so inserting or reordering images changes which picture
    ''' every index-based reference shows.
    ''' </summary>
    Friend WithEvents ımageCollection1 As DevExpress.Utils.ImageCollection
    ''' <summary>
    ''' Runs independently of GncTimer, with its own Interval and Enabled state.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Like the other static items, it only displays its Caption, so any text it shows has to be
    ''' assigned to it.
    ''' </summary>
    Friend WithEvents gnctimernotex As DevExpress.XtraBars.BarStaticItem

End Class
