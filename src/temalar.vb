''' <summary>
''' "Program Tema": lists the looks (skins) that DevExpress knows and applies the chosen one to the
''' open windows.
''' </summary>
Public Class temalar
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The list and the button are both docked, and the list fills whatever height the 40-pixel
    ''' button below it leaves.
    ''' </summary>
    Friend WithEvents temaliste As New DevExpress.XtraEditors.ListBoxControl With {.Dock = DockStyle.Fill}
    Friend WithEvents SimpleButton1 As New DevExpress.XtraEditors.SimpleButton With {.Text = "Uygula", .Dock = DockStyle.Bottom, .Height = 40}

    Public Sub New()
        Text = "Program Tema"
        ClientSize = New Size(300, 400)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(temaliste)
        Controls.Add(SimpleButton1)
        For Each tema In DevExpress.Skins.SkinManager.Default.Skins
            temaliste.Items.Add(tema.SkinName)
        Next
        ' Preselects the skin now in use, so pressing Uygula without choosing another one
        ' reapplies it.
        temaliste.SelectedItem = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName
    End Sub

    ''' <summary>
    ''' A double click on a name applies that skin at once, the same as selecting it and pressing
    ''' Uygula.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click, temaliste.DoubleClick
        ' With nothing selected, no skin is set and the form stays open.
        If temaliste.SelectedItem Is Nothing Then Return
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(temaliste.SelectedItem.ToString)
        Me.Close()
    End Sub
End Class
