Option Strict Off
Option Explicit On

'The typed DataSet behind the report layouts (RstRapor.Rapordata1): this part holds the DataSet
'itself and the table and row members that Rapordata.Designer.vb and
'Rapordata.infoslip.Designer.vb do not. Every column is a String, as in those parts. Only the members that the program and the
'typed set itself use are here: the columns of FIS, FISDETAY, bilgifisi_fis and bilgifisi_detay
'are reached by name, so this part adds no typed column accessors to their tables and rows.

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
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Rapordata = CType(MyBase.Clone,Rapordata)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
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
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub SERINOETIKETTABLERowChangeEventHandler(ByVal sender As Object, ByVal e As SERINOETIKETTABLERowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub bilgifisi_fisRowChangeEventHandler(ByVal sender As Object, ByVal e As bilgifisi_fisRowChangeEvent)
    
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
        
    End Class
    
    Partial Public Class FISDataTable
        Inherits Global.System.Data.TypedTableBase(Of FISRow)
        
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
    <Global.System.Serializable()>  _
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
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FISDETAYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FISDETAYRow)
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
    <Global.System.Serializable()>  _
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
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New bilgifisi_detayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(bilgifisi_detayRow)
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
    End Class
    
End Class
