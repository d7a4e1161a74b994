' Stand-in for DevExpress XtraGrid columns (not served here): a column names its field, caption, place and width; its editor only shapes how values are shown.
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns
    Public Partial Class GridColumn
        Private _caption As String = ""
        Private _field As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _lookup As Dictionary(Of String, String)
        Private _format As String = ""

        Public Property Name As String = ""
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Friend Property View As BaseView

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _field
            End Get
            Set(value As String)
                _field = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    Dim last As Integer = -1
                    If View IsNot Nothing Then
                        For Each c As GridColumn In DirectCast(View, DevExpress.XtraGrid.Views.Grid.GridView).Columns
                            last = Math.Max(last, c._visibleIndex)
                        Next
                    End If
                    _visibleIndex = last + 1
                Else
                    _visibleIndex = -1
                End If
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = Math.Max(-1, value)
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub

        Friend Sub SetWidthFromTable(w As Integer)
            _width = w
        End Sub

        Friend Sub SetVisibleIndexFromTable(i As Integer)
            _visibleIndex = i
        End Sub

        ' Reads once, before showing, what the column's editor says of display: an image combo's item descriptions, a numeric mask used as display format.
        Friend Sub PrepareDisplay()
            _lookup = Nothing
            _format = ""
            Try
                ' Only a Numeric DisplayFormat is applied in this stub; DevExpress also applies
                ' DateTime and Custom display formats to the column's cells.
                If DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric AndAlso DisplayFormat.FormatString <> "" Then _format = DisplayFormat.FormatString
            Catch
            End Try
            Dim ed As Object = ColumnEdit
            If ed Is Nothing Then Return
            ' Only image combo and text edit editors change the shown text here; DevExpress takes
            ' the display text from whatever editor is assigned to the column.
            If TypeName(ed) = "RepositoryItemImageComboBox" Then
                Try
                    _lookup = New Dictionary(Of String, String)
                    For Each it As Object In ed.Items
                        If it.Value IsNot Nothing Then _lookup(it.Value.ToString()) = it.Description
                    Next
                Catch
                End Try
            End If
            If TypeName(ed) = "RepositoryItemTextEdit" Then
                Try
                    If ed.Mask.UseMaskAsDisplayFormat AndAlso ed.Mask.MaskType.ToString() = "Numeric" AndAlso ed.Mask.EditMask <> "" Then _format = ed.Mask.EditMask
                Catch
                End Try
            End If
        End Sub

        ' The text to show for a cell value, or Nothing to show it as it is.
        Friend Function FormatValue(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            If _lookup IsNot Nothing Then
                Dim d As String = Nothing
                If _lookup.TryGetValue(value.ToString(), d) Then Return d
            End If
            If _format <> "" Then
                Dim n As Double
                If TypeOf value Is IFormattable AndAlso Not TypeOf value Is DateTime Then
                    Try
                        Return DirectCast(value, IFormattable).ToString(_format, Nothing)
                    Catch
                    End Try
                ElseIf Double.TryParse(value.ToString(), n) Then
                    Try
                        Return n.ToString(_format)
                    Catch
                    End Try
                End If
            End If
            Return Nothing
        End Function
    End Class

    Public Partial Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property ShowInExpressionEditor As Boolean = True
    End Class

    Public Partial Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As BaseView

        Public Sub New(view As BaseView)
            _view = view
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.LayoutChanged()
        End Sub
    End Class
End Namespace
