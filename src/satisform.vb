Imports System.ComponentModel
Imports System.Data.SQLite
Imports DevExpress
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.LookAndFeel
Imports System.Security.Cryptography
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field lets any method in this class with a Handles clause on it
    ''' receive its events. Assigning a new control to the field moves those handlers to the new
    ''' instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents il As DevExpress.XtraEditors.TextEdit
    Friend WithEvents vd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents vno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents yetkili As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ckod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A CheckEdit exposes its state through Checked and raises CheckedChanged on every change,
    ''' whether the user clicks it or code sets Checked.
    ''' </summary>
    Friend WithEvents EfatCek As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents caributton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents efatpic As System.Windows.Forms.PictureBox
    Friend WithEvents earsivpic As System.Windows.Forms.PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' GridView1 is the view that draws GridControl1's rows. The GridColumn fields below belong to
    ''' it, and each column takes its values from the data source field named in its FieldName.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The numbers in the column names do not set display order. On screen the columns follow each
    ''' column's VisibleIndex, and a column whose VisibleIndex is below zero is hidden.
    ''' </summary>
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents barkodtex As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton18 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A PopupContainerEdit shows a PopupContainerControl as its dropdown only when that control is
    ''' assigned to its Properties.PopupControl. PopupContainerEdit1 and Hmcontrol can each host one
    ''' such container.
    ''' </summary>
    Friend WithEvents PopupContainerEdit1 As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton32 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' An ImageComboBoxEdit returns the Value of the selected item through EditValue, which can
    ''' differ from the description shown to the user, so the stored key should be read from
    ''' EditValue.
    ''' </summary>
    Friend WithEvents usercombo As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents kapalicek As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' These are Windows Forms Panel fields on the form itself. They are separate objects from the
    ''' Panel1 and Panel2 properties that SplitContainerControl1 and SplitContainerControl2 expose
    ''' for their two halves.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents netlabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Repository items are editor templates that grid columns use for in-cell editing. One item
    ''' can be assigned to several columns, so changing its properties affects every column that
    ''' shares it.
    ''' </summary>
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents SimpleButton23 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms, and only then does the
    ''' dialog's Font property hold the font that was picked.
    ''' </summary>
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents Hmbuttonvirgul As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbuttonsil As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbuttonesit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbutton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton38 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmcontrol As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents Hmbuttonarti As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbuttonyuzde As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbuttoneksi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbuttoncarpi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Hmbuttonbolu As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A MemoEdit accepts several lines, so its Text can contain line breaks that any single-line
    ''' parsing must split or strip.
    ''' </summary>
    Friend WithEvents HmMainText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents HmLastText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton24 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents iadecek As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread and only while Enabled is True, so its
    ''' handler may update controls directly without Invoke, but a slow handler holds up other UI
    ''' work.
    ''' </summary>
    Friend WithEvents kasaacilistimer As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton25 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton26 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sonfistutartex As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents departmantex As System.Windows.Forms.Label
    Friend WithEvents hediyeceklabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Like kasaacilistimer, this timer ticks on the UI thread, with its own Interval and its own
    ''' enabled state.
    ''' </summary>
    Friend WithEvents hediyecektimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Dim at class level makes satlistfont a private field that stays Nothing until code assigns a
    ''' Font. Because a Font holds GDI resources, the components container releases it only if the
    ''' font is added to that container.
    ''' </summary>
    Dim satlistfont As Font
End Class
