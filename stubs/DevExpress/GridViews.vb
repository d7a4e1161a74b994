' Stand-in for DevExpress XtraGrid views (not served here): the GridView holds the columns, looks and options of a GridControl and answers for its rows.
Imports System.Xml
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base
    Public Partial Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As DevExpress.XtraGrid.GridControl
        Private _init As Integer

        Public Property Name As String = ""

        Public Property GridControl As DevExpress.XtraGrid.GridControl
            Get
                Return _grid
            End Get
            Set(value As DevExpress.XtraGrid.GridControl)
                _grid = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
                LayoutChanged()
            End Set
        End Property

        Friend ReadOnly Property Initializing As Boolean
            Get
                Return _init > 0
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _init > 0 Then _init -= 1
            LayoutChanged()
        End Sub

        Friend Sub LayoutChanged()
            If _init = 0 AndAlso _grid IsNot Nothing AndAlso _grid.MainView Is Me Then _grid.RefreshView()
        End Sub

        Friend Sub LookChanged()
            If _init = 0 AndAlso _grid IsNot Nothing AndAlso _grid.MainView Is Me Then _grid.ApplyLook()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Delegate Sub RowIndicatorCustomDrawEventHandler(sender As Object, e As RowIndicatorCustomDrawEventArgs)

    Public Partial Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.BaseView

        Private _indicatorWidth As Integer = -1

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public Property ViewCaption As String = ""
        Public Property ViewCaptionHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property DetailHeight As Integer = 350
        Public Property GroupRowHeight As Integer = -1
        Public Property FocusRectStyle As DrawFocusRectStyle = DrawFocusRectStyle.CellFocus

        Public Event CustomDrawRowIndicator As RowIndicatorCustomDrawEventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            For Each a As DevExpress.Utils.AppearanceObject In New DevExpress.Utils.AppearanceObject() {Appearance.Row, Appearance.EvenRow, Appearance.FocusedRow, Appearance.HeaderPanel, Appearance.ViewCaption}
                AddHandler a.Changed, Sub(s, e) LookChanged()
            Next
        End Sub

        Public Property IndicatorWidth As Integer
            Get
                Return _indicatorWidth
            End Get
            Set(value As Integer)
                If value = _indicatorWidth Then Return
                _indicatorWidth = value
                If GridControl IsNot Nothing Then GridControl.UpdateIndicatorWidth()
            End Set
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                If GridControl Is Nothing OrElse GridControl.List Is Nothing Then Return 0
                ' This counts every item in the bound list; in DevExpress, RowCount counts only
                ' the rows the view shows, so filtering changes it.
                Return GridControl.List.Count
            End Get
        End Property

        ' Follows the row the user selects in the grid; setting it selects that row.
        Public Property FocusedRowHandle As Integer
            Get
                If GridControl Is Nothing Then Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
                Return GridControl.FocusedRow
            End Get
            Set(value As Integer)
                If GridControl IsNot Nothing Then GridControl.FocusedRow = value
            End Set
        End Property

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            If GridControl Is Nothing Then Return Nothing
            Return GridControl.RowValue(rowHandle, fieldName)
        End Function

        Public Sub MoveLast()
            FocusedRowHandle = RowCount - 1
        End Sub

        ' The layout file is a small XML: <GridLayout><Column Name=".." FieldName=".." VisibleIndex=".." Width=".."/>...</GridLayout>.
        Public Sub SaveLayoutToXml(path As String, Optional options As Object = Nothing)
            Dim doc As New XmlDocument
            Dim root As XmlElement = doc.CreateElement("GridLayout")
            doc.AppendChild(root)
            For Each c As GridColumn In Columns
                Dim el As XmlElement = doc.CreateElement("Column")
                el.SetAttribute("Name", c.Name)
                el.SetAttribute("FieldName", c.FieldName)
                el.SetAttribute("VisibleIndex", c.VisibleIndex.ToString())
                el.SetAttribute("Width", c.Width.ToString())
                root.AppendChild(el)
            Next
            doc.Save(path)
        End Sub

        Public Sub RestoreLayoutFromXml(path As String, Optional options As Object = Nothing)
            Dim doc As New XmlDocument
            doc.Load(path)
            ' A file with any other root element is skipped without an error here, so a layout
            ' saved by DevExpress itself restores nothing in this stub.
            If doc.DocumentElement Is Nothing OrElse doc.DocumentElement.Name <> "GridLayout" Then Return
            BeginInit()
            Try
                For Each el As XmlElement In doc.DocumentElement.SelectNodes("Column")
                    Dim col As GridColumn = Nothing
                    For Each c As GridColumn In Columns
                        If (el.GetAttribute("Name") <> "" AndAlso c.Name = el.GetAttribute("Name")) OrElse (c.Name = "" AndAlso c.FieldName = el.GetAttribute("FieldName")) Then
                            col = c
                            Exit For
                        End If
                    Next
                    If col Is Nothing Then Continue For
                    Dim n As Integer
                    If Integer.TryParse(el.GetAttribute("VisibleIndex"), n) Then col.VisibleIndex = n
                    If Integer.TryParse(el.GetAttribute("Width"), n) AndAlso n > 0 Then col.Width = n
                Next
            Finally
                EndInit()
            End Try
        End Sub

        Friend Sub RaiseCustomDrawRowIndicator(e As RowIndicatorCustomDrawEventArgs)
            RaiseEvent CustomDrawRowIndicator(Me, e)
        End Sub

        Friend Sub RaiseDoubleClick()
            RaiseEvent DoubleClick(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
    End Class

    Public Partial Class RowIndicatorCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(graphics As Graphics, rowHandle As Integer, font As Font)
            Me.Graphics = graphics
            Me.RowHandle = rowHandle
            Appearance.Font = font
        End Sub

        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Info As New IndicatorObjectInfoArgs
    End Class

    Public Partial Class IndicatorObjectInfoArgs
        Public Property DisplayText As String = ""
        Public Property ImageIndex As Integer = 0
        Public Property IsRowIndicator As Boolean = True
    End Class

    Public Partial Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Empty As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property EvenRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FilterCloseButton As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FilterPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FixedLine As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FocusedCell As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FocusedRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property FooterPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property GroupButton As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property GroupFooter As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property GroupPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property GroupRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HideSelectionRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HorzLine As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property OddRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Preview As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Row As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property RowSeparator As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property SelectedRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property VertLine As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property ViewCaption As New DevExpress.Utils.AppearanceObject
    End Class

    Public Partial Class GridOptionsView
        Public Property ShowViewCaption As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowFooter As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property ColumnAutoWidth As Boolean = True
        Public Property RowAutoHeight As Boolean
        Public Property WaitAnimationOptions As DevExpress.XtraEditors.WaitAnimationOptions
    End Class

    Public Partial Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property EditorShowMode As DevExpress.Utils.EditorShowMode
    End Class

    Public Partial Class GridOptionsCustomization
        Public Property AllowGroup As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
    End Class

    Public Partial Class ColumnViewOptionsFind
        Public Property AllowFindPanel As Boolean = True
        Public Property FindDelay As Integer = 1000
        Public Property FindMode As DevExpress.XtraEditors.FindMode
        Public Property FindNullPrompt As String = ""
        Public Property ShowFindButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowClearButton As Boolean = True
        Public Property HighlightFindResults As Boolean = True
        Public Property ClearFindOnClose As Boolean = True
    End Class

    Public Partial Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowDateTimeGroupIntervalItems As Boolean = True
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowSplitItem As Boolean = True
    End Class

    Public Partial Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
        Public Property AutoMoveRowFocus As Boolean = True
        Public Property UseOfficePageNavigation As Boolean = True
        Public Property UseTabKey As Boolean = True
    End Class

    Public Partial Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property UseIndicatorForSelection As Boolean = True
    End Class
End Namespace
