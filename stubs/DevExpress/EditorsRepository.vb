' Stand-in for DevExpress XtraEditors repository items (not served here): the settings behind each editor, kept as values.
Namespace DevExpress.XtraEditors.Repository
    Public Enum TimeEditStyle
        SpinButtons
        TouchUI
    End Enum

    ' The base of every RepositoryItemXxx: an editor's settings, shared by an editor control or a bar/grid cell.
    Public Partial Class RepositoryItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Private _readOnly As Boolean
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property NullText As String = ""
        Public Property AllowNullInput As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default
        ''' <summary>
        ''' In this file only ReadOnly, MaxLength, PasswordChar, Caption and the two Items
        ''' collections raise Changed. Any other setting reaches an editor that is already shown
        ''' only when it next applies its properties, while the library passes every property change
        ''' to its editor.
        ''' </summary>
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnChanged()
            End Set
        End Property
        ' Tells the editor that shows these settings to take them again.
        Friend Event Changed As EventHandler
        Protected Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        ' Between the designer's BeginInit and EndInit the settings are loading, and the editor raises no change events.
        Private _loading As Integer
        Public ReadOnly Property IsLoading As Boolean
            Get
                Return _loading > 0
            End Get
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            _loading += 1
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            _loading -= 1
        End Sub
    End Class

    Public Partial Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Partial Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer
        Private _passwordChar As Char = ChrW(0)
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties
        Public ReadOnly Property EditFormat As New DevExpress.Utils.FormatInfo
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnChanged()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Partial Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
    End Class

    Public Partial Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New DevExpress.XtraEditors.Controls.EditorButtonCollection
        Public Property TextEditStyle As DevExpress.XtraEditors.Controls.TextEditStyles = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
    End Class

    Public Partial Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Property CloseUpKey As DevExpress.Utils.KeyShortcut
        Public ReadOnly Property AppearanceDropDown As New DevExpress.Utils.AppearanceObject
        Public Property PopupSizeable As Boolean = True
        Public Property ShowPopupShadow As Boolean = True
        Public Property SuppressMouseEventOnOuterMouseClick As Boolean
        Public Event Closed As DevExpress.XtraEditors.Controls.ClosedEventHandler
        Protected Friend Sub RaiseClosed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs)
            RaiseEvent Closed(sender, e)
        End Sub
    End Class

    Public Partial Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public Sub New()
            AddHandler Items.Changed, Sub(s, e) OnChanged()
        End Sub
        Public ReadOnly Property Items As New DevExpress.XtraEditors.Controls.ItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property AutoComplete As Boolean = True
    End Class

    Public Partial Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Property SmallImages As Object
        Public Property LargeImages As Object
    End Class

    Public Partial Class RepositoryItemMRUEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Partial Class RepositoryItemImageEdit
        Inherits RepositoryItemPopupBase
    End Class

    Public Partial Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase
        Public Property PopupControl As DevExpress.XtraEditors.PopupContainerControl
        Public Property ShowPopupCloseButton As Boolean = True
    End Class

    Public Partial Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Property TimeEditStyle As TimeEditStyle = TimeEditStyle.SpinButtons
    End Class

    Public Partial Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property ShowWeekNumbers As Boolean
    End Class

    Public Partial Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "Check"
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                OnChanged()
            End Set
        End Property
        Public Property CheckStyle As DevExpress.XtraEditors.Controls.CheckStyles = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Public Property NullStyle As DevExpress.XtraEditors.Controls.StyleIndeterminate = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Public Property PictureChecked As Image
        Public Property PictureUnchecked As Image
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property HotTrackWhenReadOnly As Boolean = True
        Public Property GlyphAlignment As DevExpress.Utils.HorzAlignment = DevExpress.Utils.HorzAlignment.Default
    End Class

    Public Partial Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public Sub New()
            AddHandler Items.Changed, Sub(s, e) OnChanged()
        End Sub
        Public ReadOnly Property Items As New DevExpress.XtraEditors.Controls.ItemCollection
    End Class

    Public Partial Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property Minimum As Integer = 0
        Public Property Maximum As Integer = 100
        Public Property ShowTitle As Boolean
        Public Property ProgressViewStyle As DevExpress.XtraEditors.Controls.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        Public Property FlowAnimationDelay As Integer
        Public Property FlowAnimationDuration As Integer
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    ''' <summary>
    ''' Only None and Numeric exist here. The library's MaskType also has kinds such as DateTime,
    ''' RegEx and Simple.
    ''' </summary>
    Public Enum MaskType
        None
        Numeric
    End Enum

    Public Partial Class MaskProperties
        Public Property MaskType As MaskType = MaskType.None
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
End Namespace
