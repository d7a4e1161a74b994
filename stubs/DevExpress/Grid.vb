' Stand-in for DevExpress XtraGrid (not served here): a GridControl that shows its GridView's visible columns over its DataSource in a plain DataGridView.
Imports System.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Partial Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = -2147483648
        Private ReadOnly _table As New GridTable
        Private ReadOnly _caption As New Label
        Private ReadOnly _footer As New Label
        Private _view As BaseView
        Private _source As Object
        Private _member As String = ""
        Private _list As IList
        Private _init As Integer
        Private _building As Boolean
        Private _rowHeight As Integer = 22
        Private _focused As Integer

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property EmbeddedNavigator As New GridControlNavigator
        Public Property UseDisabledStatePainter As Boolean = True

        Public Sub New()
            _table.Dock = DockStyle.Fill
            _table.AutoGenerateColumns = False
            _table.AllowUserToAddRows = False
            _table.AllowUserToDeleteRows = False
            _table.AllowUserToResizeRows = False
            _table.AllowUserToOrderColumns = True
            _table.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _table.MultiSelect = False
            _table.ReadOnly = True
            _table.EnableHeadersVisualStyles = False
            _table.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            _table.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            _table.BackgroundColor = SystemColors.Window
            _caption.Dock = DockStyle.Top
            _caption.TextAlign = ContentAlignment.MiddleLeft
            _caption.Visible = False
            _footer.Dock = DockStyle.Bottom
            _footer.TextAlign = ContentAlignment.MiddleRight
            _footer.BorderStyle = BorderStyle.FixedSingle
            _footer.Padding = New Padding(0, 0, 6, 0)
            _footer.Visible = False
            Controls.Add(_caption)
            Controls.Add(_footer)
            Controls.Add(_table)
            _table.BringToFront()
            AddHandler _table.CellFormatting, AddressOf Table_CellFormatting
            AddHandler _table.CellPainting, AddressOf Table_CellPainting
            AddHandler _table.CellDoubleClick, AddressOf Table_CellDoubleClick
            AddHandler _table.RowHeaderMouseDoubleClick, AddressOf Table_RowHeaderMouseDoubleClick
            AddHandler _table.KeyDown, AddressOf Table_KeyDown
            AddHandler _table.RowsAdded, AddressOf Table_RowsAdded
            AddHandler _table.CurrentCellChanged, Sub(s, e) If _table.CurrentCell IsNot Nothing Then _focused = _table.CurrentCell.RowIndex
            AddHandler _table.ColumnWidthChanged, AddressOf Table_ColumnWidthChanged
            AddHandler _table.ColumnDisplayIndexChanged, AddressOf Table_ColumnDisplayIndexChanged
        End Sub

        Public Property MainView As BaseView
            Get
                Return _view
            End Get
            Set(value As BaseView)
                _view = value
                If value IsNot Nothing AndAlso value.GridControl IsNot Me Then value.GridControl = Me
                RefreshView()
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _member
            End Get
            Set(value As String)
                _member = If(value, "")
                Bind()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _init > 0 Then _init -= 1
            RefreshView()
        End Sub

        ' Focus goes to the rows, so the view's keys work at once.
        Public Shadows Function Focus() As Boolean
            Return _table.Focus()
        End Function

        Friend ReadOnly Property Table As DataGridView
            Get
                Return _table
            End Get
        End Property

        Friend ReadOnly Property List As IList
            Get
                Return _list
            End Get
        End Property

        Private Sub Bind()
            Dim list As IList = Nothing
            Try
                If TypeOf _source Is DataView Then
                    list = DirectCast(_source, DataView)
                ElseIf TypeOf _source Is DataTable Then
                    list = DirectCast(_source, DataTable).DefaultView
                ElseIf TypeOf _source Is DataSet Then
                    Dim ds As DataSet = DirectCast(_source, DataSet)
                    If _member <> "" AndAlso ds.Tables.Contains(_member) Then
                        list = ds.Tables(_member).DefaultView
                    ElseIf _member = "" AndAlso ds.Tables.Count > 0 Then
                        list = ds.Tables(0).DefaultView
                    End If
                ElseIf _source IsNot Nothing Then
                    list = TryCast(ListBindingHelper.GetList(_source, _member), IList)
                End If
            Catch
                list = Nothing
            End Try
            If list Is _list Then Return
            If TypeOf _list Is IBindingList Then RemoveHandler DirectCast(_list, IBindingList).ListChanged, AddressOf List_ListChanged
            _list = list
            If TypeOf _list Is IBindingList Then AddHandler DirectCast(_list, IBindingList).ListChanged, AddressOf List_ListChanged
            _table.DataSource = _list
            UpdateFooter()
        End Sub

        Private Sub List_ListChanged(sender As Object, e As ListChangedEventArgs)
            UpdateFooter()
        End Sub

        Friend Function RowValue(rowHandle As Integer, fieldName As String) As Object
            If _list Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= _list.Count OrElse fieldName = "" Then Return Nothing
            Dim item As Object = _list(rowHandle)
            If TypeOf item Is DataRowView Then
                Dim drv As DataRowView = DirectCast(item, DataRowView)
                If drv.DataView.Table.Columns.Contains(fieldName) Then Return drv(fieldName)
                Return Nothing
            End If
            Dim p As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(fieldName, True)
            If p Is Nothing Then Return Nothing
            Return p.GetValue(item)
        End Function

        Friend Property FocusedRow As Integer
            Get
                If _list Is Nothing OrElse _list.Count = 0 Then Return InvalidRowHandle
                If _table.CurrentCell IsNot Nothing Then Return _table.CurrentCell.RowIndex
                Return Math.Min(Math.Max(_focused, 0), _list.Count - 1)
            End Get
            Set(value As Integer)
                If _list Is Nothing OrElse value < 0 OrElse value >= _list.Count Then Return
                _focused = value
                If value >= _table.Rows.Count Then Return
                For Each c As DataGridViewColumn In _table.Columns
                    If c.Visible Then
                        Try
                            _table.CurrentCell = _table.Rows(value).Cells(c.Index)
                        Catch
                        End Try
                        Return
                    End If
                Next
            End Set
        End Property

        ' Rebuilds the shown columns and look from the main view (after the designer's EndInit and after layout changes).
        Friend Sub RefreshView()
            Dim v As GridView = TryCast(_view, GridView)
            If v Is Nothing OrElse _init > 0 OrElse v.Initializing Then Return
            Dim focused As Integer = If(_table.CurrentCell IsNot Nothing, _table.CurrentCell.RowIndex, -1)
            _building = True
            Try
                _table.Columns.Clear()
                Dim shown As New List(Of GridColumn)
                For Each c As GridColumn In v.Columns
                    If c.Visible Then shown.Add(c)
                Next
                Dim ordered = shown.OrderBy(Function(c) c.VisibleIndex).ToList()
                Dim autoWidth As Boolean = v.OptionsView.ColumnAutoWidth
                For Each c As GridColumn In ordered
                    c.PrepareDisplay()
                    ' Every column becomes a plain text column, so check boxes and other in-cell
                    ' editors that the library draws never appear here.
                    Dim dc As New DataGridViewTextBoxColumn
                    dc.Name = If(c.Name <> "", c.Name, c.FieldName)
                    dc.DataPropertyName = c.FieldName
                    dc.HeaderText = c.Caption
                    dc.Tag = c
                    dc.SortMode = If(v.OptionsCustomization.AllowSort, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
                    If autoWidth Then
                        dc.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        dc.FillWeight = Math.Max(1, c.Width)
                    Else
                        dc.Width = Math.Max(5, c.Width)
                    End If
                    dc.ReadOnly = Not (v.OptionsBehavior.Editable AndAlso c.OptionsColumn.AllowEdit)
                    dc.HeaderCell.Style.Alignment = ToAlignment(c.AppearanceHeader.TextOptions.HAlignment)
                    _table.Columns.Add(dc)
                Next
                _table.ReadOnly = Not v.OptionsBehavior.Editable
                ApplyLook()
            Finally
                _building = False
            End Try
            If focused >= 0 Then FocusedRow = focused
            UpdateFooter()
        End Sub

        Private Shared Function ToAlignment(h As DevExpress.Utils.HorzAlignment) As DataGridViewContentAlignment
            Select Case h
                Case DevExpress.Utils.HorzAlignment.Center
                    Return DataGridViewContentAlignment.MiddleCenter
                Case DevExpress.Utils.HorzAlignment.Far
                    Return DataGridViewContentAlignment.MiddleRight
                Case Else
                    Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        ' Applies the view's appearances (row, even row, focused row, header, caption) and sizes to the table.
        Friend Sub ApplyLook()
            Dim v As GridView = TryCast(_view, GridView)
            If v Is Nothing Then Return
            Dim a As GridViewAppearances = v.Appearance
            Dim rowStyle As New DataGridViewCellStyle(_table.DefaultCellStyle)
            rowStyle.Font = If(FontOf(a.Row), Font)
            rowStyle.ForeColor = If(a.Row.ForeColor.IsEmpty, SystemColors.ControlText, a.Row.ForeColor)
            rowStyle.BackColor = If(a.Row.BackColor.IsEmpty, SystemColors.Window, a.Row.BackColor)
            rowStyle.SelectionBackColor = If(a.FocusedRow.BackColor.IsEmpty, SystemColors.Highlight, a.FocusedRow.BackColor)
            rowStyle.SelectionForeColor = If(a.FocusedRow.ForeColor.IsEmpty, SystemColors.HighlightText, a.FocusedRow.ForeColor)
            _table.DefaultCellStyle = rowStyle
            _table.Font = rowStyle.Font
            For Each dc As DataGridViewColumn In _table.Columns
                Dim c As GridColumn = TryCast(dc.Tag, GridColumn)
                If c Is Nothing Then Continue For
                Dim cs As New DataGridViewCellStyle With {.Alignment = ToAlignment(c.AppearanceCell.TextOptions.HAlignment), .Font = If(FontOf(c.AppearanceCell), rowStyle.Font)}
                If Not c.AppearanceCell.ForeColor.IsEmpty Then cs.ForeColor = c.AppearanceCell.ForeColor
                If Not c.AppearanceCell.BackColor.IsEmpty Then cs.BackColor = c.AppearanceCell.BackColor
                dc.DefaultCellStyle = cs
            Next
            Dim even As New DataGridViewCellStyle
            If v.OptionsView.EnableAppearanceEvenRow Then
                If FontOf(a.EvenRow) IsNot Nothing Then even.Font = FontOf(a.EvenRow)
                If Not a.EvenRow.ForeColor.IsEmpty Then even.ForeColor = a.EvenRow.ForeColor
                If Not a.EvenRow.BackColor.IsEmpty Then even.BackColor = a.EvenRow.BackColor
            End If
            _table.AlternatingRowsDefaultCellStyle = even
            Dim head As New DataGridViewCellStyle(_table.ColumnHeadersDefaultCellStyle)
            head.Font = If(FontOf(a.HeaderPanel), Font)
            head.ForeColor = If(a.HeaderPanel.ForeColor.IsEmpty, SystemColors.ControlText, a.HeaderPanel.ForeColor)
            head.BackColor = If(a.HeaderPanel.BackColor.IsEmpty, SystemColors.Control, a.HeaderPanel.BackColor)
            _table.ColumnHeadersDefaultCellStyle = head
            _table.RowHeadersDefaultCellStyle = New DataGridViewCellStyle(_table.RowHeadersDefaultCellStyle) With {.BackColor = head.BackColor}
            _table.ColumnHeadersHeight = If(v.ColumnPanelRowHeight > 0, v.ColumnPanelRowHeight, head.Font.Height + 10)
            If Not a.HorzLine.BackColor.IsEmpty Then _table.GridColor = a.HorzLine.BackColor
            If Not a.Empty.BackColor.IsEmpty Then _table.BackgroundColor = a.Empty.BackColor
            _table.RowHeadersWidth = If(v.IndicatorWidth > 0, Math.Max(4, v.IndicatorWidth), 25)
            _table.AutoSizeColumnsMode = If(v.OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            _caption.Visible = v.OptionsView.ShowViewCaption
            _caption.Text = v.ViewCaption
            _caption.Font = If(FontOf(a.ViewCaption), New Font(Font, FontStyle.Bold))
            _caption.ForeColor = If(a.ViewCaption.ForeColor.IsEmpty, SystemColors.ControlText, a.ViewCaption.ForeColor)
            _caption.Height = If(v.ViewCaptionHeight > 0, v.ViewCaptionHeight, _caption.Font.Height + 8)
            _footer.Visible = v.OptionsView.ShowFooter
            _footer.Height = Font.Height + 8
            _rowHeight = Math.Max(rowStyle.Font.Height, If(even.Font IsNot Nothing, even.Font.Height, 0)) + 6
            _table.RowTemplate.Height = _rowHeight
            For Each r As DataGridViewRow In _table.Rows
                If r.Height <> _rowHeight Then r.Height = _rowHeight
            Next
        End Sub

        Private Shared Function FontOf(a As DevExpress.Utils.AppearanceObject) As Font
            Return If(a.Options.UseFont, a.Font, Nothing)
        End Function

        Friend Sub UpdateIndicatorWidth()
            Dim v As GridView = TryCast(_view, GridView)
            If v Is Nothing Then Return
            Dim w As Integer = If(v.IndicatorWidth > 0, Math.Max(4, v.IndicatorWidth), 25)
            If _table.RowHeadersWidth <> w Then _table.RowHeadersWidth = w
        End Sub

        ' The footer shows the columns' summaries (Sum, Count) over all rows.
        Private Sub UpdateFooter()
            Dim v As GridView = TryCast(_view, GridView)
            If v Is Nothing OrElse Not v.OptionsView.ShowFooter Then Return
            Dim parts As New List(Of String)
            For Each c As GridColumn In v.Columns
                If Not c.Visible Then Continue For
                For Each s As GridSummaryItem In c.Summary
                    Dim field As String = If(s.FieldName <> "", s.FieldName, c.FieldName)
                    Dim values As New List(Of Double)
                    Dim n As Integer = If(_list Is Nothing, 0, _list.Count)
                    For i As Integer = 0 To n - 1
                        Dim d As Double
                        Dim o As Object = RowValue(i, field)
                        If o IsNot Nothing AndAlso Not IsDBNull(o) AndAlso Double.TryParse(o.ToString(), d) Then values.Add(d)
                    Next
                    Dim result As Double = 0
                    ' Only Sum and Count are worked out, and Count is the number of rows in the
                    ' list. Other types such as Average, Min and Max, which the library computes,
                    ' are skipped and left out of the footer.
                    Select Case s.SummaryType
                        Case DevExpress.Data.SummaryItemType.Sum : result = values.Sum()
                        Case DevExpress.Data.SummaryItemType.Count : result = n
                        Case Else : Continue For
                    End Select
                    Dim text As String
                    Try
                        text = If(s.DisplayFormat <> "", String.Format(s.DisplayFormat, result), result.ToString())
                    Catch
                        text = result.ToString()
                    End Try
                    ' All summaries share one right-aligned label, joined with four spaces, e.g.
                    ' "Total: 12    Count: 3". In the library, each summary sits under its own
                    ' column.
                    parts.Add(c.Caption & ": " & text)
                Next
            Next
            _footer.Text = String.Join("    ", parts)
        End Sub

        Private Sub Table_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As GridColumn = TryCast(_table.Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            Dim text As String = c.FormatValue(e.Value)
            If text IsNot Nothing Then
                e.Value = text
                e.FormattingApplied = True
            End If
        End Sub

        ' The row header is the view's indicator: CustomDrawRowIndicator sets the text (the program's row numbers) drawn in it.
        Private Sub Table_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.ColumnIndex <> -1 OrElse e.RowIndex < 0 Then Return
            Dim v As GridView = TryCast(_view, GridView)
            If v Is Nothing Then Return
            Dim args As New RowIndicatorCustomDrawEventArgs(e.Graphics, e.RowIndex, If(_table.RowHeadersDefaultCellStyle.Font, Font))
            v.RaiseCustomDrawRowIndicator(args)
            e.PaintBackground(e.ClipBounds, False)
            ' An ImageIndex of 0 or more only lets the table paint its own header content; no
            ' image is chosen by that index as in the library's indicator.
            If args.Info.ImageIndex >= 0 Then e.PaintContent(e.ClipBounds)
            If args.Info.DisplayText <> "" Then
                TextRenderer.DrawText(e.Graphics, args.Info.DisplayText, args.Appearance.Font, e.CellBounds, _
                    If(args.Appearance.ForeColor.IsEmpty, SystemColors.ControlText, args.Appearance.ForeColor), _
                    TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            End If
            e.Handled = True
        End Sub

        Private Sub Table_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 AndAlso TypeOf _view Is GridView Then DirectCast(_view, GridView).RaiseDoubleClick()
        End Sub

        Private Sub Table_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex >= 0 AndAlso TypeOf _view Is GridView Then DirectCast(_view, GridView).RaiseDoubleClick()
        End Sub

        Private Sub Table_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs)
            For i As Integer = e.RowIndex To Math.Min(_table.Rows.Count, e.RowIndex + e.RowCount) - 1
                If _table.Rows(i).Height <> _rowHeight Then _table.Rows(i).Height = _rowHeight
            Next
        End Sub

        Private Sub Table_KeyDown(sender As Object, e As KeyEventArgs)
            If TypeOf _view Is GridView Then DirectCast(_view, GridView).RaiseKeyDown(e)
        End Sub

        Private Sub Table_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _building Then Return
            Dim c As GridColumn = TryCast(e.Column.Tag, GridColumn)
            If c IsNot Nothing Then c.SetWidthFromTable(e.Column.Width)
        End Sub

        Private Sub Table_ColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _building Then Return
            For Each dc As DataGridViewColumn In _table.Columns
                Dim c As GridColumn = TryCast(dc.Tag, GridColumn)
                If c IsNot Nothing Then c.SetVisibleIndexFromTable(dc.DisplayIndex)
            Next
        End Sub
    End Class

    Public Partial Class GridControlNavigator
        Public Property Margin As Padding
    End Class

    ' The inner table: Enter stays on the row (the view's KeyDown handles it) instead of moving to the next row.
    Friend Class GridTable
        Inherits DataGridView

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If (keyData And Keys.KeyCode) = Keys.Enter Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            If e.KeyCode = Keys.Enter Then Return True
            Return MyBase.ProcessDataGridViewKey(e)
        End Function
    End Class

    Public Partial Class GridSummaryItem
        Public Property SummaryType As DevExpress.Data.SummaryItemType
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
    End Class

    Public Partial Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
    End Class
End Namespace
