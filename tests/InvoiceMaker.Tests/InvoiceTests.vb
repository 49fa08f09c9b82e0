Public Class InvoiceTests

    ''' <summary>Renders the report as the host does, one string a line.</summary>
    Private Shared Function Render(report As rptInvoice) As String()
        ' The stub formats values with String.Format, which follows the current culture, so fixing
        ' it here makes 12.5 print as 12.50 with a point.
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
        Dim result = New ReportProcessor().RenderReport("CSV", New InstanceReportSource With {.ReportDocument = report}, Nothing)
        ' The stub ends every line with AppendLine, so splitting on Environment.NewLine gives one
        ' entry a line, and RemoveEmptyEntries drops the empty string after the last break.
        Return Text.Encoding.UTF8.GetString(result.DocumentBytes).Split(Environment.NewLine, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub LayoutHasTheHeaderAndFooterTexts()
        Dim lines = Render(New rptInvoice())

        ' With no DataSource the renderer writes no detail lines, so only the header line and the
        ' footer line remain.
        Assert.Equal(2, lines.Length)
        For Each expected In {"Sample Stitch Works, LLC", "Invoice #", "Bill To", "Ship To", "Description", "Quantity", "Unit Price", "Amount"}
            Assert.Contains(expected, lines(0))
        Next
        Assert.EndsWith(",Invoice", lines(0)) ' the title, last item of the header
        For Each expected In {"Sub Total", "Sales Tax", "Balance Due", "Thanks for your order."}
            Assert.Contains(expected, lines(1))
        Next
    End Sub

    <Fact>
    Public Sub EachLineItemGivesADetailLineInOrder()
        Dim items As New DataTable()
        items.Columns.Add("item_desc", GetType(String))
        items.Columns.Add("item_quan", GetType(Decimal))
        items.Columns.Add("item_unitPrice", GetType(Decimal))
        items.Columns.Add("item_amount", GetType(Decimal))
        items.Columns.Add("item_taxable", GetType(String))
        items.Rows.Add("Hemming", 2D, 12.5D, 25D, "Y")
        items.Rows.Add("Patch", 1D, 4D, 4D, "N")

        Dim lines = Render(New rptInvoice() With {.DataSource = items})

        ' One header line, one line for each of the two rows and one footer line.
        Assert.Equal(4, lines.Length)
        ' Worked numbers: 2D prints as 2 while 12.5D and 25D print as 12.50 and 25.00, so the
        ' expected text has the quantity without decimals and the price and amount with two.
        Assert.Equal("Hemming,2,12.50,25.00,Y", lines(1))
        Assert.Equal("Patch,1,4.00,4.00,N", lines(2))
        Assert.Contains("Thanks for your order.", lines(3))
    End Sub

    <Fact>
    Public Sub ExampleReadsQuotedAndEmptyFieldsFromItsFile()
        ' Main parses the file with an invariant-culture DataTable, so 1.5 is read as one and a
        ' half, but rendering follows de-DE and prints 1,50, which the stub quotes because it
        ' contains a comma.
        CultureInfo.CurrentCulture = New CultureInfo("de-DE") ' a decimal comma, while the file writes 1.5
        Dim path = IO.Path.GetTempFileName()
        ' The rows hold a quoted field with a comma, an empty amount, an empty description and a
        ' quoted field with a line break inside it. Main turns each empty field into DBNull, which
        ' renders as empty text.
        IO.File.WriteAllText(path, "description,quantity,unit price,amount,taxable" & vbLf & """Patch, large"",1,4,,N" & vbLf & ",2,1.5,3,Y" & vbLf & """Hem" & vbLf & "cuffs"",1,2,2,Y" & vbLf)
        Dim output As New IO.StringWriter()
        Console.SetOut(output)

        InvoiceExample.Program.Main({path})
        IO.File.Delete(path)

        Dim printed = output.ToString()
        Dim items = printed.Substring(printed.IndexOf(Environment.NewLine) + Environment.NewLine.Length) ' after the header line
        ' The trailing empty string makes the expected text end with a line break, as the
        ' renderer's last AppendLine does.
        Assert.Equal(String.Join(Environment.NewLine, """Patch, large"",1,""4,00"",,N", ",2,""1,50"",""3,00"",Y", """Hem" & vbLf & "cuffs"",1,""2,00"",""2,00"",Y", "Sub Total,Sales Tax,Balance Due,,,,10.5,%,Thanks for your order.", ""), items)
    End Sub

End Class
