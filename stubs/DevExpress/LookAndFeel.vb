' Stand-in for DevExpress LookAndFeel and skins (not served here): a skin is a name and two colours, shown plainly on the open forms.
Namespace DevExpress.LookAndFeel
    Public Partial Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel
        Private _skinName As String = ""
        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property SkinName As String
            Get
                If UseDefaultLookAndFeel AndAlso Me IsNot _default Then Return _default.SkinName
                Return _skinName
            End Get
            Set(value As String)
                _skinName = If(value, "")
                If Me IsNot _default Then Return
                ' The default look is the program's look: every open form takes the skin's colours.
                For Each f As Form In Application.OpenForms
                    Dim xf = TryCast(f, DevExpress.XtraEditors.XtraForm)
                    If xf IsNot Nothing Then xf.ApplySkin()
                Next
            End Set
        End Property
        Public Sub SetSkinStyle(skinName As String)
            UseDefaultLookAndFeel = False
            Me.SkinName = skinName
        End Sub
    End Class
End Namespace

Namespace DevExpress.Skins
    Public Partial Class SkinContainer
        Public Sub New(name As String, back As Color, fore As Color)
            SkinName = name
            BackColor = back
            ForeColor = fore
        End Sub
        Public ReadOnly Property SkinName As String
        Public ReadOnly Property BackColor As Color
        Public ReadOnly Property ForeColor As Color
    End Class

    ' The looks this stand-in knows, each shown by its colours.
    Public Partial Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager
        ''' <summary>
        ''' A fixed list in this stub, each skin only a back and a fore colour, unlike DevExpress,
        ''' where the list holds the skins registered at run time.
        ''' </summary>
        Public ReadOnly Property Skins As New List(Of SkinContainer) From {
            New SkinContainer("DevExpress Style", Color.FromArgb(240, 240, 240), Color.Black),
            New SkinContainer("DevExpress Dark Style", Color.FromArgb(83, 83, 83), Color.White),
            New SkinContainer("Office 2013", Color.White, Color.FromArgb(38, 38, 38)),
            New SkinContainer("Office 2013 Dark Gray", Color.FromArgb(171, 171, 171), Color.Black),
            New SkinContainer("Office 2013 Light Gray", Color.FromArgb(243, 243, 243), Color.Black),
            New SkinContainer("Blue", Color.FromArgb(221, 236, 254), Color.Black),
            New SkinContainer("Black", Color.FromArgb(72, 72, 72), Color.White),
            New SkinContainer("Caramel", Color.FromArgb(239, 228, 201), Color.Black),
            New SkinContainer("Money Twins", Color.FromArgb(214, 230, 246), Color.Black),
            New SkinContainer("Lilian", Color.FromArgb(235, 236, 239), Color.Black),
            New SkinContainer("VS2010", Color.FromArgb(207, 214, 229), Color.Black),
            New SkinContainer("Seven Classic", Color.FromArgb(233, 238, 245), Color.Black),
            New SkinContainer("The Asphalt World", Color.FromArgb(120, 120, 120), Color.White),
            New SkinContainer("Valentine", Color.FromArgb(251, 226, 232), Color.Black)}
        Public Function GetSkin(name As String) As SkinContainer
            Return Skins.FirstOrDefault(Function(s) String.Equals(s.SkinName, name, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class
End Namespace
