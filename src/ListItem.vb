''' <summary>
''' Holds two private strings, each set by the constructor in the order passed.
''' </summary>
Class ListItem

    Private v As String
    Private f As String

    Sub New(ByVal v As String, ByVal f As String)
        Me.v = v
        Me.f = f
    End Sub


End Class
