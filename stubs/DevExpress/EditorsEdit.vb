' Stand-in for DevExpress XtraEditors editors (not served here): plain Windows Forms text boxes, check boxes, drop-downs, radio groups and lists, with EditValue and the events this program uses.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ' A text box whose EditValue follows its text.
    Public Partial Class TextEdit
        Inherits TextBox
        Private ReadOnly _properties As RepositoryItemTextEdit
        Public Event EditValueChanged As EventHandler
        Public Sub New()
            _properties = CreateProperties()
            AddHandler _properties.Changed, Sub(s, e) ApplyProperties()
            AddHandler _properties.Appearance.Changed, Sub(s, e) ApplyProperties()
        End Sub
        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function
        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property
        ''' <summary>
        ''' EditValue is the text itself, so a value set here comes back as a string, and Nothing or
        ''' DBNull comes back as an empty string; the library's TextEdit gives back the object it
        ''' was given, such as an Integer or Nothing.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
            End Set
        End Property
        Protected Overridable Sub ApplyProperties()
            Dim p = _properties
            p.Appearance.ApplyTo(Me)
            If p.Appearance.Options.UseTextOptions Then
                Select Case p.Appearance.TextOptions.HAlignment
                    Case DevExpress.Utils.HorzAlignment.Center : TextAlign = HorizontalAlignment.Center
                    Case DevExpress.Utils.HorzAlignment.Far : TextAlign = HorizontalAlignment.Right
                    Case DevExpress.Utils.HorzAlignment.Near : TextAlign = HorizontalAlignment.Left
                End Select
            End If
            If p.MaxLength > 0 Then MaxLength = p.MaxLength
            PasswordChar = p.PasswordChar
            [ReadOnly] = p.ReadOnly
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyProperties()
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not _properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
        ' A field in an open pop-up has no form around it under Mono, where Select would not reach it: it takes the keyboard itself.
        Protected Overrides Sub [Select](directed As Boolean, forward As Boolean)
            If GetContainerControl() Is Nothing AndAlso CanFocus Then Focus() Else MyBase.Select(directed, forward)
        End Sub
        ' A numeric mask lets only digits, signs and separators in.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' Only typed keys are filtered here. EditMask is never read, so the value is neither
            ' formatted nor checked against the mask as the library's numeric mask does, and
            ' pasted text passes unchecked.
            If _properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso ",.-".IndexOf(e.KeyChar) < 0 Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    Public Partial Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            Multiline = True
            AcceptsReturn = True
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
        ''' <summary>
        ''' ScrollBars and WordWrap raise no Changed when set, so a new setting reaches the box only
        ''' when the handle is created or another setting changes. The library applies them at once.
        ''' </summary>
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            ScrollBars = Properties.ScrollBars
            WordWrap = Properties.WordWrap
        End Sub
    End Class

    ' The panel a PopupContainerEdit opens; hidden where the designer put it.
    Public Partial Class PopupContainerControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Private _border As BorderStyles = BorderStyles.Default
        Public Sub New()
            Visible = False
        End Sub
        Public Property UseDisabledStatePainter As Boolean = True
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' A field with a drop button that opens Properties.PopupControl below it.
    Public Partial Class PopupContainerEdit
        Inherits TextEdit
        Private WithEvents _button As New Button With {.Text = "▼", .Dock = DockStyle.Right, .Width = 18, .Cursor = Cursors.Default, .TabStop = False}
        Private WithEvents _drop As ToolStripDropDown
        Public Event Closed As ClosedEventHandler
        Public Sub New()
            Controls.Add(_button)
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemPopupContainerEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property
        Public Sub ShowPopup()
            Dim pc = Properties.PopupControl
            If pc Is Nothing Then Return
            If _drop IsNot Nothing AndAlso _drop.Visible Then Return
            If pc.Parent IsNot Nothing AndAlso Not TypeOf pc.Parent Is ToolStripDropDown Then pc.Parent.Controls.Remove(pc)
            pc.Visible = True
            ' Mono's host keeps the control where the designer placed it: the drop-down shows it from its corner.
            pc.Location = Point.Empty
            If _drop Is Nothing Then
                _drop = New ToolStripDropDown With {.Padding = Padding.Empty}
                Dim host As New ToolStripControlHost(pc) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .Size = pc.Size}
                _drop.Items.Add(host)
                ' Mono's host disposes its control from the finalizer, after the display is gone: the edit disposes them instead.
                GC.SuppressFinalize(host)
                GC.SuppressFinalize(_drop)
            End If
            _drop.Show(Me, New Point(0, Height))
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _drop IsNot Nothing Then
                _drop.Dispose()
                _drop = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
        Public Sub ClosePopup()
            If _drop IsNot Nothing Then _drop.Close()
        End Sub
        Private Sub OnButtonClick(sender As Object, e As EventArgs) Handles _button.Click
            If _drop IsNot Nothing AndAlso _drop.Visible Then ClosePopup() Else ShowPopup()
        End Sub
        Private Sub OnDropClosed(sender As Object, e As ToolStripDropDownClosedEventArgs) Handles _drop.Closed
            ' Mono's drop-down keeps the keyboard (ToolStrip.KeyboardActive) after Close and drops the keys of fields off it,
            ' and a field of the closed pop-up keeps the focus: both go back to the edit, so that what the code selects next gets the keys.
            Dim klavye = GetType(ToolStrip).GetProperty("KeyboardActive", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If klavye IsNot Nothing Then klavye.SetValue(_drop, False)
            If _drop.ContainsFocus AndAlso CanFocus Then Focus()
            RaiseEvent Closed(Me, New ClosedEventArgs())
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If (Properties.CloseUpKey IsNot Nothing AndAlso e.KeyData = Properties.CloseUpKey.Key) OrElse e.KeyData = Keys.F4 Then
                OnButtonClick(Me, EventArgs.Empty)
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    ' A check box whose Properties.Caption is its text.
    Public Partial Class CheckEdit
        Inherits CheckBox
        Public Sub New()
            AddHandler Properties.Changed, Sub(s, e) ApplyProperties()
            AddHandler Properties.Appearance.Changed, Sub(s, e) ApplyProperties()
            Text = Properties.Caption
        End Sub
        Public ReadOnly Property Properties As New RepositoryItemCheckEdit
        Public Property EditValue As Object
            Get
                Select Case CheckState
                    Case CheckState.Checked : Return Properties.ValueChecked
                    Case CheckState.Indeterminate : Return Properties.ValueGrayed
                    Case Else : Return Properties.ValueUnchecked
                End Select
            End Get
            Set(value As Object)
                Dim s As String = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
                If s = CStr(If(Properties.ValueChecked, "")) Then
                    CheckState = CheckState.Checked
                ElseIf s = CStr(If(Properties.ValueUnchecked, "")) Then
                    CheckState = CheckState.Unchecked
                Else
                    CheckState = If(Properties.NullStyle = StyleIndeterminate.Unchecked, CheckState.Unchecked, CheckState.Indeterminate)
                End If
            End Set
        End Property
        Private Sub ApplyProperties()
            Text = Properties.Caption
            Properties.Appearance.ApplyTo(Me)
            AutoCheck = Not Properties.ReadOnly
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyProperties()
        End Sub
    End Class

    ' A drop-down of Properties.Items; with DisableTextEditor nothing can be typed in.
    Public Partial Class ComboBoxEdit
        Inherits ComboBox
        Private ReadOnly _properties As RepositoryItemComboBox
        Public Event EditValueChanged As EventHandler
        Public Event Closed As ClosedEventHandler
        Public Sub New()
            _properties = CreateProperties()
            AddHandler _properties.Changed, Sub(s, e) ApplyProperties()
            AddHandler _properties.Appearance.Changed, Sub(s, e) ApplyProperties()
        End Sub
        Protected Overridable Function CreateProperties() As RepositoryItemComboBox
            Return New RepositoryItemComboBox
        End Function
        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property
        Public Property BorderStyle As BorderStyles = BorderStyles.Default
        ''' <summary>
        ''' As in TextEdit, the value comes back as the shown string, never the object that was set.
        ''' Nothing and DBNull come back as an empty string, unlike the library's ComboBoxEdit,
        ''' which keeps the object.
        ''' </summary>
        Public Overridable Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
            End Set
        End Property
        ' Shows the items of Properties.Items, keeping the chosen one where it still is.
        Protected Overridable Sub ApplyProperties()
            _properties.Appearance.ApplyTo(Me)
            Dim same As Boolean = Items.Count = _properties.Items.Count
            If same Then
                For i As Integer = 0 To Items.Count - 1
                    If Items(i) IsNot _properties.Items(i) Then same = False : Exit For
                Next
            End If
            If Not same Then
                Dim t As String = Text
                BeginUpdate()
                Items.Clear()
                For Each i In _properties.Items
                    Items.Add(If(i, ""))
                Next
                EndUpdate()
                If DropDownStyle <> ComboBoxStyle.DropDownList Then Text = t
            End If
            MaxDropDownItems = Math.Max(1, _properties.DropDownRows)
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyProperties()
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If _properties.TextEditStyle <> TextEditStyles.Standard OrElse _properties.ReadOnly Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnDropDownClosed(e As EventArgs)
            MyBase.OnDropDownClosed(e)
            RaiseEvent Closed(Me, New ClosedEventArgs())
        End Sub
    End Class

    ' A drop-down of ImageComboBoxItems: it shows their Description and its EditValue is the chosen item's Value.
    Public Partial Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Private _value As Object
        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItemComboBox
            Return New RepositoryItemImageComboBox
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemImageComboBox)
            End Get
        End Property
        Public Overrides Property EditValue As Object
            Get
                Dim item = TryCast(SelectedItem, ImageComboBoxItem)
                Return If(item IsNot Nothing, item.Value, _value)
            End Get
            Set(value As Object)
                _value = value
                SelectValue()
            End Set
        End Property
        Private Sub SelectValue()
            Dim s As String = If(_value Is Nothing OrElse TypeOf _value Is DBNull, Nothing, _value.ToString())
            For i As Integer = 0 To Items.Count - 1
                Dim item = TryCast(Items(i), ImageComboBoxItem)
                If item IsNot Nothing AndAlso s IsNot Nothing AndAlso item.Value IsNot Nothing AndAlso item.Value.ToString() = s Then
                    SelectedIndex = i
                    Return
                End If
            Next
            SelectedIndex = -1
        End Sub
        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If SelectedIndex < 0 Then SelectValue()
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            Dim item = TryCast(SelectedItem, ImageComboBoxItem)
            If item IsNot Nothing Then _value = item.Value
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    ' Radio buttons made from Properties.Items; EditValue is the chosen item's Value.
    Public Partial Class RadioGroup
        Inherits Panel
        Private _value As Object
        Private _index As Integer = -1
        Private _building As Boolean
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            AddHandler Properties.Changed, Sub(s, e) BuildButtons()
            AddHandler Properties.Appearance.Changed, Sub(s, e) Properties.Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Properties As New RepositoryItemRadioGroup
        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                SelectIndex(IndexOfValue(value))
            End Set
        End Property
        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= Properties.Items.Count Then Return
                If value >= 0 Then _value = DirectCast(Properties.Items(value), RadioGroupItem).Value
                SelectIndex(value)
            End Set
        End Property
        Private Function IndexOfValue(value As Object) As Integer
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return -1
            For i As Integer = 0 To Properties.Items.Count - 1
                Dim item = TryCast(Properties.Items(i), RadioGroupItem)
                If item IsNot Nothing AndAlso item.Value IsNot Nothing AndAlso item.Value.ToString() = value.ToString() Then Return i
            Next
            Return -1
        End Function
        Private Sub SelectIndex(index As Integer)
            Dim changed As Boolean = index <> _index
            _index = index
            _building = True
            For i As Integer = 0 To Controls.Count - 1
                DirectCast(Controls(i), RadioButton).Checked = (i = index)
            Next
            _building = False
            If changed Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
        ' Lays the items out one under another when they fit, else side by side.
        Private Sub BuildButtons()
            SuspendLayout()
            Controls.Clear()
            Dim n As Integer = Properties.Items.Count
            Dim vertical As Boolean = ClientSize.Height >= n * 20
            For i As Integer = 0 To n - 1
                Dim item = TryCast(Properties.Items(i), RadioGroupItem)
                Dim rb As New RadioButton With {.Text = If(item Is Nothing, "", item.Description), .Tag = i, .AutoSize = False}
                If vertical Then
                    rb.SetBounds(4, i * ClientSize.Height \ n, Math.Max(10, ClientSize.Width - 8), Math.Max(16, ClientSize.Height \ n))
                Else
                    rb.SetBounds(4 + i * ClientSize.Width \ n, 0, Math.Max(10, ClientSize.Width \ n - 4), ClientSize.Height)
                End If
                rb.Checked = (i = _index)
                AddHandler rb.CheckedChanged, AddressOf ButtonChecked
                Controls.Add(rb)
            Next
            ResumeLayout()
            _index = IndexOfValue(_value)
        End Sub
        Private Sub ButtonChecked(sender As Object, e As EventArgs)
            Dim rb = DirectCast(sender, RadioButton)
            If _building OrElse Not rb.Checked Then Return
            SelectedIndex = CInt(rb.Tag)
        End Sub
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If Controls.Count > 0 Then BuildButtons()
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Properties.Appearance.ApplyTo(Me)
            MyBase.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            BuildButtons()
        End Sub
    End Class

    ' A date field.
    Public Partial Class DateEdit
        Inherits DateTimePicker
        Public ReadOnly Property Properties As New RepositoryItemDateEdit
        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub
        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(v As Date)
                Value = v
            End Set
        End Property
        ''' <summary>
        ''' Nothing, DBNull and values that are not dates are ignored here, so the previous date
        ''' stays, and the getter always gives a Date. The library's DateEdit takes Nothing as an
        ''' empty date and then gives Nothing back.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                If v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso IsDate(v) Then Value = CDate(v)
            End Set
        End Property
    End Class

    Public Partial Class ListBoxControl
        Inherits ListBox
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            IntegralHeight = False
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        ' An index outside the list is let go, as the code may give one.
        Public Shadows Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                If value >= -1 AndAlso value < Items.Count Then MyBase.SelectedIndex = value
            End Set
        End Property
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Appearance.ApplyTo(Me)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' A list of ImageListBoxItems: each shows its Description; SelectedValue is the chosen item's Value.
    Public Partial Class ImageListBoxControl
        Inherits ListBoxControl
        Public Property ImageList As Object
        Public Shadows ReadOnly Property SelectedValue As Object
            Get
                Dim item = TryCast(SelectedItem, ImageListBoxItem)
                Return If(item IsNot Nothing, item.Value, SelectedItem)
            End Get
        End Property
    End Class
End Namespace
