' Stand-in for DevExpress XtraEditors (not served here): plain Windows Forms forms, buttons, labels, panels and the message box, with the members this program uses.
Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        [Default]
        TopCenter
        MiddleLeft
        MiddleCenter
        MiddleRight
    End Enum

    Public Enum ImageAlignToText
        None
        BottomCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    Public Enum SplitFixedPanel
        None
        Panel1
        Panel2
    End Enum

    Public Enum FindMode
        [Default]
        Always
    End Enum

    Public Enum WaitAnimationOptions
        [Default]
        Panel
    End Enum

    Public Partial Class ImageOptions
        Public Property Image As Image
        Public Property Location As ImageLocation = ImageLocation.Default
        Public Property ImageToTextAlignment As ImageAlignToText = ImageAlignToText.None
    End Class

    ' A form that keeps its Appearance and shows the program's skin by its colours.
    Public Partial Class XtraForm
        Inherits Form
        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) ApplySkin()
        End Sub
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Private _skinned As Boolean
        Friend Sub ApplySkin()
            Dim skin = DevExpress.Skins.SkinManager.Default.GetSkin(LookAndFeel.SkinName)
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then
                BackColor = Appearance.BackColor
            ElseIf skin IsNot Nothing Then
                BackColor = skin.BackColor
            ElseIf _skinned Then
                ResetBackColor()
            End If
            If Appearance.Options.UseForeColor AndAlso Not Appearance.ForeColor.IsEmpty Then
                ForeColor = Appearance.ForeColor
            ElseIf skin IsNot Nothing Then
                ForeColor = skin.ForeColor
            ElseIf _skinned Then
                ResetForeColor()
            End If
            _skinned = skin IsNot Nothing
        End Sub
        Protected Overrides Sub OnLoad(e As EventArgs)
            ApplySkin()
            MyBase.OnLoad(e)
        End Sub
    End Class

    ' A message box; with AllowHtmlText its <size=..>, <b> and like tags are taken out of the text.
    Public Partial Class XtraMessageBox
        Public Shared Property AllowHtmlText As Boolean
        Private Shared Function Plain(text As String) As String
            If Not AllowHtmlText OrElse text Is Nothing Then Return text
            ' With AllowHtmlText this stub shows no formatting: br tags become line breaks and the
            ' listed tags are deleted, so the box shows plain text, while DevExpress draws these
            ' tags as bold, sized or coloured text.
            text = System.Text.RegularExpressions.Regex.Replace(text, "<br\s*/?>", vbCrLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return System.Text.RegularExpressions.Regex.Replace(text, "</?(size|b|i|u|s|color|backcolor|font|image|href)(=[^>]*)?>", "", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(Plain(text), Plain(caption), buttons, icon)
        End Function
    End Class

    Public Partial Class SimpleButton
        Inherits Button
        Implements System.ComponentModel.ISupportInitialize
        ''' <summary>
        ''' The Windows Forms Button draws this button here, while the DevExpress SimpleButton
        ''' derives from its own control base and paints itself from the skin.
        ''' </summary>
        Private _allowFocus As Boolean = True
        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property ImageOptions As New ImageOptions
        ''' <summary>
        ''' LookAndFeel and ShowFocusRectangle are kept, but nothing in this class reads them, so
        ''' neither the skin nor the focus-rectangle setting changes the button as they do in
        ''' DevExpress.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ShowFocusRectangle As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        ' A button that does not take the focus leaves it where the user types (the keypads).
        Public Property AllowFocus As Boolean
            Get
                Return _allowFocus
            End Get
            Set(value As Boolean)
                _allowFocus = value
                SetStyle(ControlStyles.Selectable, value)
            End Set
        End Property
        ''' <summary>
        ''' The image and its placement are copied from ImageOptions only when the handle is
        ''' created, so a later change to ImageOptions leaves the button as it was; in DevExpress
        ''' such a change shows on the button.
        ''' </summary>
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Appearance.ApplyTo(Me)
            TextAlign = Appearance.Alignment(DevExpress.Utils.HorzAlignment.Center, DevExpress.Utils.VertAlignment.Center)
            If ImageOptions.Image IsNot Nothing Then
                Image = ImageOptions.Image
                Select Case ImageOptions.Location
                    Case ImageLocation.TopCenter
                        ImageAlign = ContentAlignment.TopCenter
                        TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.MiddleCenter
                        ImageAlign = ContentAlignment.MiddleCenter
                    Case ImageLocation.MiddleRight
                        ImageAlign = ContentAlignment.MiddleRight
                        TextImageRelation = TextImageRelation.TextBeforeImage
                    Case Else
                        ImageAlign = ContentAlignment.MiddleLeft
                        TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
                If ImageOptions.ImageToTextAlignment = ImageAlignToText.BottomCenter Then TextImageRelation = TextImageRelation.TextAboveImage
            End If
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Partial Class DropDownButton
        Inherits SimpleButton
    End Class

    ' A button that stays pressed: each click turns Checked over.
    Public Partial Class CheckButton
        Inherits SimpleButton
        Private _checked As Boolean
        Public Event CheckedChanged As EventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                BackColor = If(value, SystemColors.ControlDark, SystemColors.Control)
                UseVisualStyleBackColor = Not value
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    Public Partial Class LabelControl
        Inherits Label
        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Private _border As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = (value = LabelAutoSizeMode.Default)
            End Set
        End Property
        Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _border
            End Get
            Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = DevExpress.XtraEditors.Controls.BorderStyles.Default OrElse value = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Appearance.ApplyTo(Me)
            If Appearance.Options.UseTextOptions Then TextAlign = Appearance.Alignment(DevExpress.Utils.HorzAlignment.Near, DevExpress.Utils.VertAlignment.Center)
        End Sub
    End Class

    ' A panel with a caption band at its top.
    Public Partial Class GroupControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            AddHandler AppearanceCaption.Changed, Sub(s, e) Invalidate()
        End Sub
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property CaptionImageOptions As New ImageOptions
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        <System.ComponentModel.Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property
        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return AppearanceCaption.Font.Height + 6
            End Get
        End Property
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(2, CaptionHeight, Math.Max(0, ClientSize.Width - 4), Math.Max(0, ClientSize.Height - CaptionHeight - 2))
            End Get
        End Property
        ''' <summary>
        ''' The caption band uses BackColor darkened to nine tenths instead of a skin caption: for
        ''' example, a back colour of 200,200,200 gives a band of 180,180,180, since integer
        ''' division drops any remainder.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim band As New Rectangle(0, 0, ClientSize.Width - 1, CaptionHeight)
            Using b As New SolidBrush(Color.FromArgb(BackColor.R * 9 \ 10, BackColor.G * 9 \ 10, BackColor.B * 9 \ 10))
                e.Graphics.FillRectangle(b, band)
            End Using
            Dim x As Integer = 4
            Dim img As Image = If(CaptionImageOptions.Image, AppearanceCaption.Image)
            If img IsNot Nothing Then
                e.Graphics.DrawImage(img, x, Math.Max(0, (CaptionHeight - img.Height) \ 2))
                x += img.Width + 4
            End If
            Dim fore As Color = If(AppearanceCaption.Options.UseForeColor AndAlso Not AppearanceCaption.ForeColor.IsEmpty, AppearanceCaption.ForeColor, ForeColor)
            TextRenderer.DrawText(e.Graphics, Text, AppearanceCaption.Font, New Rectangle(x, 0, ClientSize.Width - x, CaptionHeight), fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Partial Class PanelControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ' Two panels and a splitter; SplitterPosition is the size of the fixed panel, as the layout files keep it.
    Public Partial Class SplitContainerControl
        Inherits SplitContainer
        Implements System.ComponentModel.ISupportInitialize
        Private _fixed As SplitFixedPanel = SplitFixedPanel.Panel1
        Private _position As Integer = 100
        Private _applying As Boolean
        Public Shadows Property FixedPanel As SplitFixedPanel
            Get
                Return _fixed
            End Get
            Set(value As SplitFixedPanel)
                _fixed = value
                MyBase.FixedPanel = If(value = SplitFixedPanel.Panel2, System.Windows.Forms.FixedPanel.Panel2, If(value = SplitFixedPanel.Panel1, System.Windows.Forms.FixedPanel.Panel1, System.Windows.Forms.FixedPanel.None))
                ApplyPosition()
            End Set
        End Property
        Public Property SplitterPosition As Integer
            Get
                Return _position
            End Get
            Set(value As Integer)
                _position = value
                ApplyPosition()
            End Set
        End Property
        Private Sub ApplyPosition()
            Dim total As Integer = If(Orientation = Orientation.Vertical, Width, Height)
            Dim d As Integer = If(_fixed = SplitFixedPanel.Panel2, total - _position - SplitterWidth, _position)
            d = Math.Min(d, total - Panel2MinSize - SplitterWidth)
            d = Math.Max(d, Panel1MinSize)
            If d < Panel1MinSize OrElse d = SplitterDistance Then Return
            _applying = True
            Try
                SplitterDistance = d
            Catch ex As Exception
            End Try
            _applying = False
        End Sub
        Public Sub New()
            AddHandler SplitterMoved, AddressOf KeepPosition
        End Sub
        Private Sub KeepPosition(sender As Object, e As SplitterEventArgs)
            If _applying Then Return
            Dim total As Integer = If(Orientation = Orientation.Vertical, Width, Height)
            _position = If(_fixed = SplitFixedPanel.Panel2, total - SplitterDistance - SplitterWidth, SplitterDistance)
        End Sub
        ''' <summary>
        ''' Only the splitter position is written, under a SplitContainerControl root, not in the
        ''' layout format DevExpress writes, so RestoreLayoutFromXml can read back only files of
        ''' this shape.
        ''' </summary>
        Public Sub SaveLayoutToXml(path As String)
            Dim doc As New System.Xml.XmlDocument
            Dim root = doc.AppendChild(doc.CreateElement("SplitContainerControl"))
            root.AppendChild(doc.CreateElement("SplitterPosition")).InnerText = _position.ToString(Globalization.CultureInfo.InvariantCulture)
            doc.Save(path)
        End Sub
        Public Sub RestoreLayoutFromXml(path As String)
            Dim doc As New System.Xml.XmlDocument
            doc.Load(path)
            Dim n = doc.SelectSingleNode("/SplitContainerControl/SplitterPosition")
            If n IsNot Nothing Then SplitterPosition = Integer.Parse(n.InnerText, Globalization.CultureInfo.InvariantCulture)
        End Sub
        Private Sub DxBeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub DxEndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ApplyPosition()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    ' XtraInputBox: asks for one line of text; "" when cancelled (Mono's own InputBox hangs).
    Public Partial Class XtraInputBox
        Public Shared Function Show(prompt As String, title As String, defaultResponse As String) As String
            Using f As New Form With {.Text = title, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(360, 110), .MinimizeBox = False, .MaximizeBox = False}
                Dim metin As New TextBox With {.Text = defaultResponse, .Bounds = New Rectangle(12, 36, 336, 22)}
                Dim tamam As New Button With {.Text = "Tamam", .DialogResult = DialogResult.OK, .Bounds = New Rectangle(192, 72, 75, 26)}
                Dim vazgec As New Button With {.Text = "Vazgeç", .DialogResult = DialogResult.Cancel, .Bounds = New Rectangle(273, 72, 75, 26)}
                f.Controls.AddRange({New Label With {.Text = prompt, .Bounds = New Rectangle(12, 12, 336, 20)}, metin, tamam, vazgec})
                f.AcceptButton = tamam
                f.CancelButton = vazgec
                Return If(f.ShowDialog() = DialogResult.OK, metin.Text, "")
            End Using
        End Function
    End Class
End Namespace
