' Stand-in for DevExpress XtraTabbedMdi (not served here): the MDI children stay plain MDI windows; the manager keeps its settings.
Namespace DevExpress.XtraTabbedMdi
    Public Partial Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize
        Private _parent As Form
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property ClosePageButtonShowMode As DevExpress.XtraTab.ClosePageButtonShowMode

        ' The form whose MDI children are managed; it becomes an MDI container.
        Public Property MdiParent As Form
            Get
                Return _parent
            End Get
            Set(value As Form)
                _parent = value
                If value IsNot Nothing Then value.IsMdiContainer = True
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
