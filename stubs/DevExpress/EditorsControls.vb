' Stand-in for DevExpress XtraEditors.Controls (not served here): editor buttons, list items, event arguments and kinds.
Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Ellipsis
        Combo
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        UltraFlat
        Office2003
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum CheckStyles
        Standard
        UserDefined
    End Enum

    Public Enum StyleIndeterminate
        Grayed
        Unchecked
    End Enum

    Public Enum ProgressViewStyle
        Solid
        Broken
    End Enum

    Public Partial Class EditorButton
        ''' <summary>
        ''' The kind is ignored and nothing is stored; in DevExpress it sets the button's Kind,
        ''' which chooses the glyph drawn on it.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines)
        End Sub
    End Class

    Public Partial Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    ' An item of an image combo box: its Description is shown, its Value is the editor's value.
    Public Partial Class ImageComboBoxItem
        Public Sub New(description As String, value As Object, imageIndex As Integer)
            Me.Description = description
            Me.Value = value
            Me.ImageIndex = imageIndex
        End Sub
        Public Property Description As String = ""
        Public Property Value As Object
        Public Property ImageIndex As Integer = -1
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Partial Class RadioGroupItem
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    ' An item of an image list box: shown by its Description, its Value is the list's SelectedValue.
    Public Partial Class ImageListBoxItem
        Public Sub New(value As Object, description As String, imageIndex As Integer)
            Me.Value = value
            Me.Description = description
            Me.ImageIndex = imageIndex
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property ImageIndex As Integer = -1
        Public Overrides Function ToString() As String
            If Description <> "" Then Return Description
            Return If(Value Is Nothing, "", Value.ToString())
        End Function
    End Class

    Public Partial Class ClosedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' ClosedEventArgs carries no data in this stub, while DevExpress passes the popup's CloseMode
    ''' with it.
    ''' </summary>
    Public Delegate Sub ClosedEventHandler(sender As Object, e As ClosedEventArgs)

    ' The items of a combo box or a radio group; the editor that shows them is told of every change.
    Public Partial Class ItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Friend Event Changed As EventHandler
        Public Sub AddRange(items As Object())
            For Each i In items
                MyBase.InsertItem(Count, i)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
