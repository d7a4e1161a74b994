Partial Public Class Rapordata
    Inherits Global.System.Data.DataSet
    
    Partial Public Class bilgifisi_fisDataTable
        Inherits Global.System.Data.TypedTableBase(Of bilgifisi_fisRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnREF = New Global.System.Data.DataColumn("REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREF)
            Me.columnevrakno = New Global.System.Data.DataColumn("evrakno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnevrakno)
            Me.columntoplam = New Global.System.Data.DataColumn("toplam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoplam)
            Me.columnkdvtoplam = New Global.System.Data.DataColumn("kdvtoplam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdvtoplam)
            Me.columngeneltoplam = New Global.System.Data.DataColumn("geneltoplam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeneltoplam)
            Me.columnindirimtoplam = New Global.System.Data.DataColumn("indirimtoplam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindirimtoplam)
            Me.columnfistarihi = New Global.System.Data.DataColumn("fistarihi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfistarihi)
            Me.columncarikod = New Global.System.Data.DataColumn("carikod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarikod)
            Me.columnunvan = New Global.System.Data.DataColumn("unvan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan)
            Me.columnack1 = New Global.System.Data.DataColumn("ack1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnack1)
            Me.columnack2 = New Global.System.Data.DataColumn("ack2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnack2)
            Me.columnack3 = New Global.System.Data.DataColumn("ack3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnack3)
            Me.columnkullanici = New Global.System.Data.DataColumn("kullanici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkullanici)
            Me.columntahsilat = New Global.System.Data.DataColumn("tahsilat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntahsilat)
            Me.columnefatura = New Global.System.Data.DataColumn("efatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnefatura)
            Me.columnfissaati = New Global.System.Data.DataColumn("fissaati", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfissaati)
            Me.columnvd = New Global.System.Data.DataColumn("vd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvd)
            Me.columnvno = New Global.System.Data.DataColumn("vno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvno)
            Me.columnadres = New Global.System.Data.DataColumn("adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadres)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnGRUP = New Global.System.Data.DataColumn("GRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUP)
            Me.columnkdvdetay = New Global.System.Data.DataColumn("kdvdetay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdvdetay)
            Me.columntoplam_dahil = New Global.System.Data.DataColumn("toplam_dahil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoplam_dahil)
            Me.columnkdvtoplam_dahil = New Global.System.Data.DataColumn("kdvtoplam_dahil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdvtoplam_dahil)
            Me.columngeneltoplam_dahil = New Global.System.Data.DataColumn("geneltoplam_dahil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeneltoplam_dahil)
            Me.columnindirimtoplam_dahil = New Global.System.Data.DataColumn("indirimtoplam_dahil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindirimtoplam_dahil)
            Me.columnkdvdetay_dahil = New Global.System.Data.DataColumn("kdvdetay_dahil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkdvdetay_dahil)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Newbilgifisi_fisRow() As bilgifisi_fisRow
            Return CType(Me.NewRow,bilgifisi_fisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New bilgifisi_fisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(bilgifisi_fisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.bilgifisi_fisRowChangedEvent) Is Nothing) Then
                RaiseEvent bilgifisi_fisRowChanged(Me, New bilgifisi_fisRowChangeEvent(CType(e.Row,bilgifisi_fisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.bilgifisi_fisRowChangingEvent) Is Nothing) Then
                RaiseEvent bilgifisi_fisRowChanging(Me, New bilgifisi_fisRowChangeEvent(CType(e.Row,bilgifisi_fisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.bilgifisi_fisRowDeletedEvent) Is Nothing) Then
                RaiseEvent bilgifisi_fisRowDeleted(Me, New bilgifisi_fisRowChangeEvent(CType(e.Row,bilgifisi_fisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.bilgifisi_fisRowDeletingEvent) Is Nothing) Then
                RaiseEvent bilgifisi_fisRowDeleting(Me, New bilgifisi_fisRowChangeEvent(CType(e.Row,bilgifisi_fisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Removebilgifisi_fisRow(ByVal row As bilgifisi_fisRow)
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
            attribute2.FixedValue = "bilgifisi_fisDataTable"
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
    Partial Public Class SERINOETIKETTABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableSERINOETIKETTABLE As SERINOETIKETTABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSERINOETIKETTABLE = CType(Me.Table,SERINOETIKETTABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.KODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'KOD' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.KODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.ACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'ACIKLAMA' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.ACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BARKOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.BARKODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'BARKOD' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.BARKODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FIYAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.FIYATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'FIYAT' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.FIYATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KDV() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.KDVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'KDV' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.KDVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YERLI_LOGO_SIYAH_DUZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_SIYAH_DUZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'YERLI_LOGO_SIYAH_DUZ' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_SIYAH_DUZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FIYATDEGISTIRMETARIHI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.FIYATDEGISTIRMETARIHIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'FIYATDEGISTIRMETARIHI' sütunun değeri DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.FIYATDEGISTIRMETARIHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YERLI_LOGO_SIYAH_SAG() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_SIYAH_SAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'YERLI_LOGO_SIYAH_SAG' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_SIYAH_SAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YERLI_LOGO_SIYAH_TERS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_SIYAH_TERSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'YERLI_LOGO_SIYAH_TERS' sütunun değeri DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_SIYAH_TERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YERLI_LOGO_SIYAH_SOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_SIYAH_SOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'YERLI_LOGO_SIYAH_SOL' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_SIYAH_SOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YERLI_LOGO_RENKLI_SOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_RENKLI_SOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'YERLI_LOGO_RENKLI_SOL' sütunun değeri DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_RENKLI_SOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YERLI_LOGO_RENKLI_SAG() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_RENKLI_SAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'YERLI_LOGO_RENKLI_SAG' sütunun değeri DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_RENKLI_SAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YERLI_LOGO_RENKLI_DUZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_RENKLI_DUZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'YERLI_LOGO_RENKLI_DUZ' sütunun değeri DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_RENKLI_DUZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YERLI_LOGO_RENKLI_TERS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_RENKLI_TERSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'YERLI_LOGO_RENKLI_TERS' sütunun değeri DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.YERLI_LOGO_RENKLI_TERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MENSEI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.MENSEIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'MENSEI' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.MENSEIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BIRIM() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.BIRIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'BIRIM' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.BIRIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERINOETIKETTABLE.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("'SERINOETIKETTABLE' tablosundaki 'GRUP' sütunun değeri DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERINOETIKETTABLE.GRUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsKODNull() As Boolean
            Return Me.IsNull(Me.tableSERINOETIKETTABLE.KODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetKODNull()
            Me(Me.tableSERINOETIKETTABLE.KODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsACIKLAMANull() As Boolean
            Return Me.IsNull(Me.tableSERINOETIKETTABLE.ACIKLAMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetACIKLAMANull()
            Me(Me.tableSERINOETIKETTABLE.ACIKLAMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsBARKODNull() As Boolean
            Return Me.IsNull(Me.tableSERINOETIKETTABLE.BARKODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetBARKODNull()
            Me(Me.tableSERINOETIKETTABLE.BARKODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsFIYATNull() As Boolean
            Return Me.IsNull(Me.tableSERINOETIKETTABLE.FIYATColumn)
        End Function
        
    End Class
    
End Class
