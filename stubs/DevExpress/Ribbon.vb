' Stand-in for DevExpress XtraBars Ribbon (not served here): a form with a tool strip of the ribbon's item links at the top and a status strip at the bottom.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        Office2019
        MacOffice
        OfficeUniversal
        TabletOffice
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum

    ' A form whose Ribbon and StatusBar are plain docked controls.
    Public Partial Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class

    Public Partial Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    Public Partial Class RibbonCustomizationFormOptions
        Public Property FormIcon As Icon
    End Class

    Public Partial Class RibbonPage
        Inherits Component
        ''' <summary>
        ''' A page holds only a name in this stub and takes no groups or item links, unlike
        ''' DevExpress's RibbonPage, which holds the groups whose items the ribbon shows.
        ''' </summary>
        Public Property Name As String = ""
    End Class

    Public Partial Class RibbonPageCategory
        Inherits Component
        Public Property Name As String = ""
    End Class

    Public Partial Class BackstageViewButtonItem
        Inherits Component
    End Class

    ' The ribbon: its quick toolbar links are shown as one ToolStrip docked at the top of the form.
    Public Partial Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _strip As ToolStrip = BarStrips.NewStrip()
        Private _initializing As Boolean

        Public ReadOnly Property Items As New BarItems
        Public ReadOnly Property QuickToolbarItemLinks As New BarItemLinkCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public ReadOnly Property OptionsCustomizationForm As New RibbonCustomizationFormOptions
        Public Property StatusBar As RibbonStatusBar
        Public Property MaxItemId As Integer
        Public Property AllowKeyTips As Boolean = True
        Public Property AllowMdiChildButtons As Boolean = True
        Public Property AllowTrimPageText As Boolean = True
        ''' <summary>
        ''' RibbonStyle and the Allow and Show settings around it are only kept: nothing in this
        ''' stub reads them, so changing them leaves the strip as it is, whereas in DevExpress they
        ''' change how the ribbon looks and behaves.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle = RibbonControlStyle.Default
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowDisplayOptionsMenuButton As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowExpandCollapseButton As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property ShowPageHeadersMode As ShowPageHeadersMode = ShowPageHeadersMode.Default
        Public Property ShowToolbarCustomizeItem As Boolean = True

        Public Sub New()
            Dock = DockStyle.Top
            _strip.Dock = DockStyle.Top
            Controls.Add(_strip)
            Height = _strip.Height
            AddHandler _strip.SizeChanged, Sub() Height = _strip.Height
            AddHandler QuickToolbarItemLinks.Changed, Sub() If Not _initializing Then Rebuild()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub

        Private Sub Rebuild()
            BarStrips.Refill(_strip, QuickToolbarItemLinks)
            Height = _strip.Height
        End Sub

        ' Stays as high as its strip (also when the form scales it).
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _strip IsNot Nothing AndAlso Height <> _strip.Height Then Height = _strip.Height
        End Sub
    End Class

    ' The ribbon's status bar: its item links as one ToolStrip docked at the bottom of the form.
    Public Partial Class RibbonStatusBar
        Inherits Control
        Private ReadOnly _strip As ToolStrip = BarStrips.NewStrip()

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Ribbon As RibbonControl

        Public Sub New()
            Dock = DockStyle.Bottom
            _strip.Dock = DockStyle.Bottom
            _strip.MinimumSize = New Size(0, 26)
            Controls.Add(_strip)
            Height = _strip.Height
            AddHandler _strip.SizeChanged, Sub() Height = _strip.Height
            AddHandler ItemLinks.Changed, Sub()
                                              BarStrips.Refill(_strip, ItemLinks)
                                              Height = _strip.Height
                                          End Sub
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _strip IsNot Nothing AndAlso Height <> _strip.Height Then Height = _strip.Height
        End Sub
    End Class
End Namespace
