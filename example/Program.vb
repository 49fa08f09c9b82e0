''' <summary>
''' Does the report host's part: reads the line items from a CSV file, hands them to rptInvoice
''' as its DataSource and writes the rendered invoice to standard output.
''' </summary>
Public Module Program

    Public Sub Main(args As String())
        Dim items As New DataTable() With {.Locale = Globalization.CultureInfo.InvariantCulture} ' the file writes 12.50 whatever the culture
        items.Columns.Add("item_desc", GetType(String))
        items.Columns.Add("item_quan", GetType(Decimal))
        items.Columns.Add("item_unitPrice", GetType(Decimal))
        items.Columns.Add("item_amount", GetType(Decimal))
        items.Columns.Add("item_taxable", GetType(String))
        Using parser As New TextFieldParser(args(0))
            parser.SetDelimiters(",")
            parser.HasFieldsEnclosedInQuotes = True
            parser.ReadFields() ' the header line
            Do Until parser.EndOfData
                items.Rows.Add(parser.ReadFields().Select(Function(field) If(field = "", DBNull.Value, CObj(field))).ToArray())
            Loop
        End Using

        Dim report As New rptInvoice() With {.DataSource = items}
        Dim result = New ReportProcessor().RenderReport("CSV", New InstanceReportSource With {.ReportDocument = report}, Nothing)
        Console.Write(Text.Encoding.UTF8.GetString(result.DocumentBytes))
    End Sub

End Module
