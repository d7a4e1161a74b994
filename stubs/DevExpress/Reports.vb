' Stand-in for DevExpress XtraReports (not served here): a report is its data and a plain layout (see ReportsLayout.vb); the preview shows it as text and Print writes the page to the Print folder.
Imports System.IO

Namespace DevExpress.XtraReports.UI
    Public Partial Class XtraReport
        Inherits Component

        Public Property DataSource As Object
        Public Property DataMember As String = ""
        ' Nothing until a layout is loaded: the report then shows its data plainly.
        Public Property Layout As ReportLayout
        Public Property LayoutFile As String = ""

        ' A missing or unreadable layout file leaves the report without a layout (its data shown plainly).
        Public Sub LoadLayout(fileName As String)
            LayoutFile = If(fileName, "")
            Layout = Nothing
            Try
                If File.Exists(fileName) Then Layout = ReportLayout.Load(fileName)
            Catch
                Layout = Nothing
            End Try
            If Layout IsNot Nothing AndAlso Layout.DataMember <> "" Then DataMember = Layout.DataMember
        End Sub

        Public Sub SaveLayout(fileName As String)
            If Layout Is Nothing Then Layout = New ReportLayout With {.DataMember = DataMember}
            Layout.Save(fileName)
            LayoutFile = fileName
        End Sub

        Friend ReadOnly Property Title As String
            Get
                If Layout IsNot Nothing AndAlso Layout.Title <> "" Then Return Layout.Title
                Dim n As String = LayoutFile.Replace("\"c, "/"c)
                If n <> "" Then Return Path.GetFileNameWithoutExtension(n.Substring(n.LastIndexOf("/"c) + 1))
                Return "Rapor"
            End Get
        End Property

        ' The report's page as text.
        Friend Function RenderText() As String
            Dim lines As List(Of String)
            If Layout IsNot Nothing Then
                lines = Layout.Render(DataSource)
            Else
                lines = ReportLayout.RenderPlain(DataSource, DataMember, Title)
            End If
            Return String.Join(Environment.NewLine, lines.Select(Function(l) l.TrimEnd()))
        End Function

        ' Over a modal window the preview is modal too, or it could not be used until that window closes.
        Public Sub ShowPreview()
            Dim f As New ReportPreviewForm(Me)
            If Application.OpenForms.Cast(Of Form).Any(Function(o) o.Modal) Then f.ShowDialog() Else f.Show()
        End Sub

        ' No printer here: the page goes to a text file in the Print folder beside the program.
        Public Sub Print()
            PrintToFile()
        End Sub

        Friend Function PrintToFile() As String
            Dim folder As String = Path.Combine(Application.StartupPath, "Print")
            Directory.CreateDirectory(folder)
            Dim name As String = Title
            For Each c As Char In "\/:*?""<>|" & New String(Path.GetInvalidFileNameChars())
                name = name.Replace(c, "_"c)
            Next
            Dim stamp As String = name & "_" & DateTime.Now.ToString("yyyyMMdd_HHmmss_fff")
            Dim file As String = Path.Combine(folder, stamp & ".txt")
            Dim n As Integer = 1
            While System.IO.File.Exists(file)
                n += 1
                file = Path.Combine(folder, stamp & "_" & n & ".txt")
            End While
            System.IO.File.WriteAllText(file, RenderText() & Environment.NewLine, New System.Text.UTF8Encoding(False))
            Console.WriteLine("Print: " & file)
            Return file
        End Function
    End Class

    Public Partial Class ReportPrintTool
        Public Sub New(report As XtraReport)
            Me.Report = report
        End Sub

        Public ReadOnly Property Report As XtraReport
    End Class

    ' The preview window: the rendered page in a fixed-width font, with Print and Close buttons.
    Friend Class ReportPreviewForm
        Inherits Form

        Private ReadOnly _report As XtraReport

        Public Sub New(report As XtraReport)
            _report = report
            Text = "Önizleme - " & report.Title
            Size = New Size(640, 720)
            StartPosition = FormStartPosition.CenterScreen
            Dim page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill,
                .Font = New Font(FontFamily.GenericMonospace, 10.0!), .BackColor = Color.White, .Text = report.RenderText()}
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 36, .Padding = New Padding(4)}
            Dim print As New Button With {.Text = "Yazdır", .AutoSize = True}
            Dim close As New Button With {.Text = "Kapat", .AutoSize = True}
            AddHandler print.Click, Sub(s, e) MessageBox.Show(Me, _report.PrintToFile(), Text)
            AddHandler close.Click, Sub(s, e) Me.Close()
            bar.Controls.Add(print)
            bar.Controls.Add(close)
            Controls.Add(page)
            Controls.Add(bar)
            page.Select(0, 0)
        End Sub
    End Class
End Namespace
