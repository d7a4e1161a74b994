' Stand-in for the program's licence library, which cannot be had here.
' Lisans gives the About box (program name and version read from the running program, and
' that this copy is not registered), the registration dialog (it asks for a key and refuses
' every key, since no key exists here) and the program's name for the main window's title.
Imports System.Diagnostics
Imports System.Reflection

Namespace RstSystem

    Public Class Lisans

        Public Enum PrgBilgi
            Progname
        End Enum

        Public Sub Hakkinda()
            MsgBox(ProgramAdi() & vbCrLf & "Sürüm: " & ProgramSurumu() & vbCrLf & vbCrLf & "Bu kopya kayıtlı değil.", MsgBoxStyle.Information, "Hakkında")
        End Sub

        ''' <summary>Asks for a registration key; every key is refused and the copy stays unregistered.</summary>
        Public Sub ProgramKayit()
            Using f As New KayitForm(ProgramAdi())
                f.ShowDialog()
            End Using
        End Sub

        Public Function ProgramBilgileri(bilgi As PrgBilgi) As String
            Select Case bilgi
                Case PrgBilgi.Progname
                    Return ProgramAdi()
            End Select
            Return ""
        End Function

        Private Shared Function ProgramAdi() As String
            Return Application.ProductName
        End Function

        Private Shared Function ProgramSurumu() As String
            Dim program As Assembly = Assembly.GetEntryAssembly()
            If program Is Nothing Then Return Application.ProductVersion
            Return FileVersionInfo.GetVersionInfo(program.Location).FileVersion
        End Function

        ''' <summary>The small registration dialog: a key box, Kaydet and Vazgeç.</summary>
        Private Class KayitForm
            Inherits Form

            Private anahtar As New TextBox
            Private kaydet As New Button
            Private vazgec As New Button

            Public Sub New(programadi As String)
                Text = "Program Kayıt"
                FormBorderStyle = FormBorderStyle.FixedDialog
                StartPosition = FormStartPosition.CenterScreen
                MaximizeBox = False
                MinimizeBox = False
                ShowInTaskbar = False
                ClientSize = New Drawing.Size(360, 110)

                Dim etiket As New Label
                etiket.Text = programadi & " kayıt anahtarı:"
                etiket.SetBounds(12, 12, 336, 20)

                anahtar.Name = "anahtar"
                anahtar.SetBounds(12, 36, 336, 22)

                kaydet.Name = "kaydet"
                kaydet.Text = "Kaydet"
                kaydet.SetBounds(192, 72, 75, 26)
                AddHandler kaydet.Click, AddressOf Kaydet_Click

                vazgec.Name = "vazgec"
                vazgec.Text = "Vazgeç"
                vazgec.DialogResult = DialogResult.Cancel
                vazgec.SetBounds(273, 72, 75, 26)

                Controls.Add(etiket)
                Controls.Add(anahtar)
                Controls.Add(kaydet)
                Controls.Add(vazgec)
                AcceptButton = kaydet
                CancelButton = vazgec
            End Sub

            ' No key is known here, so whatever was typed is refused and the dialog stays open
            ' for another try or Vazgeç.
            Private Sub Kaydet_Click(sender As Object, e As EventArgs)
                MsgBox("Kayıt anahtarı geçersiz." & vbCrLf & "Bu kopya kayıtlı değil.", MsgBoxStyle.Exclamation, "Program Kayıt")
                anahtar.SelectAll()
                anahtar.Focus()
            End Sub
        End Class

    End Class

End Namespace
