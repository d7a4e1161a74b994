' Stand-in for DevExpress LookAndFeel (not served here): skins kept as names and shown plainly by their colours.
Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Partial Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Sub SetSkinStyle(name As String)
            SkinName = name
        End Sub
    End Class
End Namespace
