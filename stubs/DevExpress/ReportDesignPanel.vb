' Stand-in for DevExpress's report designer panel (not served here): the parts of a report's layout
' (ReportsLayout.vb) in a property grid beside the layout file they give; SaveReport writes them back.
Namespace DevExpress.XtraReports.UserDesigner
    Public Partial Class XRDesignPanel
        Inherits UserControl

        Private ReadOnly parts As New PropertyGrid With {.Dock = DockStyle.Left, .Width = 420}
        Private ReadOnly page As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Font = New Font(FontFamily.GenericMonospace, 10)}
        Public ReadOnly Property Report As DevExpress.XtraReports.UI.XtraReport

        Public Sub New()
            Controls.Add(page)
            Controls.Add(parts)
            AddHandler parts.PropertyValueChanged, Sub(s, e) ShowPage()
        End Sub

        Public Sub OpenReport(report As DevExpress.XtraReports.UI.XtraReport)
            _Report = report
            If report.Layout Is Nothing Then report.Layout = New DevExpress.XtraReports.UI.ReportLayout With {.DataMember = report.DataMember}
            parts.SelectedObject = report.Layout
            ShowPage()
        End Sub

        Public Sub SaveReport(fileName As String)
            Report.SaveLayout(fileName)
        End Sub

        Private Sub ShowPage()
            Dim tmp As String = IO.Path.GetTempFileName()
            Report.Layout.Save(tmp)
            page.Text = IO.File.ReadAllText(tmp)
            IO.File.Delete(tmp)
        End Sub
    End Class
End Namespace
