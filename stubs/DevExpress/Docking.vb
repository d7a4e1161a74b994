' Stand-in for DevExpress XtraBars Docking (not served here): dock manager and dock panels kept as plain components and panels with their settings.
Namespace DevExpress.XtraBars.Docking
    Public Enum DockingStyle
        Float
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    Public Partial Class DockManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Form As ContainerControl
        Public ReadOnly Property TopZIndexControls As New System.Collections.Specialized.StringCollection
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A dock panel; the program places none on a form, so it only keeps its settings.
    Public Partial Class DockPanel
        Inherits Panel
        Public Shadows Property Dock As DockingStyle = DockingStyle.Float
        Public Property ID As Guid
        Public Property OriginalSize As Size
    End Class

    Public Partial Class ControlContainer
        Inherits Panel
    End Class
End Namespace
