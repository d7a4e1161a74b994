' Stand-in for DevExpress XtraEditors repository items (not served here): the settings behind each editor, kept as values.
Namespace DevExpress.XtraEditors.Repository
    Public Partial Class RepositoryItem
        Inherits System.ComponentModel.Component
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property NullText As String = ""
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceFocused As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property Tag As Object
        Public Event EditValueChanged As EventHandler
        Public Sub BeginInit()
        End Sub
        Public Sub EndInit()
        End Sub
        Protected Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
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
End Namespace
