' Stand-in for DevExpress XtraReports layouts (not served here): a small XML layout (title, header fields, detail columns or fields, footer fields) over a report's DataSet, rendered as plain text lines.
'
' Layout file (a report's .Rrp file):
' <Report Title="İade Bilgi Fişi" DataMember="bilgifisi_fis" Width="48">
'   <Header>
'     <Field Text="Fiş No: " Field="evrakno"/>                           one line per field, the value from the first row of the report's DataMember table
'   </Header>
'   <Detail DataMember="bilgifisi_detay">
'     <Column Field="stokack" Caption="Ürün" Width="20"/>                  one line per row of the detail table, columns padded to Width characters
'     <Column Field="nettutar" Caption="Tutar" Width="10" Align="Right" Format="n2"/>
'     <Field Text="Barkod: " Field="BARKOD"/>                             (optional) fields printed under each other for each row, a label per row
'   </Detail>
'   <Footer>
'     <Field Text="Toplam: " Field="bilgifisi_detay.nettutar" Summary="Sum" Format="n2" Align="Right"/>
'   </Footer>
' </Report>
' Field is "column" (of the part's table) or "table.column"; Text alone prints a fixed line; Summary is Sum or Count over all rows of the field's table;
' Format is a .NET number format applied to numeric values; Align is Left, Center or Right within Width (detail columns: within the column's Width).
Imports System.Data
Imports System.Xml

