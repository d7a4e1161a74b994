Partial Public Class fislerform
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, never from the finalizer,
        ' where they may already be collected.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    Private kdvdata As New DataTable
    ''' <summary>
    ''' Starts empty rather than Nothing.
    ''' </summary>
    Public aramatex As String = ""

    Private satdataset1 As DataSet = New DataSet()
    Private dataset1 As DataSet = New DataSet()
    Private data1 As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
