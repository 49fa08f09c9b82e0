' Stand-in for Telerik Reporting, which can't be had here. It is no real renderer: it renders the
' format "CSV" only, as plain UTF-8 text, a line for the page header, a line for each row of the
' report's DataSource (a DataTable) and a line for the page footer.

Namespace Processing

    Public Class RenderingResult
        Public Property DocumentBytes As Byte()
    End Class

    Public Class ReportProcessor

        ''' <summary>
        ''' Unlike Telerik's processor, which has many rendering extensions, this stub throws
        ''' NotSupportedException for any format but CSV. It also ignores deviceInfo, where Telerik
        ''' reads rendering settings.
        ''' </summary>
        Public Function RenderReport(format As String, reportSource As InstanceReportSource, deviceInfo As Hashtable) As RenderingResult
            If Not String.Equals(format, "CSV", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("The stand-in renders CSV only, not " & format & ".")
            End If
            Dim report = reportSource.ReportDocument
            ' The cast throws for a DataSource that is not a DataTable, whereas Telerik accepts
            ' other kinds of source.
            Dim table = CType(report.DataSource, DataTable)
            Dim text As New System.Text.StringBuilder()
            For Each section In report.Items.OfType(Of PageHeaderSection)()
                text.AppendLine(RenderLine(section, Nothing))
            Next
            If table IsNot Nothing Then
                For Each row As DataRow In table.Rows
                    For Each section In report.Items.OfType(Of DetailSection)()
                        text.AppendLine(RenderLine(section, row))
                    Next
                Next
            End If
            For Each section In report.Items.OfType(Of PageFooterSection)()
                text.AppendLine(RenderLine(section, Nothing))
            Next
            Return New RenderingResult With {.DocumentBytes = System.Text.Encoding.UTF8.GetBytes(text.ToString())}
        End Function

        Private Shared Function RenderLine(section As ReportSection, row As DataRow) As String
            Dim cells As New List(Of String)()
            AddTexts(section, row, cells)
            Return String.Join(",", cells)
        End Function

        ''' <summary>Adds the text of each TextBox under item, depth-first in Items order.</summary>
        Private Shared Sub AddTexts(item As ReportItemBase, row As DataRow, cells As List(Of String))
            For Each child In item.Items
                Dim box = TryCast(child, TextBox)
                If box IsNot Nothing Then cells.Add(Quote(TextOf(box, row)))
                AddTexts(child, row, cells)
            Next
        End Sub

        Private Shared Function TextOf(box As TextBox, row As DataRow) As String
            Dim value As Object = box.Value
            If box.Value IsNot Nothing AndAlso box.Value.StartsWith("=") Then
                Dim parts = box.Value.Substring(1).Split("."c, 2)
                ' Telerik evaluates a full expression language, while this stub resolves only
                ' =Fields.name.
                If parts.Length <> 2 OrElse Not String.Equals(parts(0).Trim(), "Fields", StringComparison.OrdinalIgnoreCase) Then
                    Throw New NotSupportedException("The stand-in knows only =Fields.<name>, not " & box.Value & ".")
                End If
                value = row(parts(1).Trim())
            End If
            If String.IsNullOrEmpty(box.Format) Then Return Convert.ToString(value)
            Return String.Format(box.Format, value)
        End Function

        Private Shared Function Quote(text As String) As String
            If text.Contains(","c) OrElse text.Contains(""""c) OrElse text.Contains(vbCr) OrElse text.Contains(vbLf) Then Return """" & text.Replace("""", """""") & """"
            Return text
        End Function

    End Class

End Namespace
