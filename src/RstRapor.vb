' The program's report: the typed Rapordata set is its data; LoadLayout picks the layout (a .Rrp file) that lays it out.
Public Class RstRapor
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Rapordata1 As New Rapordata

    Public Sub New()
        DataSource = Rapordata1
    End Sub
End Class
