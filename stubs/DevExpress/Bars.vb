' Stand-in for DevExpress XtraBars (not served here): bar items shown as plain Windows Forms tool strip items, so a user can read and click them.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Partial Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Partial Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        ''' <summary>
        ''' ApplyTo reads only Image and LargeImage, so these indexes change nothing in this stub;
        ''' DevExpress takes the picture at that index from the manager's image collection.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
    End Class

    ' A bar item; every link of it on a bar, ribbon, status bar or menu is a tool strip item kept in Views.
    Public Partial Class BarItem
        Inherits Component
        Private _caption As String = ""
        Private _hint As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Friend ReadOnly Views As New List(Of ToolStripItem)

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property CategoryGuid As Guid
        Public Property Alignment As BarItemLinkAlignment = BarItemLinkAlignment.Default
        Public Property PaintStyle As BarItemPaintStyle = BarItemPaintStyle.Standard
        Public Property AllowRightClickInMenu As Boolean = True
        Public Property Border As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property Description As String = ""
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                UpdateViews()
            End Set
        End Property

        Public Property Hint As String
            Get
                Return _hint
            End Get
            Set(value As String)
                _hint = If(value, "")
                UpdateViews()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                UpdateViews()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                UpdateViews()
            End Set
        End Property

        Protected Friend Overridable Sub OnClick(link As BarItemLink)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
        End Sub

        Protected Friend Overridable ReadOnly Property IsLarge As Boolean
            Get
                Return False
            End Get
        End Property

        ' Makes the tool strip item that shows one link of this item.
        Protected Friend Overridable Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripItem
            If inMenu Then v = New ToolStripMenuItem() Else v = New ToolStripButton()
            AddHandler v.Click, Sub() If _enabled Then OnClick(link)
            Return v
        End Function

        ' Shows the item's current state on one of its views.
        Protected Friend Overridable Sub ApplyTo(v As ToolStripItem)
            Dim img As Image = ImageOptions.Image
            If IsLarge AndAlso ImageOptions.LargeImage IsNot Nothing Then img = ImageOptions.LargeImage
            Dim inMenu = BarStrips.InMenu(v)
            Dim text = _caption
            If text = "" AndAlso img Is Nothing Then text = _hint
            v.Text = text
            v.ToolTipText = If(_hint <> "", _hint, _caption)
            v.Image = img
            If img Is Nothing Then
                v.DisplayStyle = ToolStripItemDisplayStyle.Text
            ElseIf IsLarge AndAlso Not inMenu Then
                v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                v.TextImageRelation = TextImageRelation.ImageAboveText
                v.ImageScaling = ToolStripItemImageScaling.None
            ElseIf inMenu OrElse PaintStyle = BarItemPaintStyle.CaptionGlyph OrElse PaintStyle = BarItemPaintStyle.Caption Then
                v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            Else
                v.DisplayStyle = ToolStripItemDisplayStyle.Image
            End If
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then v.Font = Appearance.Font
            If Appearance.Options.UseForeColor AndAlso Not Appearance.ForeColor.IsEmpty Then v.ForeColor = Appearance.ForeColor
            v.Enabled = _enabled
            v.Available = _visibility <> BarItemVisibility.Never AndAlso _visibility <> BarItemVisibility.OnlyInCustomizing
        End Sub

        Friend Function MakeView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v = CreateView(link, inMenu)
            v.Tag = Me
            If Alignment = BarItemLinkAlignment.Right AndAlso Not inMenu Then v.Alignment = ToolStripItemAlignment.Right
            Views.Add(v)
            ApplyTo(v)
            Return v
        End Function

        ' Applies a change to every view at once, on the thread that owns the view's strip.
        Protected Friend Sub UpdateViews()
            For Each v In Views.ToArray()
                Dim owner As Control = v.Owner
                If owner IsNot Nothing AndAlso owner.IsHandleCreated AndAlso owner.InvokeRequired Then
                    Dim target = v
                    owner.BeginInvoke(New MethodInvoker(Sub() ApplyTo(target)))
                Else
                    ApplyTo(v)
                End If
            Next
        End Sub
    End Class

    Public Partial Class BarButtonItem
        Inherits BarItem
        Public Property ButtonStyle As BarButtonStyle = BarButtonStyle.Default
        Public Property ActAsDropDown As Boolean
        Public Property CloseSubMenuOnClick As Boolean = True
    End Class

    Public Partial Class BarLargeButtonItem
        Inherits BarButtonItem
        Public Property MinSize As Size
        Public Property ShowCaptionOnBar As Boolean = True

        Protected Friend Overrides ReadOnly Property IsLarge As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Friend Overrides Sub ApplyTo(v As ToolStripItem)
            MyBase.ApplyTo(v)
            If BarStrips.InMenu(v) Then Return
            If Not ShowCaptionOnBar AndAlso v.Image IsNot Nothing Then v.DisplayStyle = ToolStripItemDisplayStyle.Image
            If MinSize.Width > 0 OrElse MinSize.Height > 0 Then
                v.AutoSize = True
                Dim pref = v.GetPreferredSize(Size.Empty)
                v.AutoSize = False
                v.Size = New System.Drawing.Size(Math.Max(MinSize.Width, pref.Width), Math.Max(MinSize.Height, pref.Height))
            End If
        End Sub
    End Class

    Public Partial Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                UpdateViews()
            End Set
        End Property

        Protected Friend Overrides Sub OnClick(link As BarItemLink)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub

        Protected Friend Overrides Sub ApplyTo(v As ToolStripItem)
            MyBase.ApplyTo(v)
            If TypeOf v Is ToolStripButton Then DirectCast(v, ToolStripButton).Checked = _checked
            If TypeOf v Is ToolStripMenuItem Then DirectCast(v, ToolStripMenuItem).Checked = _checked
        End Sub
    End Class

    Public Partial Class BarStaticItem
        Inherits BarItem
        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v As New ToolStripLabel()
            AddHandler v.Click, Sub() If Enabled Then OnClick(link)
            Return v
        End Function

        Protected Friend Overrides Sub ApplyTo(v As ToolStripItem)
            MyBase.ApplyTo(v)
            If v.Image IsNot Nothing Then v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
        End Sub
    End Class

    Public Partial Class BarHeaderItem
        Inherits BarStaticItem
    End Class

    ' An item with a drop-down of its own links (LinksPersistInfo / ItemLinks).
    Public Partial Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As New LinksInfo(ItemLinks)

        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripDropDownItem
            If inMenu Then v = New ToolStripMenuItem() Else v = New ToolStripDropDownButton()
            BarStrips.Fill(v.DropDownItems, ItemLinks, True)
            AddHandler v.DropDownOpening, Sub()
                                              BarStrips.Clear(v.DropDownItems)
                                              BarStrips.Fill(v.DropDownItems, ItemLinks, True)
                                          End Sub
            AddHandler v.Click, Sub() If Enabled Then OnClick(link)
            Return v
        End Function

        Protected Friend Overrides Sub ApplyTo(v As ToolStripItem)
            MyBase.ApplyTo(v)
            If BarStrips.InMenu(v) Then v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
        End Sub
    End Class

    Public Partial Class BarListItem
        Inherits BarItem
    End Class

    Public Partial Class BarMdiChildrenListItem
        Inherits BarItem
    End Class

    ' An editor on a bar: its Edit (repository item) decides the control, EditValue is what it shows.
    Public Partial Class BarEditItem
        Inherits BarItem
        Private _value As Object
        Public Property EditWidth As Integer
        Public Property Size As Size
        Public Property Edit As RepositoryItem

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(_value, value) Then Return
                _value = value
                UpdateViews()
            End Set
        End Property

        Private ReadOnly Property ShowsCaption As Boolean
            Get
                Return Caption <> "" AndAlso (PaintStyle = BarItemPaintStyle.CaptionGlyph OrElse PaintStyle = BarItemPaintStyle.Caption)
            End Get
        End Property

        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim editor = BarEditors.Create(Me)
            Dim box As New BarEditBox With {.Height = Math.Max(editor.Height, 20)}
            Dim lbl As New Label With {.AutoSize = True, .Dock = DockStyle.Left, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(0, 3, 4, 0)}
            editor.Dock = DockStyle.Fill
            box.Controls.Add(editor)
            box.Controls.Add(lbl)
            Dim host As New ToolStripControlHost(box) With {.AutoSize = False}
            Return host
        End Function

        Protected Friend Overrides Sub ApplyTo(v As ToolStripItem)
            Dim host = TryCast(v, ToolStripControlHost)
            If host Is Nothing Then
                MyBase.ApplyTo(v)
                Return
            End If
            Dim box = host.Control
            Dim editor = box.Controls(0)
            Dim lbl = DirectCast(box.Controls(1), Label)
            lbl.Text = If(ShowsCaption, Caption, "")
            lbl.Visible = ShowsCaption
            Dim w = EditWidth
            If w <= 0 Then w = Size.Width
            If w <= 0 Then w = 100
            Dim lw = If(ShowsCaption, lbl.PreferredWidth, 0)
            host.Size = New System.Drawing.Size(w + lw, box.Height)
            host.ToolTipText = If(Hint <> "", Hint, Caption)
            host.Enabled = Enabled
            host.Available = Visibility <> BarItemVisibility.Never AndAlso Visibility <> BarItemVisibility.OnlyInCustomizing
            BarEditors.Show(Me, editor, _value)
        End Sub

        ' Called by the editor control when the user changes it.
        Friend Showing As Boolean

        Friend Sub SetValueFromEditor(sender As Object, value As Object)
            If Showing OrElse Object.Equals(_value, value) Then Return
            EditValue = value
        End Sub
    End Class

    Public Partial Class BarItemLink
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    Public Partial Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
        Friend Event Changed As EventHandler

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Return Add(item, False)
        End Function

        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim link As New BarItemLink(item, beginGroup)
            MyBase.Add(link)
            Return link
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Partial Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.New(item, False)
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean
    End Class

    ' The designer's list of links; each one added becomes a link in the owner's ItemLinks.
    Public Partial Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)
        Private ReadOnly _links As BarItemLinkCollection
        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub
        Public Sub AddRange(items As LinkPersistInfo())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As LinkPersistInfo)
            MyBase.InsertItem(index, item)
            If item IsNot Nothing AndAlso item.Item IsNot Nothing Then _links.Add(item.Item, item.BeginGroup)
        End Sub
    End Class

    Public Partial Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Partial Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
    End Class

    ' A toolbar: its links become one ToolStrip, placed by its manager in the dock control of its DockStyle.
    Public Partial Class Bar
        Inherits Component
        Friend Strip As ToolStrip
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property HideWhenMerging As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property Manager As BarManager
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As New LinksInfo(ItemLinks)

        Public Sub New()
            AddHandler ItemLinks.Changed, Sub() If Strip IsNot Nothing Then BarStrips.Refill(Strip, ItemLinks)
        End Sub

        Friend Function BuildStrip() As ToolStrip
            If Strip Is Nothing Then
                Strip = BarStrips.NewStrip()
                ' Every strip is docked to the top of its dock control, so a bar at the left or
                ' right edge still lays its items out in a row here, whereas DevExpress turns a
                ' side-docked bar vertical.
                Strip.Dock = System.Windows.Forms.DockStyle.Top
            End If
            BarStrips.Refill(Strip, ItemLinks)
            Return Strip
        End Function
    End Class

    Public Partial Class Bars
        Inherits System.Collections.ObjectModel.Collection(Of Bar)
        Public Sub AddRange(items As Bar())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ' The control at a form's edge that holds the docked bars' strips; a top or bottom one is as high as its strips, a side one without strips takes no room.
    Public Partial Class BarDockControl
        Inherits Panel
        Public Property Manager As BarManager

        Friend Sub Fit()
            Dim h = 0
            For Each c As Control In Controls
                If TypeOf c Is ToolStrip Then h += Math.Max(c.Height, c.PreferredSize.Height)
            Next
            If Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom Then
                If Height <> h Then Height = h
            ElseIf h = 0 AndAlso Width <> 0 Then
                Width = 0
            End If
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If Manager IsNot Nothing AndAlso Manager.Built Then Fit()
        End Sub
    End Class

    Public Partial Class BarDockControls
        Inherits System.Collections.ObjectModel.Collection(Of BarDockControl)
    End Class

    ' Keeps the bars and items of a form; at EndInit each bar's strip goes into the dock control at its edge.
    Public Partial Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Private _initializing As Boolean
        Private _form As Control
        Friend Built As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New Bars
        Public ReadOnly Property DockControls As New BarDockControls
        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' These switches are only stored in this stub: no strip here offers the customization
        ''' window or the toolbars popup that DevExpress shows for them.
        ''' </summary>
        Public Property AllowCustomization As Boolean = True
        Public Property AllowItemAnimatedHighlighting As Boolean = True
        Public Property AllowMoveBarOnToolbar As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowShowToolbarsPopup As Boolean = True

        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                If Not _initializing Then Build()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Build()
        End Sub

        Private Function DockControlFor(style As BarDockStyle) As BarDockControl
            Dim want As DockStyle
            Select Case style
                Case BarDockStyle.Bottom : want = DockStyle.Bottom
                Case BarDockStyle.Left : want = DockStyle.Left
                Case BarDockStyle.Right : want = DockStyle.Right
                ' Standalone and None fall to the top dock control in this stub, so such a bar
                ' shows as one more top strip; DevExpress floats a bar docked to None and puts a
                ' Standalone bar in its own standalone dock control.
                Case Else : want = DockStyle.Top
            End Select
            For Each dc In DockControls
                If dc.Dock = want Then Return dc
            Next
            For Each c As Control In _form.Controls
                If TypeOf c Is BarDockControl AndAlso c.Dock = want Then Return DirectCast(c, BarDockControl)
            Next
            Dim made As New BarDockControl With {.Manager = Me, .Dock = want, .Height = 0}
            DockControls.Add(made)
            _form.Controls.Add(made)
            Return made
        End Function

        Private Sub Build()
            ' Built is set on the first build and never cleared, so a bar added to Bars after that
            ' gets no strip in this stub, whereas DevExpress also shows bars added later.
            If _form Is Nothing OrElse Built OrElse Bars.Count = 0 Then Return
            Built = True
            ' DockRow and DockCol only set the order here: each strip is docked to the top of its
            ' dock control and brought to the front, so it takes a full row below the ones before
            ' it, whereas DevExpress puts bars that share a DockRow side by side.
            Dim ordered = Bars.OrderBy(Function(b) b.DockRow).ThenBy(Function(b) b.DockCol).ToList()
            For Each b In ordered
                b.Manager = Me
                Dim dc = DockControlFor(b.DockStyle)
                Dim strip = b.BuildStrip()
                dc.Controls.Add(strip)
                strip.BringToFront()
                AddHandler strip.SizeChanged, Sub() dc.Fit()
            Next
            For Each dc In DockControls
                If dc.Manager Is Nothing Then dc.Manager = Me
                dc.Fit()
            Next
        End Sub
    End Class

    ' A menu of links (kept; the program shows none).
    Public Partial Class PopupMenu
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Manager As BarManager
        Public Property Name As String = ""
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As New LinksInfo(ItemLinks)
    End Class

    ' A panel that another control (a drop-down button) shows as its popup.
    Public Partial Class PopupControlContainer
        Inherits Panel
        Public Property Manager As BarManager
    End Class

    ' Builds and clears tool strip items for a list of links.
    Friend Module BarStrips
        Friend Function InMenu(v As ToolStripItem) As Boolean
            Return TypeOf v Is ToolStripMenuItem OrElse TypeOf v.Owner Is ToolStripDropDown
        End Function

        Friend Function NewStrip() As ToolStrip
            Return New BarStrip With {.GripStyle = ToolStripGripStyle.Hidden, .AutoSize = True, .CanOverflow = True, .ShowItemToolTips = True, .RenderMode = ToolStripRenderMode.System}
        End Function

        Friend Sub Refill(strip As ToolStrip, links As IEnumerable(Of BarItemLink))
            strip.SuspendLayout()
            Clear(strip.Items)
            Fill(strip.Items, links, False)
            strip.ResumeLayout(True)
        End Sub

        ' Left-aligned links in order; right-aligned ones reversed, so that they read left to right from the strip's right end.
        Friend Sub Fill(items As ToolStripItemCollection, links As IEnumerable(Of BarItemLink), inMenu As Boolean)
            Dim rights As New List(Of ToolStripItem)
            For Each link In links.ToArray()
                If link Is Nothing OrElse link.Item Is Nothing Then Continue For
                Dim v = link.Item.MakeView(link, inMenu)
                If v.Alignment = ToolStripItemAlignment.Right Then
                    rights.Insert(0, v)
                    If link.BeginGroup Then rights.Insert(1, New ToolStripSeparator With {.Alignment = ToolStripItemAlignment.Right})
                Else
                    If link.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                    items.Add(v)
                End If
            Next
            For Each v In rights
                items.Add(v)
            Next
        End Sub

        Friend Sub Clear(items As ToolStripItemCollection)
            For Each v As ToolStripItem In items.Cast(Of ToolStripItem)().ToArray()
                Dim item = TryCast(v.Tag, BarItem)
                If item IsNot Nothing Then item.Views.Remove(v)
                Dim dd = TryCast(v, ToolStripDropDownItem)
                If dd IsNot Nothing Then Clear(dd.DropDownItems)
                items.Remove(v)
                v.Dispose()
            Next
        End Sub
    End Module
    ' The control a BarEditItem shows for its Edit: a progress bar, a drop-down list, a check box or a text box.
    Friend Module BarEditors
        Friend Function Create(item As BarEditItem) As Control
            Dim edit = item.Edit
            If TypeOf edit Is RepositoryItemProgressBar Then
                Return New BarProgressView With {.Height = 18}
            ElseIf TypeOf edit Is RepositoryItemComboBox Then
                ' The in-place editor is a ComboBoxEdit, the sender of the repository item's Closed event.
                Dim rc = DirectCast(edit, RepositoryItemComboBox)
                Dim cb As New DevExpress.XtraEditors.ComboBoxEdit()
                cb.Properties.TextEditStyle = rc.TextEditStyle
                cb.Properties.Items.AddRange(rc.Items.ToArray())
                AddHandler cb.EditValueChanged, Sub() item.SetValueFromEditor(cb, If(cb.SelectedItem, cb.EditValue))
                AddHandler cb.Closed, Sub(s, e) rc.RaiseClosed(cb, e)
                Return cb
            ElseIf TypeOf edit Is RepositoryItemCheckEdit Then
                Dim ch As New CheckBox With {.Text = DirectCast(edit, RepositoryItemCheckEdit).Caption, .Height = 20}
                AddHandler ch.Click, Sub() item.SetValueFromEditor(ch, ch.Checked)
                Return ch
            Else
                Dim tb As New TextBox()
                AddHandler tb.TextChanged, Sub() If tb.Focused Then item.SetValueFromEditor(tb, tb.Text)
                Return tb
            End If
        End Function

        Friend Sub Show(item As BarEditItem, editor As Control, value As Object)
            item.Showing = True
            Try
                ShowValue(item, editor, value)
            Finally
                item.Showing = False
            End Try
        End Sub

        Private Sub ShowValue(item As BarEditItem, editor As Control, value As Object)
            If TypeOf editor Is BarProgressView Then
                Dim pb = DirectCast(item.Edit, RepositoryItemProgressBar)
                DirectCast(editor, BarProgressView).SetValue(value, pb.Minimum, pb.Maximum, pb.ShowTitle)
            ElseIf TypeOf editor Is ComboBox Then
                Dim cb = DirectCast(editor, ComboBox)
                Dim i = If(value Is Nothing, -1, cb.Items.IndexOf(value))
                If i >= 0 Then
                    If cb.SelectedIndex <> i Then cb.SelectedIndex = i
                Else
                    If cb.SelectedIndex >= 0 Then cb.SelectedIndex = -1
                    cb.Text = If(value Is Nothing, "", value.ToString())
                End If
            ElseIf TypeOf editor Is CheckBox Then
                Dim b As Boolean
                Try
                    b = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
                Catch
                End Try
                DirectCast(editor, CheckBox).Checked = b
            Else
                Dim t = If(value Is Nothing, "", value.ToString())
                If editor.Text <> t Then editor.Text = t
            End If
        End Sub
    End Module

    ' The strip of a bar, ribbon or status bar; a form's scaling leaves its height to its items.
    Friend Class BarStrip
        Inherits ToolStrip
        Public Sub New()
            MyBase.New()
        End Sub
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(New SizeF(factor.Width, 1.0F), specified)
        End Sub
    End Class

    ' The panel that holds a bar editor and its caption; it asks for the size it was given.
    Friend Class BarEditBox
        Inherits Panel
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Return Size
        End Function
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(New SizeF(1.0F, 1.0F), specified)
        End Sub
    End Class

    ' A plain progress bar that can show its percentage as a title.
    Friend Class BarProgressView
        Inherits Control
        Private _fraction As Double
        Private _title As String = ""

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Friend Sub SetValue(value As Object, min As Integer, max As Integer, showTitle As Boolean)
            Dim v As Double = min
            Try
                If value IsNot Nothing AndAlso Not IsDBNull(value) Then v = CDbl(value)
            Catch
            End Try
            If max <= min Then max = min + 1
            v = Math.Max(min, Math.Min(max, v))
            _fraction = (v - min) / (max - min)
            _title = If(showTitle, CInt(_fraction * 100) & "%", "")
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r = ClientRectangle
            e.Graphics.Clear(SystemColors.Window)
            Dim filled = New Rectangle(r.X, r.Y, CInt((r.Width - 1) * _fraction), r.Height - 1)
            If filled.Width > 0 Then e.Graphics.FillRectangle(SystemBrushes.Highlight, filled)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1)
            If _title <> "" Then TextRenderer.DrawText(e.Graphics, _title, Font, r, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
