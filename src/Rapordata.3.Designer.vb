Option Strict Off
Option Explicit On

'The typed DataSet behind the report layouts (RstRapor.Rapordata1): this part holds the DataSet
'itself and the table and row members that Rapordata.Designer.vb and Rapordata.2.Designer.vb do
'not. Every column is a String, as in those parts.

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Rapordata")>  _
Partial Public Class Rapordata
    Inherits Global.System.Data.DataSet
    
    Private tableSERINOETIKETTABLE As SERINOETIKETTABLEDataTable
    
    Private tableFIS As FISDataTable
    
    Private tableFISDETAY As FISDETAYDataTable
    
    Private tablebilgifisi_fis As bilgifisi_fisDataTable
    
    Private tablebilgifisi_detay As bilgifisi_detayDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SERINOETIKETTABLE() As SERINOETIKETTABLEDataTable
        Get
            Return Me.tableSERINOETIKETTABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FIS() As FISDataTable
        Get
            Return Me.tableFIS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FISDETAY() As FISDETAYDataTable
        Get
            Return Me.tableFISDETAY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bilgifisi_fis() As bilgifisi_fisDataTable
        Get
            Return Me.tablebilgifisi_fis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property bilgifisi_detay() As bilgifisi_detayDataTable
        Get
            Return Me.tablebilgifisi_detay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Rapordata = CType(MyBase.Clone,Rapordata)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSERINOETIKETTABLE = CType(MyBase.Tables("SERINOETIKETTABLE"),SERINOETIKETTABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSERINOETIKETTABLE) Is Nothing) Then
                Me.tableSERINOETIKETTABLE.InitVars
            End If
        End If
        Me.tableFIS = CType(MyBase.Tables("FIS"),FISDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFIS) Is Nothing) Then
                Me.tableFIS.InitVars
            End If
        End If
        Me.tableFISDETAY = CType(MyBase.Tables("FISDETAY"),FISDETAYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFISDETAY) Is Nothing) Then
                Me.tableFISDETAY.InitVars
            End If
        End If
        Me.tablebilgifisi_fis = CType(MyBase.Tables("bilgifisi_fis"),bilgifisi_fisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebilgifisi_fis) Is Nothing) Then
                Me.tablebilgifisi_fis.InitVars
            End If
        End If
        Me.tablebilgifisi_detay = CType(MyBase.Tables("bilgifisi_detay"),bilgifisi_detayDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebilgifisi_detay) Is Nothing) Then
                Me.tablebilgifisi_detay.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Rapordata"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Rapordata.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSERINOETIKETTABLE = New SERINOETIKETTABLEDataTable()
        MyBase.Tables.Add(Me.tableSERINOETIKETTABLE)
        Me.tableFIS = New FISDataTable()
        MyBase.Tables.Add(Me.tableFIS)
        Me.tableFISDETAY = New FISDETAYDataTable()
        MyBase.Tables.Add(Me.tableFISDETAY)
        Me.tablebilgifisi_fis = New bilgifisi_fisDataTable()
        MyBase.Tables.Add(Me.tablebilgifisi_fis)
        Me.tablebilgifisi_detay = New bilgifisi_detayDataTable()
        MyBase.Tables.Add(Me.tablebilgifisi_detay)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeSERINOETIKETTABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFIS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFISDETAY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializebilgifisi_fis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializebilgifisi_detay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub SERINOETIKETTABLERowChangeEventHandler(ByVal sender As Object, ByVal e As SERINOETIKETTABLERowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub FISRowChangeEventHandler(ByVal sender As Object, ByVal e As FISRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub FISDETAYRowChangeEventHandler(ByVal sender As Object, ByVal e As FISDETAYRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub bilgifisi_fisRowChangeEventHandler(ByVal sender As Object, ByVal e As bilgifisi_fisRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub bilgifisi_detayRowChangeEventHandler(ByVal sender As Object, ByVal e As bilgifisi_detayRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SERINOETIKETTABLEDataTable
        Inherits Global.System.Data.TypedTableBase(Of SERINOETIKETTABLERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SERINOETIKETTABLE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ACIKLAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACIKLAMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FIYATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KDVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YERLI_LOGO_SIYAH_DUZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYERLI_LOGO_SIYAH_DUZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FIYATDEGISTIRMETARIHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYATDEGISTIRMETARIHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YERLI_LOGO_SIYAH_SAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYERLI_LOGO_SIYAH_SAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YERLI_LOGO_SIYAH_TERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYERLI_LOGO_SIYAH_TERS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YERLI_LOGO_SIYAH_SOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYERLI_LOGO_SIYAH_SOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YERLI_LOGO_RENKLI_SOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYERLI_LOGO_RENKLI_SOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YERLI_LOGO_RENKLI_SAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYERLI_LOGO_RENKLI_SAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YERLI_LOGO_RENKLI_DUZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYERLI_LOGO_RENKLI_DUZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property YERLI_LOGO_RENKLI_TERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYERLI_LOGO_RENKLI_TERS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MENSEIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMENSEI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BIRIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIRIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GRUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SERINOETIKETTABLERow
            Get
                Return CType(Me.Rows(index),SERINOETIKETTABLERow)
            End Get
        End Property
        
    End Class
    
    Partial Public Class FISDataTable
        Inherits Global.System.Data.TypedTableBase(Of FISRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AMBARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMBAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OZELKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZELKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SATISELEMANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATISELEMANI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CARIKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARIKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CARIUNVANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARIUNVAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VARGIDAIRESIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVARGIDAIRESI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VERGINOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVERGINO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CARIADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARIADRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CARITELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARITEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property _KDVD_HColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnKDVD_H
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property INDTOPLAMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDTOPLAMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TOPLAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOPLAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KDVTOPLAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDVTOPLAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NETTOPLAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETTOPLAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PARAUSTUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARAUSTU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property POSKASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSKASA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property POSKASA_ACIKLAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSKASA_ACIKLAMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KK_TOPLAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKK_TOPLAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FISBARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFISBARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property UYEKALANPUANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUYEKALANPUAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property UYEKALANPUANTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUYEKALANPUANTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property UYEHARCANANPUANTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUYEHARCANANPUANTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FISRow
            Get
                Return CType(Me.Rows(index),FISRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FISRowChanging As FISRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FISRowChanged As FISRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FISRowDeleting As FISRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FISRowDeleted As FISRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddFISRow(ByVal row As FISRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddFISRow( _
                    ByVal GRUP As String,  _
                    ByVal TURU As String,  _
                    ByVal FIRMANO As String,  _
                    ByVal FISNO As String,  _
                    ByVal KASA As String,  _
                    ByVal TARIH As String,  _
                    ByVal SAAT As String,  _
                    ByVal BELGENO As String,  _
                    ByVal ISYERI As String,  _
                    ByVal BOLUM As String,  _
                    ByVal FABRIKA As String,  _
                    ByVal AMBAR As String,  _
                    ByVal OZELKOD As String,  _
                    ByVal SATISELEMANI As String,  _
                    ByVal CARIKOD As String,  _
                    ByVal CARIUNVAN As String,  _
                    ByVal VARGIDAIRESI As String,  _
                    ByVal VERGINO As String,  _
                    ByVal CARIADRES As String,  _
                    ByVal CARITEL As String,  _
                    ByVal _KDVD_H As String,  _
                    ByVal INDTOPLAMI As String,  _
                    ByVal TOPLAM As String,  _
                    ByVal KDVTOPLAM As String,  _
                    ByVal NETTOPLAM As String,  _
                    ByVal PARA As String,  _
                    ByVal PARAUSTU As String,  _
                    ByVal POSKASA As String,  _
                    ByVal POSKASA_ACIKLAMA As String,  _
                    ByVal KK_TOPLAM As String,  _
                    ByVal FISBARKOD As String,  _
                    ByVal UYEKALANPUAN As String,  _
                    ByVal UYEKALANPUANTUTAR As String,  _
                    ByVal UYEHARCANANPUANTUTAR As String,  _
                    ByVal GUID As String) As FISRow
            Dim rowFISRow As FISRow = CType(Me.NewRow,FISRow)
            Dim columnValuesArray() As Object = New Object() {GRUP, TURU, FIRMANO, FISNO, KASA, TARIH, SAAT, BELGENO, ISYERI, BOLUM, FABRIKA, AMBAR, OZELKOD, SATISELEMANI, CARIKOD, CARIUNVAN, VARGIDAIRESI, VERGINO, CARIADRES, CARITEL, _KDVD_H, INDTOPLAMI, TOPLAM, KDVTOPLAM, NETTOPLAM, PARA, PARAUSTU, POSKASA, POSKASA_ACIKLAMA, KK_TOPLAM, FISBARKOD, UYEKALANPUAN, UYEKALANPUANTUTAR, UYEHARCANANPUANTUTAR, GUID}
            rowFISRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFISRow)
            Return rowFISRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FISDataTable = CType(MyBase.Clone,FISDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FISDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGRUP = MyBase.Columns("GRUP")
            Me.columnTURU = MyBase.Columns("TURU")
            Me.columnFIRMANO = MyBase.Columns("FIRMANO")
            Me.columnFISNO = MyBase.Columns("FISNO")
            Me.columnKASA = MyBase.Columns("KASA")
            Me.columnTARIH = MyBase.Columns("TARIH")
            Me.columnSAAT = MyBase.Columns("SAAT")
            Me.columnBELGENO = MyBase.Columns("BELGENO")
            Me.columnISYERI = MyBase.Columns("ISYERI")
            Me.columnBOLUM = MyBase.Columns("BOLUM")
            Me.columnFABRIKA = MyBase.Columns("FABRIKA")
            Me.columnAMBAR = MyBase.Columns("AMBAR")
            Me.columnOZELKOD = MyBase.Columns("OZELKOD")
            Me.columnSATISELEMANI = MyBase.Columns("SATISELEMANI")
            Me.columnCARIKOD = MyBase.Columns("CARIKOD")
            Me.columnCARIUNVAN = MyBase.Columns("CARIUNVAN")
            Me.columnVARGIDAIRESI = MyBase.Columns("VARGIDAIRESI")
            Me.columnVERGINO = MyBase.Columns("VERGINO")
            Me.columnCARIADRES = MyBase.Columns("CARIADRES")
            Me.columnCARITEL = MyBase.Columns("CARITEL")
            Me._columnKDVD_H = MyBase.Columns("KDVD/H")
            Me.columnINDTOPLAMI = MyBase.Columns("INDTOPLAMI")
            Me.columnTOPLAM = MyBase.Columns("TOPLAM")
            Me.columnKDVTOPLAM = MyBase.Columns("KDVTOPLAM")
            Me.columnNETTOPLAM = MyBase.Columns("NETTOPLAM")
            Me.columnPARA = MyBase.Columns("PARA")
            Me.columnPARAUSTU = MyBase.Columns("PARAUSTU")
            Me.columnPOSKASA = MyBase.Columns("POSKASA")
            Me.columnPOSKASA_ACIKLAMA = MyBase.Columns("POSKASA_ACIKLAMA")
            Me.columnKK_TOPLAM = MyBase.Columns("KK_TOPLAM")
            Me.columnFISBARKOD = MyBase.Columns("FISBARKOD")
            Me.columnUYEKALANPUAN = MyBase.Columns("UYEKALANPUAN")
            Me.columnUYEKALANPUANTUTAR = MyBase.Columns("UYEKALANPUANTUTAR")
            Me.columnUYEHARCANANPUANTUTAR = MyBase.Columns("UYEHARCANANPUANTUTAR")
            Me.columnGUID = MyBase.Columns("GUID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGRUP = New Global.System.Data.DataColumn("GRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUP)
            Me.columnTURU = New Global.System.Data.DataColumn("TURU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTURU)
            Me.columnFIRMANO = New Global.System.Data.DataColumn("FIRMANO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMANO)
            Me.columnFISNO = New Global.System.Data.DataColumn("FISNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFISNO)
            Me.columnKASA = New Global.System.Data.DataColumn("KASA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKASA)
            Me.columnTARIH = New Global.System.Data.DataColumn("TARIH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIH)
            Me.columnSAAT = New Global.System.Data.DataColumn("SAAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAAT)
            Me.columnBELGENO = New Global.System.Data.DataColumn("BELGENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBELGENO)
            Me.columnISYERI = New Global.System.Data.DataColumn("ISYERI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISYERI)
            Me.columnBOLUM = New Global.System.Data.DataColumn("BOLUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOLUM)
            Me.columnFABRIKA = New Global.System.Data.DataColumn("FABRIKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFABRIKA)
            Me.columnAMBAR = New Global.System.Data.DataColumn("AMBAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMBAR)
            Me.columnOZELKOD = New Global.System.Data.DataColumn("OZELKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOZELKOD)
            Me.columnSATISELEMANI = New Global.System.Data.DataColumn("SATISELEMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATISELEMANI)
            Me.columnCARIKOD = New Global.System.Data.DataColumn("CARIKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARIKOD)
            Me.columnCARIUNVAN = New Global.System.Data.DataColumn("CARIUNVAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARIUNVAN)
            Me.columnVARGIDAIRESI = New Global.System.Data.DataColumn("VARGIDAIRESI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVARGIDAIRESI)
            Me.columnVERGINO = New Global.System.Data.DataColumn("VERGINO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVERGINO)
            Me.columnCARIADRES = New Global.System.Data.DataColumn("CARIADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARIADRES)
            Me.columnCARITEL = New Global.System.Data.DataColumn("CARITEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARITEL)
            Me._columnKDVD_H = New Global.System.Data.DataColumn("KDVD/H", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnKDVD_H)
            Me.columnINDTOPLAMI = New Global.System.Data.DataColumn("INDTOPLAMI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDTOPLAMI)
            Me.columnTOPLAM = New Global.System.Data.DataColumn("TOPLAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOPLAM)
            Me.columnKDVTOPLAM = New Global.System.Data.DataColumn("KDVTOPLAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDVTOPLAM)
            Me.columnNETTOPLAM = New Global.System.Data.DataColumn("NETTOPLAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETTOPLAM)
            Me.columnPARA = New Global.System.Data.DataColumn("PARA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARA)
            Me.columnPARAUSTU = New Global.System.Data.DataColumn("PARAUSTU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARAUSTU)
            Me.columnPOSKASA = New Global.System.Data.DataColumn("POSKASA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSKASA)
            Me.columnPOSKASA_ACIKLAMA = New Global.System.Data.DataColumn("POSKASA_ACIKLAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSKASA_ACIKLAMA)
            Me.columnKK_TOPLAM = New Global.System.Data.DataColumn("KK_TOPLAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKK_TOPLAM)
            Me.columnFISBARKOD = New Global.System.Data.DataColumn("FISBARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFISBARKOD)
            Me.columnUYEKALANPUAN = New Global.System.Data.DataColumn("UYEKALANPUAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUYEKALANPUAN)
            Me.columnUYEKALANPUANTUTAR = New Global.System.Data.DataColumn("UYEKALANPUANTUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUYEKALANPUANTUTAR)
            Me.columnUYEHARCANANPUANTUTAR = New Global.System.Data.DataColumn("UYEHARCANANPUANTUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUYEHARCANANPUANTUTAR)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewFISRow() As FISRow
            Return CType(Me.NewRow,FISRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FISRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FISRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FISRowChangedEvent) Is Nothing) Then
                RaiseEvent FISRowChanged(Me, New FISRowChangeEvent(CType(e.Row,FISRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FISRowChangingEvent) Is Nothing) Then
                RaiseEvent FISRowChanging(Me, New FISRowChangeEvent(CType(e.Row,FISRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FISRowDeletedEvent) Is Nothing) Then
                RaiseEvent FISRowDeleted(Me, New FISRowChangeEvent(CType(e.Row,FISRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FISRowDeletingEvent) Is Nothing) Then
                RaiseEvent FISRowDeleting(Me, New FISRowChangeEvent(CType(e.Row,FISRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveFISRow(ByVal row As FISRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Rapordata = New Rapordata()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FISDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FISDETAYDataTable
        Inherits Global.System.Data.TypedTableBase(Of FISDETAYRow)
        
        Private columnGRUP As Global.System.Data.DataColumn
        
        Private columnBARKOD As Global.System.Data.DataColumn
        
        Private columnMKOD As Global.System.Data.DataColumn
        
        Private columnMACK As Global.System.Data.DataColumn
        
        Private columnMIKTAR As Global.System.Data.DataColumn
        
        Private columnBIRIM As Global.System.Data.DataColumn
        
        Private columnBRFIYAT As Global.System.Data.DataColumn
        
        Private columnKDV As Global.System.Data.DataColumn
        
        Private columnTUTAR As Global.System.Data.DataColumn
        
        Private columnIND As Global.System.Data.DataColumn
        
        Private columnKDVTUTAR As Global.System.Data.DataColumn
        
        Private columnNETTUTAR As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FISDETAYRowChanging As FISDETAYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FISDETAYRowChanged As FISDETAYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FISDETAYRowDeleting As FISDETAYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FISDETAYRowDeleted As FISDETAYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FISDETAY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GRUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BARKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MKODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMKOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MACKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMACK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MIKTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIKTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BIRIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIRIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BRFIYATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRFIYAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KDVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property INDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KDVTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDVTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NETTUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETTUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FISDETAYRow
            Get
                Return CType(Me.Rows(index),FISDETAYRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddFISDETAYRow(ByVal row As FISDETAYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddFISDETAYRow( _
                    ByVal GRUP As String,  _
                    ByVal BARKOD As String,  _
                    ByVal MKOD As String,  _
                    ByVal MACK As String,  _
                    ByVal MIKTAR As String,  _
                    ByVal BIRIM As String,  _
                    ByVal BRFIYAT As String,  _
                    ByVal KDV As String,  _
                    ByVal TUTAR As String,  _
                    ByVal IND As String,  _
                    ByVal KDVTUTAR As String,  _
                    ByVal NETTUTAR As String) As FISDETAYRow
            Dim rowFISDETAYRow As FISDETAYRow = CType(Me.NewRow,FISDETAYRow)
            Dim columnValuesArray() As Object = New Object() {GRUP, BARKOD, MKOD, MACK, MIKTAR, BIRIM, BRFIYAT, KDV, TUTAR, IND, KDVTUTAR, NETTUTAR}
            rowFISDETAYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFISDETAYRow)
            Return rowFISDETAYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FISDETAYDataTable = CType(MyBase.Clone,FISDETAYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FISDETAYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGRUP = MyBase.Columns("GRUP")
            Me.columnBARKOD = MyBase.Columns("BARKOD")
            Me.columnMKOD = MyBase.Columns("MKOD")
            Me.columnMACK = MyBase.Columns("MACK")
            Me.columnMIKTAR = MyBase.Columns("MIKTAR")
            Me.columnBIRIM = MyBase.Columns("BIRIM")
            Me.columnBRFIYAT = MyBase.Columns("BRFIYAT")
            Me.columnKDV = MyBase.Columns("KDV")
            Me.columnTUTAR = MyBase.Columns("TUTAR")
            Me.columnIND = MyBase.Columns("IND")
            Me.columnKDVTUTAR = MyBase.Columns("KDVTUTAR")
            Me.columnNETTUTAR = MyBase.Columns("NETTUTAR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGRUP = New Global.System.Data.DataColumn("GRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUP)
            Me.columnBARKOD = New Global.System.Data.DataColumn("BARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARKOD)
            Me.columnMKOD = New Global.System.Data.DataColumn("MKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMKOD)
            Me.columnMACK = New Global.System.Data.DataColumn("MACK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMACK)
            Me.columnMIKTAR = New Global.System.Data.DataColumn("MIKTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIKTAR)
            Me.columnBIRIM = New Global.System.Data.DataColumn("BIRIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRIM)
            Me.columnBRFIYAT = New Global.System.Data.DataColumn("BRFIYAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRFIYAT)
            Me.columnKDV = New Global.System.Data.DataColumn("KDV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDV)
            Me.columnTUTAR = New Global.System.Data.DataColumn("TUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUTAR)
            Me.columnIND = New Global.System.Data.DataColumn("IND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIND)
            Me.columnKDVTUTAR = New Global.System.Data.DataColumn("KDVTUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDVTUTAR)
            Me.columnNETTUTAR = New Global.System.Data.DataColumn("NETTUTAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETTUTAR)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewFISDETAYRow() As FISDETAYRow
            Return CType(Me.NewRow,FISDETAYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FISDETAYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FISDETAYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FISDETAYRowChangedEvent) Is Nothing) Then
                RaiseEvent FISDETAYRowChanged(Me, New FISDETAYRowChangeEvent(CType(e.Row,FISDETAYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FISDETAYRowChangingEvent) Is Nothing) Then
                RaiseEvent FISDETAYRowChanging(Me, New FISDETAYRowChangeEvent(CType(e.Row,FISDETAYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FISDETAYRowDeletedEvent) Is Nothing) Then
                RaiseEvent FISDETAYRowDeleted(Me, New FISDETAYRowChangeEvent(CType(e.Row,FISDETAYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FISDETAYRowDeletingEvent) Is Nothing) Then
                RaiseEvent FISDETAYRowDeleting(Me, New FISDETAYRowChangeEvent(CType(e.Row,FISDETAYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveFISDETAYRow(ByVal row As FISDETAYRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Rapordata = New Rapordata()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FISDETAYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class bilgifisi_fisDataTable
        Inherits Global.System.Data.TypedTableBase(Of bilgifisi_fisRow)
        
        Private columnREF As Global.System.Data.DataColumn
        
        Private columnevrakno As Global.System.Data.DataColumn
        
        Private columntoplam As Global.System.Data.DataColumn
        
        Private columnkdvtoplam As Global.System.Data.DataColumn
        
        Private columngeneltoplam As Global.System.Data.DataColumn
        
        Private columnindirimtoplam As Global.System.Data.DataColumn
        
        Private columnfistarihi As Global.System.Data.DataColumn
        
        Private columncarikod As Global.System.Data.DataColumn
        
        Private columnunvan As Global.System.Data.DataColumn
        
        Private columnack1 As Global.System.Data.DataColumn
        
        Private columnack2 As Global.System.Data.DataColumn
        
        Private columnack3 As Global.System.Data.DataColumn
        
        Private columnkullanici As Global.System.Data.DataColumn
        
        Private columntahsilat As Global.System.Data.DataColumn
        
        Private columnefatura As Global.System.Data.DataColumn
        
        Private columnfissaati As Global.System.Data.DataColumn
        
        Private columnvd As Global.System.Data.DataColumn
        
        Private columnvno As Global.System.Data.DataColumn
        
        Private columnadres As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnGRUP As Global.System.Data.DataColumn
        
        Private columnkdvdetay As Global.System.Data.DataColumn
        
        Private columntoplam_dahil As Global.System.Data.DataColumn
        
        Private columnkdvtoplam_dahil As Global.System.Data.DataColumn
        
        Private columngeneltoplam_dahil As Global.System.Data.DataColumn
        
        Private columnindirimtoplam_dahil As Global.System.Data.DataColumn
        
        Private columnkdvdetay_dahil As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event bilgifisi_fisRowChanging As bilgifisi_fisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event bilgifisi_fisRowChanged As bilgifisi_fisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event bilgifisi_fisRowDeleting As bilgifisi_fisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event bilgifisi_fisRowDeleted As bilgifisi_fisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "bilgifisi_fis"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property evraknoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevrakno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property toplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property kdvtoplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdvtoplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property geneltoplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeneltoplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property indirimtoplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindirimtoplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property fistarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfistarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property carikodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarikod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property unvanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ack1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnack1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ack2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnack2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ack3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnack3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property kullaniciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkullanici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property tahsilatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntahsilat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property efaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnefatura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property fissaatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfissaati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property vdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property vnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property adresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GRUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property kdvdetayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdvdetay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property toplam_dahilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoplam_dahil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property kdvtoplam_dahilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdvtoplam_dahil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property geneltoplam_dahilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeneltoplam_dahil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property indirimtoplam_dahilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindirimtoplam_dahil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property kdvdetay_dahilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdvdetay_dahil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As bilgifisi_fisRow
            Get
                Return CType(Me.Rows(index),bilgifisi_fisRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addbilgifisi_fisRow(ByVal row As bilgifisi_fisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addbilgifisi_fisRow( _
                    ByVal REF As String,  _
                    ByVal evrakno As String,  _
                    ByVal toplam As String,  _
                    ByVal kdvtoplam As String,  _
                    ByVal geneltoplam As String,  _
                    ByVal indirimtoplam As String,  _
                    ByVal fistarihi As String,  _
                    ByVal carikod As String,  _
                    ByVal unvan As String,  _
                    ByVal ack1 As String,  _
                    ByVal ack2 As String,  _
                    ByVal ack3 As String,  _
                    ByVal kullanici As String,  _
                    ByVal tahsilat As String,  _
                    ByVal efatura As String,  _
                    ByVal fissaati As String,  _
                    ByVal vd As String,  _
                    ByVal vno As String,  _
                    ByVal adres As String,  _
                    ByVal tel As String,  _
                    ByVal GRUP As String,  _
                    ByVal kdvdetay As String,  _
                    ByVal toplam_dahil As String,  _
                    ByVal kdvtoplam_dahil As String,  _
                    ByVal geneltoplam_dahil As String,  _
                    ByVal indirimtoplam_dahil As String,  _
                    ByVal kdvdetay_dahil As String) As bilgifisi_fisRow
            Dim rowbilgifisi_fisRow As bilgifisi_fisRow = CType(Me.NewRow,bilgifisi_fisRow)
            Dim columnValuesArray() As Object = New Object() {REF, evrakno, toplam, kdvtoplam, geneltoplam, indirimtoplam, fistarihi, carikod, unvan, ack1, ack2, ack3, kullanici, tahsilat, efatura, fissaati, vd, vno, adres, tel, GRUP, kdvdetay, toplam_dahil, kdvtoplam_dahil, geneltoplam_dahil, indirimtoplam_dahil, kdvdetay_dahil}
            rowbilgifisi_fisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbilgifisi_fisRow)
            Return rowbilgifisi_fisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As bilgifisi_fisDataTable = CType(MyBase.Clone,bilgifisi_fisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New bilgifisi_fisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnREF = MyBase.Columns("REF")
            Me.columnevrakno = MyBase.Columns("evrakno")
            Me.columntoplam = MyBase.Columns("toplam")
            Me.columnkdvtoplam = MyBase.Columns("kdvtoplam")
            Me.columngeneltoplam = MyBase.Columns("geneltoplam")
            Me.columnindirimtoplam = MyBase.Columns("indirimtoplam")
            Me.columnfistarihi = MyBase.Columns("fistarihi")
            Me.columncarikod = MyBase.Columns("carikod")
            Me.columnunvan = MyBase.Columns("unvan")
            Me.columnack1 = MyBase.Columns("ack1")
            Me.columnack2 = MyBase.Columns("ack2")
            Me.columnack3 = MyBase.Columns("ack3")
            Me.columnkullanici = MyBase.Columns("kullanici")
            Me.columntahsilat = MyBase.Columns("tahsilat")
            Me.columnefatura = MyBase.Columns("efatura")
            Me.columnfissaati = MyBase.Columns("fissaati")
            Me.columnvd = MyBase.Columns("vd")
            Me.columnvno = MyBase.Columns("vno")
            Me.columnadres = MyBase.Columns("adres")
            Me.columntel = MyBase.Columns("tel")
            Me.columnGRUP = MyBase.Columns("GRUP")
            Me.columnkdvdetay = MyBase.Columns("kdvdetay")
            Me.columntoplam_dahil = MyBase.Columns("toplam_dahil")
            Me.columnkdvtoplam_dahil = MyBase.Columns("kdvtoplam_dahil")
            Me.columngeneltoplam_dahil = MyBase.Columns("geneltoplam_dahil")
            Me.columnindirimtoplam_dahil = MyBase.Columns("indirimtoplam_dahil")
            Me.columnkdvdetay_dahil = MyBase.Columns("kdvdetay_dahil")
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class bilgifisi_detayDataTable
        Inherits Global.System.Data.TypedTableBase(Of bilgifisi_detayRow)
        
        Private columnREF As Global.System.Data.DataColumn
        
        Private columnstokkod As Global.System.Data.DataColumn
        
        Private columnstokack As Global.System.Data.DataColumn
        
        Private columnbarkod As Global.System.Data.DataColumn
        
        Private columnbirim As Global.System.Data.DataColumn
        
        Private columnkdv As Global.System.Data.DataColumn
        
        Private columnfiyat As Global.System.Data.DataColumn
        
        Private columnmiktar As Global.System.Data.DataColumn
        
        Private columntutar As Global.System.Data.DataColumn
        
        Private columnindirim As Global.System.Data.DataColumn
        
        Private columnnettutar As Global.System.Data.DataColumn
        
        Private columnGRUP As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event bilgifisi_detayRowChanging As bilgifisi_detayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event bilgifisi_detayRowChanged As bilgifisi_detayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event bilgifisi_detayRowDeleting As bilgifisi_detayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event bilgifisi_detayRowDeleted As bilgifisi_detayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "bilgifisi_detay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property stokkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstokkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property stokackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstokack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property barkodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbarkod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property birimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property kdvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkdv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property fiyatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiyat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property miktarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmiktar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property tutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property indirimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindirim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property nettutarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnettutar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GRUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As bilgifisi_detayRow
            Get
                Return CType(Me.Rows(index),bilgifisi_detayRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub Addbilgifisi_detayRow(ByVal row As bilgifisi_detayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function Addbilgifisi_detayRow( _
                    ByVal REF As String,  _
                    ByVal stokkod As String,  _
                    ByVal stokack As String,  _
                    ByVal barkod As String,  _
                    ByVal birim As String,  _
                    ByVal kdv As String,  _
                    ByVal fiyat As String,  _
                    ByVal miktar As String,  _
                    ByVal tutar As String,  _
                    ByVal indirim As String,  _
                    ByVal nettutar As String,  _
                    ByVal GRUP As String) As bilgifisi_detayRow
            Dim rowbilgifisi_detayRow As bilgifisi_detayRow = CType(Me.NewRow,bilgifisi_detayRow)
            Dim columnValuesArray() As Object = New Object() {REF, stokkod, stokack, barkod, birim, kdv, fiyat, miktar, tutar, indirim, nettutar, GRUP}
            rowbilgifisi_detayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowbilgifisi_detayRow)
            Return rowbilgifisi_detayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As bilgifisi_detayDataTable = CType(MyBase.Clone,bilgifisi_detayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New bilgifisi_detayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnREF = MyBase.Columns("REF")
            Me.columnstokkod = MyBase.Columns("stokkod")
            Me.columnstokack = MyBase.Columns("stokack")
            Me.columnbarkod = MyBase.Columns("barkod")
            Me.columnbirim = MyBase.Columns("birim")
            Me.columnkdv = MyBase.Columns("kdv")
            Me.columnfiyat = MyBase.Columns("fiyat")
            Me.columnmiktar = MyBase.Columns("miktar")
            Me.columntutar = MyBase.Columns("tutar")
            Me.columnindirim = MyBase.Columns("indirim")
            Me.columnnettutar = MyBase.Columns("nettutar")
            Me.columnGRUP = MyBase.Columns("GRUP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnREF = New Global.System.Data.DataColumn("REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREF)
            Me.columnstokkod = New Global.System.Data.DataColumn("stokkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstokkod)
            Me.columnstokack = New Global.System.Data.DataColumn("stokack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstokack)
            Me.columnbarkod = New Global.System.Data.DataColumn("barkod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbarkod)
            Me.columnbirim = New Global.System.Data.DataColumn("birim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirim)
            Me.columnkdv = New Global.System.Data.DataColumn("kdv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdv)
            Me.columnfiyat = New Global.System.Data.DataColumn("fiyat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfiyat)
            Me.columnmiktar = New Global.System.Data.DataColumn("miktar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiktar)
            Me.columntutar = New Global.System.Data.DataColumn("tutar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntutar)
            Me.columnindirim = New Global.System.Data.DataColumn("indirim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindirim)
            Me.columnnettutar = New Global.System.Data.DataColumn("nettutar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnettutar)
            Me.columnGRUP = New Global.System.Data.DataColumn("GRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUP)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Newbilgifisi_detayRow() As bilgifisi_detayRow
            Return CType(Me.NewRow,bilgifisi_detayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New bilgifisi_detayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(bilgifisi_detayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.bilgifisi_detayRowChangedEvent) Is Nothing) Then
                RaiseEvent bilgifisi_detayRowChanged(Me, New bilgifisi_detayRowChangeEvent(CType(e.Row,bilgifisi_detayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.bilgifisi_detayRowChangingEvent) Is Nothing) Then
                RaiseEvent bilgifisi_detayRowChanging(Me, New bilgifisi_detayRowChangeEvent(CType(e.Row,bilgifisi_detayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.bilgifisi_detayRowDeletedEvent) Is Nothing) Then
                RaiseEvent bilgifisi_detayRowDeleted(Me, New bilgifisi_detayRowChangeEvent(CType(e.Row,bilgifisi_detayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.bilgifisi_detayRowDeletingEvent) Is Nothing) Then
                RaiseEvent bilgifisi_detayRowDeleting(Me, New bilgifisi_detayRowChangeEvent(CType(e.Row,bilgifisi_detayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Removebilgifisi_detayRow(ByVal row As bilgifisi_detayRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Rapordata = New Rapordata()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "bilgifisi_detayDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FISRow
        Inherits Global.System.Data.DataRow
        
        Private tableFIS As FISDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFIS = CType(Me.Table,FISDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'GRUP' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.GRUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TURU() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.TURUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'TURU' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.TURUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FIRMANO() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.FIRMANOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'FIRMANO' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.FIRMANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FISNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.FISNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'FISNO' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.FISNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KASA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.KASAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'KASA' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.KASAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TARIH() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.TARIHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'TARIH' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SAAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.SAATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'SAAT' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.SAATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BELGENO() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.BELGENOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'BELGENO' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.BELGENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ISYERI() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.ISYERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'ISYERI' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.ISYERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BOLUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.BOLUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'BOLUM' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.BOLUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FABRIKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.FABRIKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'FABRIKA' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.FABRIKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AMBAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.AMBARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'AMBAR' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.AMBARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OZELKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.OZELKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'OZELKOD' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.OZELKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SATISELEMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.SATISELEMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'SATISELEMANI' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.SATISELEMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CARIKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.CARIKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'CARIKOD' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.CARIKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CARIUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.CARIUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'CARIUNVAN' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.CARIUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VARGIDAIRESI() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.VARGIDAIRESIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'VARGIDAIRESI' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.VARGIDAIRESIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VERGINO() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.VERGINOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'VERGINO' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.VERGINOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CARIADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.CARIADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'CARIADRES' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.CARIADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CARITEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.CARITELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'CARITEL' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.CARITELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _KDVD_H() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS._KDVD_HColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'KDVD/H' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS._KDVD_HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property INDTOPLAMI() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.INDTOPLAMIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'INDTOPLAMI' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.INDTOPLAMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TOPLAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.TOPLAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'TOPLAM' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.TOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KDVTOPLAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.KDVTOPLAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'KDVTOPLAM' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.KDVTOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NETTOPLAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.NETTOPLAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'NETTOPLAM' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.NETTOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PARA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.PARAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'PARA' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.PARAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PARAUSTU() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.PARAUSTUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'PARAUSTU' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.PARAUSTUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POSKASA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.POSKASAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'POSKASA' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.POSKASAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POSKASA_ACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.POSKASA_ACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'POSKASA_ACIKLAMA' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.POSKASA_ACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KK_TOPLAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.KK_TOPLAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'KK_TOPLAM' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.KK_TOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FISBARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.FISBARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'FISBARKOD' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.FISBARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UYEKALANPUAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.UYEKALANPUANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'UYEKALANPUAN' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.UYEKALANPUANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UYEKALANPUANTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.UYEKALANPUANTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'UYEKALANPUANTUTAR' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.UYEKALANPUANTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UYEHARCANANPUANTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.UYEHARCANANPUANTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'UYEHARCANANPUANTUTAR' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.UYEHARCANANPUANTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIS.GUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FIS' tablosundaki 'GUID' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIS.GUIDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FISDETAYRow
        Inherits Global.System.Data.DataRow
        
        Private tableFISDETAY As FISDETAYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFISDETAY = CType(Me.Table,FISDETAYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'GRUP' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.GRUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.BARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'BARKOD' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.BARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.MKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'MKOD' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.MKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MACK() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.MACKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'MACK' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.MACKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MIKTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.MIKTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'MIKTAR' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.MIKTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BIRIM() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.BIRIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'BIRIM' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.BIRIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BRFIYAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.BRFIYATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'BRFIYAT' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.BRFIYATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KDV() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.KDVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'KDV' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.KDVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.TUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'TUTAR' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IND() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.INDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'IND' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.INDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KDVTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.KDVTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'KDVTUTAR' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.KDVTUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NETTUTAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFISDETAY.NETTUTARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'FISDETAY' tablosundaki 'NETTUTAR' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFISDETAY.NETTUTARColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class bilgifisi_fisRow
        Inherits Global.System.Data.DataRow
        
        Private tablebilgifisi_fis As bilgifisi_fisDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebilgifisi_fis = CType(Me.Table,bilgifisi_fisDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property REF() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'REF' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property evrakno() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.evraknoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'evrakno' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.evraknoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property toplam() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.toplamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'toplam' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.toplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property kdvtoplam() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.kdvtoplamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'kdvtoplam' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.kdvtoplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property geneltoplam() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.geneltoplamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'geneltoplam' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.geneltoplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property indirimtoplam() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.indirimtoplamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'indirimtoplam' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.indirimtoplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fistarihi() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.fistarihiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'fistarihi' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.fistarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property carikod() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.carikodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'carikod' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.carikodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property unvan() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.unvanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'unvan' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.unvanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ack1() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.ack1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'ack1' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.ack1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ack2() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.ack2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'ack2' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.ack2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ack3() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.ack3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'ack3' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.ack3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property kullanici() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.kullaniciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'kullanici' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.kullaniciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property tahsilat() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.tahsilatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'tahsilat' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.tahsilatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property efatura() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.efaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'efatura' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.efaturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fissaati() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.fissaatiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'fissaati' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.fissaatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vd() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.vdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'vd' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.vdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property vno() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.vnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'vno' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.vnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property adres() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.adresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'adres' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'tel' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'GRUP' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.GRUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property kdvdetay() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.kdvdetayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'kdvdetay' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.kdvdetayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property toplam_dahil() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.toplam_dahilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'toplam_dahil' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.toplam_dahilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property kdvtoplam_dahil() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.kdvtoplam_dahilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'kdvtoplam_dahil' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.kdvtoplam_dahilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property geneltoplam_dahil() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.geneltoplam_dahilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'geneltoplam_dahil' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.geneltoplam_dahilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property indirimtoplam_dahil() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.indirimtoplam_dahilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'indirimtoplam_dahil' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.indirimtoplam_dahilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property kdvdetay_dahil() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_fis.kdvdetay_dahilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_fis' tablosundaki 'kdvdetay_dahil' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_fis.kdvdetay_dahilColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class bilgifisi_detayRow
        Inherits Global.System.Data.DataRow
        
        Private tablebilgifisi_detay As bilgifisi_detayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebilgifisi_detay = CType(Me.Table,bilgifisi_detayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property REF() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'REF' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property stokkod() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.stokkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'stokkod' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.stokkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property stokack() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.stokackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'stokack' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.stokackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property barkod() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.barkodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'barkod' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.barkodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property birim() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.birimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'birim' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.birimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property kdv() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.kdvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'kdv' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.kdvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fiyat() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.fiyatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'fiyat' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.fiyatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property miktar() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.miktarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'miktar' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.miktarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property tutar() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.tutarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'tutar' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.tutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property indirim() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.indirimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'indirim' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.indirimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property nettutar() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.nettutarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'nettutar' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.nettutarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablebilgifisi_detay.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'bilgifisi_detay' tablosundaki 'GRUP' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebilgifisi_detay.GRUPColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class SERINOETIKETTABLERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SERINOETIKETTABLERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As SERINOETIKETTABLERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As SERINOETIKETTABLERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class FISRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FISRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As FISRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As FISRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class FISDETAYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FISDETAYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As FISDETAYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As FISDETAYRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class bilgifisi_fisRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As bilgifisi_fisRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As bilgifisi_fisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As bilgifisi_fisRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class bilgifisi_detayRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As bilgifisi_detayRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As bilgifisi_detayRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As bilgifisi_detayRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
