' Stand-in for DevExpress XtraTab (not served here): a Windows Forms tab control whose pages can be hidden with PageVisible.
Namespace DevExpress.XtraTab
    Public Enum ClosePageButtonShowMode
        [Default]
        InActiveTabPageHeader
    End Enum

    Public Partial Class XtraTabPage
        Inherits TabPage
        Private _visible As Boolean = True
        Friend Owner As XtraTabControl
        Public Property Image As Image
        ' A hidden page leaves the tab strip but keeps its place in TabPages.
        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If Owner IsNot Nothing Then Owner.ShowPages()
            End Set
        End Property
    End Class

    Public Partial Class XtraTabPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly _owner As XtraTabControl
        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub
        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.ShowPages()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            _owner.ShowPages()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each p In Me
                p.Owner = Nothing
            Next
            MyBase.ClearItems()
            _owner.ShowPages()
        End Sub
    End Class

    Public Partial Class XtraTabControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub
        ''' <summary>
        ''' Shadows the base list: this collection holds every page, hidden ones too, while
        ''' MyBase.TabPages holds only the shown ones, which ShowPages rebuilds after each change.
        ''' DevExpress's XtraTabControl is not a TabControl and keeps a single page list.
        ''' </summary>
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        ' Puts the visible pages, in their order, on the tab strip.
        Friend Sub ShowPages()
            If TabPages Is Nothing Then Return
            Dim shown As New List(Of TabPage)
            For Each p In TabPages
                If p.PageVisible Then shown.Add(p)
            Next
            For i As Integer = MyBase.TabPages.Count - 1 To 0 Step -1
                If Not shown.Contains(MyBase.TabPages(i)) Then MyBase.TabPages.RemoveAt(i)
            Next
            For i As Integer = 0 To shown.Count - 1
                If i >= MyBase.TabPages.Count OrElse MyBase.TabPages(i) IsNot shown(i) Then
                    If MyBase.TabPages.Contains(shown(i)) Then MyBase.TabPages.Remove(shown(i))
                    MyBase.TabPages.Insert(i, shown(i))
                End If
            Next
            ' Mono leaves the page that becomes selected by a removal unshown: select it again.
            Dim secili As Integer = SelectedIndex
            If secili >= 0 Then
                SelectedIndex = -1
                SelectedIndex = secili
            End If
        End Sub
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property
        ' The index among all pages, hidden ones counted.
        Public Property SelectedTabPageIndex As Integer
            Get
                Return If(SelectedTabPage Is Nothing, -1, TabPages.IndexOf(SelectedTabPage))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
