' Declares the form's state (datasets, counters, two-element arrays and defaulted fields), builds
' the designer controls in the constructor and releases them on disposal.
Imports DevExpress.Utils.Menu
Imports System.Runtime.InteropServices
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports System.IO.Ports
Imports DevExpress.XtraPrinting.Control
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports System.Threading.Thread
Imports System.Math
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI

Partial Public Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Public dataset1 As New System.Data.DataSet

    Private satdataset1 As New System.Data.DataSet
    Private satvalue As Integer = 0

    Private Clidata As New System.Data.DataSet
    Private timersay As Integer = 0
    ''' <summary>
    ''' A bound of 1 gives this and each array below two elements, indexes 0 and 1; index 2 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Dim SatFlag(1) As Boolean
    Dim ckodtex(1) As String
    Dim unvantex(1) As String
    Dim yetkilitex(1) As String
    Dim vnotex(1) As String
    Dim vdtex(1) As String
    Dim emailtex(1) As String
    Dim teltex(1) As String
    Dim adrestex(1) As String
    Dim iltex(1) As String
    Dim efattex(1) As String
    Dim efatyctex(1) As String
    Dim baryoktimersay As Integer = 0
    Dim kdvdata As New DataTable
    Dim HmLastValue As Double = 0
    ''' <summary>
    ''' Held as the String "0" rather than a number, so comparisons against it are textual.
    ''' </summary>
    Private faturakaydettipi As String = "0"
    Private kasaacilis As Double = 0
    Private sonfistutari As String = ""
    Private hediyecek As String = ""
    Private hediyecekozkod As String = ""
    Private hediyecektutar As Double = 0
    Private hediyecekmiktar As Integer = 0

    ''' <summary>
    ''' InitializeComponent must run before anything else touches the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check skips disposal when no components container exists; disposing is False
        ' on the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
