' Stand-in for DevExpress Utils (not served here): appearance values and small helper types this program uses.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    ''' <summary>
    ''' Only two values here; DevExpress's Trimming also has the character, word and ellipsis kinds.
    ''' </summary>
    Public Enum Trimming
        [Default]
        None
    End Enum

    Public Partial Class TextOptions
        Public Property HAlignment As HorzAlignment = HorzAlignment.Default
        Public Property VAlignment As VertAlignment = VertAlignment.Default
        Public Property WordWrap As WordWrap = WordWrap.Default
        Public Property Trimming As Trimming = Trimming.Default
    End Class

    Public Partial Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
        Public Property UseImageAlign As Boolean
    End Class

    Public Enum FormatType
        None
        Numeric
        DateTime
    End Enum

    Public Enum EditorShowMode
        [Default]
        MouseUp
    End Enum

    Public Partial Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
    End Class

    Public Partial Class OptionsLayoutBase
        Public Shared ReadOnly Property FullLayout As New OptionsLayoutBase
    End Class

    Public Partial Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Partial Class AppearanceObject
        Private _font As Font
        Private _fore As Color = Color.Empty
        Private _back As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Event Changed As EventHandler
        Public Property Font As Font
            Get
                If _font Is Nothing Then Return Control.DefaultFont
                Return _font
            End Get
            Set(value As Font)
                _font = value
                Options.UseFont = value IsNot Nothing
                OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value
                Options.UseForeColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value
                Options.UseBackColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Public Property Image As Image
        Public Property ImageAlign As ContentAlignment = ContentAlignment.MiddleLeft
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        ' Puts the values this appearance uses onto a plain control.
        Friend Sub ApplyTo(c As Control)
            If Options.UseFont AndAlso _font IsNot Nothing Then c.Font = _font
            If Options.UseForeColor AndAlso Not _fore.IsEmpty Then c.ForeColor = _fore
            If Options.UseBackColor AndAlso Not _back.IsEmpty Then c.BackColor = _back
        End Sub
        Friend Function Alignment(horizontal As HorzAlignment, vertical As VertAlignment) As ContentAlignment
            Dim h As HorzAlignment = If(Options.UseTextOptions AndAlso TextOptions.HAlignment <> HorzAlignment.Default, TextOptions.HAlignment, horizontal)
            Dim v As VertAlignment = If(Options.UseTextOptions AndAlso TextOptions.VAlignment <> VertAlignment.Default, TextOptions.VAlignment, vertical)
            ' Default or Near gives column 0, and Default gives the middle row. For example, with
            ' UseTextOptions set, HAlignment Far and VAlignment Top give column 2 and row 0, so
            ' all(0 * 3 + 2) is TopRight.
            Dim col As Integer = If(h = HorzAlignment.Center, 1, If(h = HorzAlignment.Far, 2, 0))
            Dim row As Integer = If(v = VertAlignment.Top, 0, If(v = VertAlignment.Bottom, 2, 1))
            Dim all As ContentAlignment() = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight, ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
            Return all(row * 3 + col)
        End Function
    End Class
End Namespace
