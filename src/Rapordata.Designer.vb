Option Strict Off
Option Explicit On

Partial public Class Rapordata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SERINOETIKETTABLEDataTable
        Inherits Global.System.Data.TypedTableBase(Of SERINOETIKETTABLERow)
        
        Private columnKOD As Global.System.Data.DataColumn
        
        Private columnACIKLAMA As Global.System.Data.DataColumn
        
        Private columnBARKOD As Global.System.Data.DataColumn
        
        Private columnFIYAT As Global.System.Data.DataColumn
        
        Private columnKDV As Global.System.Data.DataColumn
        
        Private columnYERLI_LOGO_SIYAH_DUZ As Global.System.Data.DataColumn
        
        Private columnFIYATDEGISTIRMETARIHI As Global.System.Data.DataColumn
        
        Private columnYERLI_LOGO_SIYAH_SAG As Global.System.Data.DataColumn
        
        Private columnYERLI_LOGO_SIYAH_TERS As Global.System.Data.DataColumn
        
        Private columnYERLI_LOGO_SIYAH_SOL As Global.System.Data.DataColumn
        
        Private columnYERLI_LOGO_RENKLI_SOL As Global.System.Data.DataColumn
        
        Private columnYERLI_LOGO_RENKLI_SAG As Global.System.Data.DataColumn
        
        Private columnYERLI_LOGO_RENKLI_DUZ As Global.System.Data.DataColumn
        
        Private columnYERLI_LOGO_RENKLI_TERS As Global.System.Data.DataColumn
        
        Private columnMENSEI As Global.System.Data.DataColumn
        
        Private columnBIRIM As Global.System.Data.DataColumn
        
        Private columnGRUP As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SERINOETIKETTABLERowChanging As SERINOETIKETTABLERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SERINOETIKETTABLERowChanged As SERINOETIKETTABLERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SERINOETIKETTABLERowDeleting As SERINOETIKETTABLERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SERINOETIKETTABLERowDeleted As SERINOETIKETTABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddSERINOETIKETTABLERow(ByVal row As SERINOETIKETTABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddSERINOETIKETTABLERow( _
                    ByVal KOD As String,  _
                    ByVal ACIKLAMA As String,  _
                    ByVal BARKOD As String,  _
                    ByVal FIYAT As String,  _
                    ByVal KDV As String,  _
                    ByVal YERLI_LOGO_SIYAH_DUZ As String,  _
                    ByVal FIYATDEGISTIRMETARIHI As String,  _
                    ByVal YERLI_LOGO_SIYAH_SAG As String,  _
                    ByVal YERLI_LOGO_SIYAH_TERS As String,  _
                    ByVal YERLI_LOGO_SIYAH_SOL As String,  _
                    ByVal YERLI_LOGO_RENKLI_SOL As String,  _
                    ByVal YERLI_LOGO_RENKLI_SAG As String,  _
                    ByVal YERLI_LOGO_RENKLI_DUZ As String,  _
                    ByVal YERLI_LOGO_RENKLI_TERS As String,  _
                    ByVal MENSEI As String,  _
                    ByVal BIRIM As String,  _
                    ByVal GRUP As String) As SERINOETIKETTABLERow
            Dim rowSERINOETIKETTABLERow As SERINOETIKETTABLERow = CType(Me.NewRow,SERINOETIKETTABLERow)
            Dim columnValuesArray() As Object = New Object() {KOD, ACIKLAMA, BARKOD, FIYAT, KDV, YERLI_LOGO_SIYAH_DUZ, FIYATDEGISTIRMETARIHI, YERLI_LOGO_SIYAH_SAG, YERLI_LOGO_SIYAH_TERS, YERLI_LOGO_SIYAH_SOL, YERLI_LOGO_RENKLI_SOL, YERLI_LOGO_RENKLI_SAG, YERLI_LOGO_RENKLI_DUZ, YERLI_LOGO_RENKLI_TERS, MENSEI, BIRIM, GRUP}
            rowSERINOETIKETTABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSERINOETIKETTABLERow)
            Return rowSERINOETIKETTABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SERINOETIKETTABLEDataTable = CType(MyBase.Clone,SERINOETIKETTABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SERINOETIKETTABLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKOD = MyBase.Columns("KOD")
            Me.columnACIKLAMA = MyBase.Columns("ACIKLAMA")
            Me.columnBARKOD = MyBase.Columns("BARKOD")
            Me.columnFIYAT = MyBase.Columns("FIYAT")
            Me.columnKDV = MyBase.Columns("KDV")
            Me.columnYERLI_LOGO_SIYAH_DUZ = MyBase.Columns("YERLI_LOGO_SIYAH_DUZ")
            Me.columnFIYATDEGISTIRMETARIHI = MyBase.Columns("FIYATDEGISTIRMETARIHI")
            Me.columnYERLI_LOGO_SIYAH_SAG = MyBase.Columns("YERLI_LOGO_SIYAH_SAG")
            Me.columnYERLI_LOGO_SIYAH_TERS = MyBase.Columns("YERLI_LOGO_SIYAH_TERS")
            Me.columnYERLI_LOGO_SIYAH_SOL = MyBase.Columns("YERLI_LOGO_SIYAH_SOL")
            Me.columnYERLI_LOGO_RENKLI_SOL = MyBase.Columns("YERLI_LOGO_RENKLI_SOL")
            Me.columnYERLI_LOGO_RENKLI_SAG = MyBase.Columns("YERLI_LOGO_RENKLI_SAG")
            Me.columnYERLI_LOGO_RENKLI_DUZ = MyBase.Columns("YERLI_LOGO_RENKLI_DUZ")
            Me.columnYERLI_LOGO_RENKLI_TERS = MyBase.Columns("YERLI_LOGO_RENKLI_TERS")
            Me.columnMENSEI = MyBase.Columns("MENSEI")
            Me.columnBIRIM = MyBase.Columns("BIRIM")
            Me.columnGRUP = MyBase.Columns("GRUP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKOD = New Global.System.Data.DataColumn("KOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOD)
            Me.columnACIKLAMA = New Global.System.Data.DataColumn("ACIKLAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACIKLAMA)
            Me.columnBARKOD = New Global.System.Data.DataColumn("BARKOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARKOD)
            Me.columnFIYAT = New Global.System.Data.DataColumn("FIYAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYAT)
            Me.columnKDV = New Global.System.Data.DataColumn("KDV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDV)
            Me.columnYERLI_LOGO_SIYAH_DUZ = New Global.System.Data.DataColumn("YERLI_LOGO_SIYAH_DUZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYERLI_LOGO_SIYAH_DUZ)
            Me.columnFIYATDEGISTIRMETARIHI = New Global.System.Data.DataColumn("FIYATDEGISTIRMETARIHI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYATDEGISTIRMETARIHI)
            Me.columnYERLI_LOGO_SIYAH_SAG = New Global.System.Data.DataColumn("YERLI_LOGO_SIYAH_SAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYERLI_LOGO_SIYAH_SAG)
            Me.columnYERLI_LOGO_SIYAH_TERS = New Global.System.Data.DataColumn("YERLI_LOGO_SIYAH_TERS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYERLI_LOGO_SIYAH_TERS)
            Me.columnYERLI_LOGO_SIYAH_SOL = New Global.System.Data.DataColumn("YERLI_LOGO_SIYAH_SOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYERLI_LOGO_SIYAH_SOL)
            Me.columnYERLI_LOGO_RENKLI_SOL = New Global.System.Data.DataColumn("YERLI_LOGO_RENKLI_SOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYERLI_LOGO_RENKLI_SOL)
            Me.columnYERLI_LOGO_RENKLI_SAG = New Global.System.Data.DataColumn("YERLI_LOGO_RENKLI_SAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYERLI_LOGO_RENKLI_SAG)
            Me.columnYERLI_LOGO_RENKLI_DUZ = New Global.System.Data.DataColumn("YERLI_LOGO_RENKLI_DUZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYERLI_LOGO_RENKLI_DUZ)
            Me.columnYERLI_LOGO_RENKLI_TERS = New Global.System.Data.DataColumn("YERLI_LOGO_RENKLI_TERS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYERLI_LOGO_RENKLI_TERS)
            Me.columnMENSEI = New Global.System.Data.DataColumn("MENSEI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMENSEI)
            Me.columnBIRIM = New Global.System.Data.DataColumn("BIRIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRIM)
            Me.columnGRUP = New Global.System.Data.DataColumn("GRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUP)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewSERINOETIKETTABLERow() As SERINOETIKETTABLERow
            Return CType(Me.NewRow,SERINOETIKETTABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SERINOETIKETTABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SERINOETIKETTABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SERINOETIKETTABLERowChangedEvent) Is Nothing) Then
                RaiseEvent SERINOETIKETTABLERowChanged(Me, New SERINOETIKETTABLERowChangeEvent(CType(e.Row,SERINOETIKETTABLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SERINOETIKETTABLERowChangingEvent) Is Nothing) Then
                RaiseEvent SERINOETIKETTABLERowChanging(Me, New SERINOETIKETTABLERowChangeEvent(CType(e.Row,SERINOETIKETTABLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SERINOETIKETTABLERowDeletedEvent) Is Nothing) Then
                RaiseEvent SERINOETIKETTABLERowDeleted(Me, New SERINOETIKETTABLERowChangeEvent(CType(e.Row,SERINOETIKETTABLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SERINOETIKETTABLERowDeletingEvent) Is Nothing) Then
                RaiseEvent SERINOETIKETTABLERowDeleting(Me, New SERINOETIKETTABLERowChangeEvent(CType(e.Row,SERINOETIKETTABLERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveSERINOETIKETTABLERow(ByVal row As SERINOETIKETTABLERow)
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
            attribute2.FixedValue = "SERINOETIKETTABLEDataTable"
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
    Partial Public Class FISDataTable
        Inherits Global.System.Data.TypedTableBase(Of FISRow)
        
        Private columnGRUP As Global.System.Data.DataColumn
        
        Private columnTURU As Global.System.Data.DataColumn
        
        Private columnFIRMANO As Global.System.Data.DataColumn
        
        Private columnFISNO As Global.System.Data.DataColumn
        
        Private columnKASA As Global.System.Data.DataColumn
        
        Private columnTARIH As Global.System.Data.DataColumn
        
        Private columnSAAT As Global.System.Data.DataColumn
        
        Private columnBELGENO As Global.System.Data.DataColumn
        
        Private columnISYERI As Global.System.Data.DataColumn
        
        Private columnBOLUM As Global.System.Data.DataColumn
        
        Private columnFABRIKA As Global.System.Data.DataColumn
        
        Private columnAMBAR As Global.System.Data.DataColumn
        
        Private columnOZELKOD As Global.System.Data.DataColumn
        
        Private columnSATISELEMANI As Global.System.Data.DataColumn
        
        Private columnCARIKOD As Global.System.Data.DataColumn
        
        Private columnCARIUNVAN As Global.System.Data.DataColumn
        
        Private columnVARGIDAIRESI As Global.System.Data.DataColumn
        
        Private columnVERGINO As Global.System.Data.DataColumn
        
        Private columnCARIADRES As Global.System.Data.DataColumn
        
        Private columnCARITEL As Global.System.Data.DataColumn
        
        Private _columnKDVD_H As Global.System.Data.DataColumn
        
        Private columnINDTOPLAMI As Global.System.Data.DataColumn
        
        Private columnTOPLAM As Global.System.Data.DataColumn
        
        Private columnKDVTOPLAM As Global.System.Data.DataColumn
        
        Private columnNETTOPLAM As Global.System.Data.DataColumn
        
        Private columnPARA As Global.System.Data.DataColumn
        
        Private columnPARAUSTU As Global.System.Data.DataColumn
        
        Private columnPOSKASA As Global.System.Data.DataColumn
        
        Private columnPOSKASA_ACIKLAMA As Global.System.Data.DataColumn
        
        Private columnKK_TOPLAM As Global.System.Data.DataColumn
        
        Private columnFISBARKOD As Global.System.Data.DataColumn
        
        Private columnUYEKALANPUAN As Global.System.Data.DataColumn
        
        Private columnUYEKALANPUANTUTAR As Global.System.Data.DataColumn
        
        Private columnUYEHARCANANPUANTUTAR As Global.System.Data.DataColumn
        
        Private columnGUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FIS"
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
        Public ReadOnly Property TURUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTURU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FIRMANOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMANO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FISNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFISNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KASAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKASA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TARIHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BELGENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBELGENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ISYERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISYERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BOLUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOLUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FABRIKAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFABRIKA
            End Get
        End Property
        
    End Class
    
End Class