Namespace DevExpress.XtraReports.UI
    Public Partial Class ReportField
        Public Property Text As String = ""
        Public Property Field As String = ""
        Public Property Format As String = ""
        Public Property Summary As String = ""
        Public Property Align As String = ""

        Public Overrides Function ToString() As String
            Return Text & If(Field <> "", "[" & Field & "]", "")
        End Function
    End Class

    Public Partial Class ReportColumn
        Public Property Field As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 10
        Public Property Align As String = ""
        Public Property Format As String = ""

        Public Overrides Function ToString() As String
            Return If(Caption <> "", Caption, Field)
        End Function
    End Class

    ' The parts of a layout, as a designer shows and edits them; Save writes them back as the XML above.
    Public Partial Class ReportLayout
        Public Property Title As String = ""
        Public Property DataMember As String = ""
        Public Property Width As Integer = 48
        Public Property DetailDataMember As String = ""
        Public ReadOnly Property Header As New List(Of ReportField)
        Public ReadOnly Property Columns As New List(Of ReportColumn)
        Public ReadOnly Property DetailFields As New List(Of ReportField)
        Public ReadOnly Property Footer As New List(Of ReportField)

        ''' <summary>
        ''' Reads only this stub's own XML: a DevExpress .repx layout, whose root is not Report,
        ''' gives Nothing. A Width that is missing, not a number or not above zero keeps its default
        ''' (48 for the page, 10 for a column).
        ''' </summary>
        Public Shared Function Load(path As String) As ReportLayout
            Dim doc As New XmlDocument
            doc.Load(path)
            Dim root As XmlElement = doc.DocumentElement
            If root Is Nothing OrElse root.Name <> "Report" Then Return Nothing
            Dim l As New ReportLayout
            l.Title = root.GetAttribute("Title")
            l.DataMember = root.GetAttribute("DataMember")
            Dim n As Integer
            If Integer.TryParse(root.GetAttribute("Width"), n) AndAlso n > 0 Then l.Width = n
            ReadFields(root.SelectSingleNode("Header"), l.Header)
            ReadFields(root.SelectSingleNode("Footer"), l.Footer)
            Dim detail As XmlElement = TryCast(root.SelectSingleNode("Detail"), XmlElement)
            If detail IsNot Nothing Then
                l.DetailDataMember = detail.GetAttribute("DataMember")
                ReadFields(detail, l.DetailFields)
                For Each el As XmlElement In detail.SelectNodes("Column")
                    Dim c As New ReportColumn With {.Field = el.GetAttribute("Field"), .Caption = el.GetAttribute("Caption"), .Align = el.GetAttribute("Align"), .Format = el.GetAttribute("Format")}
                    If Integer.TryParse(el.GetAttribute("Width"), n) AndAlso n > 0 Then c.Width = n
                    l.Columns.Add(c)
                Next
            End If
            Return l
        End Function

        Private Shared Sub ReadFields(part As XmlNode, list As List(Of ReportField))
            If part Is Nothing Then Return
            For Each el As XmlElement In part.SelectNodes("Field")
                list.Add(New ReportField With {.Text = el.GetAttribute("Text"), .Field = el.GetAttribute("Field"), .Format = el.GetAttribute("Format"), .Summary = el.GetAttribute("Summary"), .Align = el.GetAttribute("Align")})
            Next
        End Sub

        Public Sub Save(path As String)
            Dim doc As New XmlDocument
            doc.AppendChild(doc.CreateXmlDeclaration("1.0", "utf-8", Nothing))
            Dim root As XmlElement = doc.CreateElement("Report")
            doc.AppendChild(root)
            root.SetAttribute("Title", Title)
            root.SetAttribute("DataMember", DataMember)
            root.SetAttribute("Width", Width.ToString())
            WriteFields(root.AppendChild(doc.CreateElement("Header")), Header)
            Dim detail As XmlElement = doc.CreateElement("Detail")
            root.AppendChild(detail)
            detail.SetAttribute("DataMember", DetailDataMember)
            For Each c As ReportColumn In Columns
                Dim el As XmlElement = doc.CreateElement("Column")
                el.SetAttribute("Field", c.Field)
                el.SetAttribute("Caption", c.Caption)
                el.SetAttribute("Width", c.Width.ToString())
                If c.Align <> "" Then el.SetAttribute("Align", c.Align)
                If c.Format <> "" Then el.SetAttribute("Format", c.Format)
                detail.AppendChild(el)
            Next
            WriteFields(detail, DetailFields)
            WriteFields(root.AppendChild(doc.CreateElement("Footer")), Footer)
            Dim settings As New XmlWriterSettings With {.Indent = True, .Encoding = New System.Text.UTF8Encoding(False)}
            Using w As XmlWriter = XmlWriter.Create(path, settings)
                doc.Save(w)
            End Using
        End Sub

        Private Shared Sub WriteFields(part As XmlNode, list As List(Of ReportField))
            For Each f As ReportField In list
                Dim el As XmlElement = part.OwnerDocument.CreateElement("Field")
                If f.Text <> "" Then el.SetAttribute("Text", f.Text)
                If f.Field <> "" Then el.SetAttribute("Field", f.Field)
                If f.Format <> "" Then el.SetAttribute("Format", f.Format)
                If f.Summary <> "" Then el.SetAttribute("Summary", f.Summary)
                If f.Align <> "" Then el.SetAttribute("Align", f.Align)
                part.AppendChild(el)
            Next
        End Sub

        ' Renders the layout over the data as text lines.
        Public Function Render(data As Object) As List(Of String)
            ' Gives text lines instead of DevExpress's drawn bands and pages: the centred title,
            ' header fields, dashes, column captions, one line per detail row with a blank line
            ' after each row's detail fields, then footer fields; Deleted rows are skipped.
            Dim lines As New List(Of String)
            If Title <> "" Then
                lines.Add(Place(Title, Width, "Center", False))
                lines.Add("")
            End If
            Dim head As DataTable = FindTable(data, DataMember)
            For Each f As ReportField In Header
                lines.Add(Place(FieldText(data, f, head), Width, f.Align, False))
            Next
            Dim detail As DataTable = FindTable(data, If(DetailDataMember <> "", DetailDataMember, DataMember))
            If Columns.Count > 0 OrElse DetailFields.Count > 0 Then
                If lines.Count > 0 Then lines.Add(New String("-"c, Width))
                If Columns.Count > 0 Then
                    lines.Add(String.Join(" ", Columns.Select(Function(c) Place(c.Caption, c.Width, c.Align))))
                    lines.Add(New String("-"c, Width))
                End If
                If detail IsNot Nothing Then
                    For Each r As DataRow In detail.Rows
                        If r.RowState = DataRowState.Deleted Then Continue For
                        If Columns.Count > 0 Then
                            lines.Add(String.Join(" ", Columns.Select(Function(c) Place(FormatValue(ColumnValue(r, c.Field), c.Format), c.Width, c.Align))))
                        End If
                        For Each f As ReportField In DetailFields
                            lines.Add(Place(f.Text & FormatValue(ColumnValue(r, f.Field), f.Format), Width, f.Align, False))
                        Next
                        If DetailFields.Count > 0 Then lines.Add("")
                    Next
                End If
            End If
            If Footer.Count > 0 Then
                lines.Add(New String("-"c, Width))
                For Each f As ReportField In Footer
                    lines.Add(Place(FieldText(data, f, head), Width, f.Align, False))
                Next
            End If
            Return lines
        End Function

        ' With no layout: every column of the DataMember table (or of each table that has rows), one line per row.
        Public Shared Function RenderPlain(data As Object, dataMember As String, title As String) As List(Of String)
            ' Where DevExpress would print nothing from the data without a layout, each column
            ' here is as wide as its name or longest non-deleted value, capped at 30: a column
            ' named id with values up to 7 characters is 7 wide, and a 40-character value is cut
            ' to 30.
            Dim lines As New List(Of String)
            If title <> "" Then
                lines.Add(title)
                lines.Add("")
            End If
            Dim tables As New List(Of DataTable)
            Dim t As DataTable = FindTable(data, dataMember)
            If t IsNot Nothing Then
                tables.Add(t)
            ElseIf TypeOf data Is DataSet Then
                For Each dt As DataTable In DirectCast(data, DataSet).Tables
                    If dt.Rows.Count > 0 Then tables.Add(dt)
                Next
            End If
            For Each dt As DataTable In tables
                lines.Add(dt.TableName)
                Dim widths As New List(Of Integer)
                For Each c As DataColumn In dt.Columns
                    Dim w As Integer = c.ColumnName.Length
                    For Each r As DataRow In dt.Rows
                        If r.RowState <> DataRowState.Deleted Then w = Math.Max(w, Convert.ToString(r(c)).Length)
                    Next
                    widths.Add(Math.Min(w, 30))
                Next
                lines.Add(String.Join(" ", dt.Columns.Cast(Of DataColumn).Select(Function(c, i) Place(c.ColumnName, widths(i), ""))))
                lines.Add(New String("-"c, widths.Sum() + Math.Max(0, widths.Count - 1)))
                For Each r As DataRow In dt.Rows
                    If r.RowState = DataRowState.Deleted Then Continue For
                    lines.Add(String.Join(" ", dt.Columns.Cast(Of DataColumn).Select(Function(c, i) Place(Convert.ToString(r(c)), widths(i), ""))))
                Next
                lines.Add("")
            Next
            Return lines
        End Function

        Private Shared Function FindTable(data As Object, name As String) As DataTable
            If TypeOf data Is DataTable Then
                Dim dt As DataTable = DirectCast(data, DataTable)
                If name = "" OrElse dt.TableName = name Then Return dt
                Return Nothing
            End If
            If TypeOf data Is DataSet AndAlso name <> "" AndAlso DirectCast(data, DataSet).Tables.Contains(name) Then Return DirectCast(data, DataSet).Tables(name)
            Return Nothing
        End Function

        ' A header or footer field: fixed text followed by a value from the first row of its table, or a Sum/Count over the table.
        Private Function FieldText(data As Object, f As ReportField, table As DataTable) As String
            If f.Field = "" Then Return f.Text
            Dim column As String = f.Field
            Dim dot As Integer = column.IndexOf("."c)
            If dot > 0 AndAlso FindTable(data, column.Substring(0, dot)) IsNot Nothing Then
                table = FindTable(data, column.Substring(0, dot))
                column = column.Substring(dot + 1)
            End If
            If table Is Nothing OrElse Not table.Columns.Contains(column) Then Return f.Text
            Dim rows = table.Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
            Select Case f.Summary.ToLowerInvariant()
                Case "sum"
                    Dim total As Double = 0
                    For Each r As DataRow In rows
                        Dim d As Double
                        If Double.TryParse(Convert.ToString(r(column)), d) Then total += d
                    Next
                    Return f.Text & FormatValue(total, f.Format)
                Case "count"
                    Return f.Text & rows.Count.ToString()
            End Select
            If rows.Count = 0 Then Return f.Text
            Return f.Text & FormatValue(rows(0)(column), f.Format)
        End Function

        Private Shared Function ColumnValue(r As DataRow, field As String) As Object
            If field = "" Then Return ""
            Dim dot As Integer = field.IndexOf("."c)
            If Not r.Table.Columns.Contains(field) AndAlso dot > 0 Then field = field.Substring(dot + 1)
            If Not r.Table.Columns.Contains(field) Then Return ""
            Return r(field)
        End Function

        ''' <summary>
        ''' Format applies only to values that read as numbers; dates and text print through
        ''' Convert.ToString, unlike DevExpress format strings, which also format dates.
        ''' </summary>
        Private Shared Function FormatValue(value As Object, format As String) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If format <> "" Then
                Dim d As Double
                If TypeOf value Is Double Then
                    Return DirectCast(value, Double).ToString(format)
                ElseIf Double.TryParse(Convert.ToString(value), d) Then
                    Return d.ToString(format)
                End If
            End If
            Return Convert.ToString(value)
        End Function

        ''' <summary>
        ''' Text that does not fit is cut to width, or left whole where cut is False (title, header,
        ''' footer and detail fields), never wrapped as a DevExpress label can be; Center first pads
        ''' to (width + length) \ 2, so 5 characters in 48 get 21 spaces before and 22 after.
        ''' </summary>
        Private Shared Function Place(text As String, width As Integer, align As String, Optional cut As Boolean = True) As String
            If text Is Nothing Then text = ""
            If text.Length > width Then Return If(cut, text.Substring(0, width), text)
            Select Case If(align, "").ToLowerInvariant()
                Case "right"
                    Return text.PadLeft(width)
                Case "center"
                    Return text.PadLeft((width + text.Length) \ 2).PadRight(width)
                Case Else
                    Return text.PadRight(width)
            End Select
        End Function
    End Class
End Namespace
