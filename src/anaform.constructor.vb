Imports System.Data.SqlClient
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Win

Partial Public Class anaform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Dim dataset1 As New DataSet
    Dim satdataset1 As New DataSet
    Dim satvalue As Integer = 0
    Dim Clidata As New DataSet
    Dim timersay As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skip when called from a finalizer (disposing False) or when the designer created no
        ' components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
