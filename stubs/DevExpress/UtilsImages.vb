' Stand-in for DevExpress Utils image collections, behaviors and the image cache (not served here): images kept under their keys.
Namespace DevExpress.Utils
    Public Partial Class ImageCollectionStreamer
    End Class

    Public Partial Class ImageCollection
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            Images = New ImageCollectionImages(Me)
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Images As ImageCollectionImages
        Public Property ImageSize As Size = New Size(16, 16)
        ' The forms' resources carry no image streams, so a stream adds nothing.
        Public Property ImageStream As ImageCollectionStreamer
        Public Sub InsertGalleryImage(name As String, resourceName As String, image As Image, index As Integer)
            ' The resourceName argument is ignored here. A missing image (ImageResourceCache below
            ' always gives Nothing) is replaced by a blank bitmap of ImageSize, no smaller than 1
            ' by 1, so the images after it keep their indexes.
            Images.InsertImage(index, If(image, Images.Blank()), name)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Partial Class ImageCollectionImages
        Inherits System.Collections.ObjectModel.Collection(Of Image)
        Private ReadOnly _owner As ImageCollection
        Public Sub New(owner As ImageCollection)
            _owner = owner
        End Sub
        Public ReadOnly Property Keys As New List(Of String)
        Friend Function Blank() As Image
            Return New Bitmap(Math.Max(1, _owner.ImageSize.Width), Math.Max(1, _owner.ImageSize.Height))
        End Function
        ' Gives the image at index a key; where no image came, a blank one keeps the place.
        Public Sub SetKeyName(index As Integer, name As String)
            While Count <= index
                Add(Blank())
            End While
            Keys(index) = name
        End Sub
        Friend Sub InsertImage(index As Integer, image As Image, name As String)
            If index < 0 OrElse index > Count Then index = Count
            Insert(index, image)
            Keys(index) = name
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Image)
            MyBase.InsertItem(index, item)
            Keys.Insert(index, "")
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Keys.RemoveAt(index)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Keys.Clear()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Behaviors
    Public Partial Class BehaviorManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.Images
    ' The gallery's pictures are not served here: every lookup gives no image.
    Public Partial Class ImageResourceCache
        Public Shared ReadOnly Property [Default] As New ImageResourceCache
        Public Function GetImage(name As String) As Image
            Return Nothing
        End Function
    End Class
End Namespace
