' Stand-in for DevExpress XtraNavBar (not served here): navigation groups and items kept as components with their settings (the program places no navigation bar on a form).
Namespace DevExpress.XtraNavBar
    Public Partial Class NavBarItem
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Hint As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property CanDrag As Boolean = True
        Public Property SmallImage As Image
        Public Property LargeImage As Image
        Public Property SmallImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public Property SmallImageSize As Size
        Public Property LargeImageSize As Size
        Public Property AllowGlyphSkinning As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
    End Class

    Public Partial Class NavBarSeparatorItem
        Inherits NavBarItem
    End Class

    Public Partial Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavBarItem
    End Class

    Public Partial Class NavLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)
        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class

    Public Partial Class NavBarGroup
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
        ''' <summary>
        ''' This is only stored in this stub: no navigation bar is drawn, so expanding a group shows
        ''' nothing, unlike DevExpress.
        ''' </summary>
        Public Property Expanded As Boolean
        Public ReadOnly Property ItemLinks As New NavLinkCollection
    End Class
End Namespace
