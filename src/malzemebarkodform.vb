' Declares the fields of a partial class of a DevExpress XtraForm marked as designer-generated:
' combo boxes, labels, bar and popup menu items, two timers, two image collections, grid columns,
' editor repository items and four private state fields. Each field from ımageCollection1 through
' RepositoryItemImageComboBox3 is declared WithEvents, so methods of the class can attach to that
' control's events with Handles clauses. Assigning a new object to such a field moves those
' handlers to the new object.
Imports System
Imports System.Threading
Imports System.Runtime.InteropServices

Imports DevExpress.Images
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control

Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class malzemebarkodform
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the fields that follow, this one is Protected Friend, so a form that inherits from
    ''' this class can reach the image collection, as can code in the same assembly.
    ''' </summary>
    Protected Friend WithEvents ımageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ozkod3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ozkod2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gruplist As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem10 As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' This field and Timer1 are WinForms timers, whose Tick event fires on the UI thread, so their
    ''' handlers can update controls directly without marshalling calls.
    ''' </summary>
    Friend WithEvents yukletimer As System.Windows.Forms.Timer
    Friend WithEvents BarStaticItem5 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem6 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem7 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem9 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem8 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ımageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents l1 As DevExpress.XtraEditors.ImageListBoxControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Repository items hold editor settings that grid columns can share through their ColumnEdit
    ''' property, instead of being placed on the form as controls.
    ''' </summary>
    Friend WithEvents RepositoryItemTimeEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Image combo box repository items map stored cell values to display text and an image index,
    ''' which can refer to an image collection such as the two declared here.
    ''' </summary>
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents gruplamacek As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox

    ''' <summary>
    ''' These are plain state fields without events. The strings start as Nothing and suredakika
    ''' starts at 0 until code in the class assigns them, so any reader of these fields must handle
    ''' those default values.
    ''' </summary>
    Private kasa As String
    Private suredakika As Integer
    Private localrstgenel As String
    Private barkodal As String

End Class
