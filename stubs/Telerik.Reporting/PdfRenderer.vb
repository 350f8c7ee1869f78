' Plain stand-in for the commercial Telerik Reporting library: the PDF layout behind
' ReportProcessor.RenderReport, written with PdfSharpCore. It draws text (font size and bold only),
' images and tables; borders, colours, alignment, shapes and formatting rules are left out.

Imports System.IO
Imports System.Text.RegularExpressions
Imports PdfSharpCore
Imports PdfSharpCore.Drawing
Imports PdfSharpCore.Pdf

Namespace Global.Telerik.Reporting.Processing

    ''' <summary>
    ''' Lays the report out on A4 pages less PageSettings.Margins: the page header at the top and
    ''' the page footer at the bottom of every page, read from the record the page starts with;
    ''' between them, for each group, its header, a detail section per record and its footer. A
    ''' section that doesn't fit starts a new page, and a table carries on onto the next one.
    ''' </summary>
    Friend Class PdfRenderer
        Private Const FontFamily As String = "DejaVu Sans"
        Private Shared ReadOnly FieldExpression As New Regex("^=\s*Fields\.(\w+)\s*$")

        Private ReadOnly report As Report
        Private ReadOnly document As New PdfDocument
        Private graphics As XGraphics
        Private left, bodyTop, bodyBottom, cursor As Double

        Public Sub New(report As Report)
            Me.report = report
        End Sub

        Public Function Render() As Byte()
            Dim records = RecordsOf(report.DataSource)
            NewPage(records.FirstOrDefault())
            RenderGroups(records, 0)
            graphics.Dispose()
            Using stream As New MemoryStream
                document.Save(stream, False)
                Return stream.ToArray()
            End Using
        End Function

        ''' <summary>
        ''' An IEnumerable other than a String gives one record per element, an ObjectDataSource
        ''' or Nothing none, and any other object is the one record.
        ''' </summary>
        Private Shared Function RecordsOf(source As Object) As List(Of Object)
            If source Is Nothing OrElse TypeOf source Is ObjectDataSource Then Return New List(Of Object)
            If TypeOf source Is IEnumerable AndAlso TypeOf source IsNot String Then
                Return DirectCast(source, IEnumerable).Cast(Of Object)().ToList()
            End If
            Return New List(Of Object) From {source}
        End Function

        ''' <summary>"= Fields.Name" is that property of the record; any other value is itself.</summary>
        Private Shared Function Evaluate(expression As String, record As Object) As Object
            Dim match = FieldExpression.Match(If(expression, ""))
            If Not match.Success Then Return expression
            If record Is Nothing Then Return Nothing
            Dim member = record.GetType().GetProperty(match.Groups(1).Value)
            If member Is Nothing Then
                Throw New InvalidOperationException(record.GetType().FullName & " has no field " & match.Groups(1).Value)
            End If
            Return member.GetValue(record)
        End Function

        Private Sub RenderGroups(records As List(Of Object), level As Integer)
            If level = report.Groups.Count Then
                Dim detail = report.Items.OfType(Of DetailSection)().FirstOrDefault()
                For Each record In records
                    RenderSection(detail, record)
                Next
                Return
            End If
            Dim group = report.Groups(level)
            For Each members In records.GroupBy(Function(record) GroupKey(group, record))
                Dim list = members.ToList()
                RenderSection(group.GroupHeader, list.First())
                RenderGroups(list, level + 1)
                RenderSection(group.GroupFooter, list.Last())
            Next
        End Sub

        Private Shared Function GroupKey(group As Group, record As Object) As String
            Return String.Join(vbNullChar, group.Groupings.Select(Function(grouping) Convert.ToString(Evaluate(grouping.Expression, record))))
        End Function

        Private Sub NewPage(record As Object)
            If graphics IsNot Nothing Then graphics.Dispose()
            Dim page = document.AddPage()
            page.Size = PageSize.A4
            graphics = XGraphics.FromPdfPage(page)
            Dim margins = report.PageSettings.Margins
            left = margins.Left.Points
            bodyTop = margins.Top.Points
            bodyBottom = page.Height.Point - margins.Bottom.Points
            Dim header = report.Items.OfType(Of PageHeaderSection)().FirstOrDefault()
            If header IsNot Nothing AndAlso header.Style.Visible Then
                DrawItems(header.Items, left, bodyTop, record)
                bodyTop += header.Height.Points
            End If
            Dim footer = report.Items.OfType(Of PageFooterSection)().FirstOrDefault()
            If footer IsNot Nothing AndAlso footer.Style.Visible Then
                bodyBottom -= footer.Height.Points
                DrawItems(footer.Items, left, bodyBottom, record)
            End If
            cursor = bodyTop
        End Sub

        ''' <summary>
        ''' Draws a body section at the cursor. Items print in the order of their top edges, and
        ''' those below a table move down by what the table grew.
        ''' </summary>
        Private Sub RenderSection(section As SectionBase, record As Object)
            If section Is Nothing OrElse Not section.Style.Visible Then Return
            If cursor + section.Height.Points > bodyBottom AndAlso cursor > bodyTop Then NewPage(record)
            Dim origin = cursor
            Dim afterTable = False
            For Each item In Visible(section.Items).OrderBy(Function(i) i.Location.Y.Points)
                Dim y = origin + item.Location.Y.Points
                If afterTable AndAlso y + item.Size.Height.Points > bodyBottom Then
                    NewPage(record)
                    origin = bodyTop - item.Location.Y.Points
                    y = bodyTop
                End If
                Dim bottom = DrawItem(item, left + item.Location.X.Points, y, record)
                If TypeOf item Is Table Then
                    origin = bottom - (item.Location.Y.Points + item.Size.Height.Points)
                    afterTable = True
                End If
            Next
            cursor = origin + section.Height.Points
        End Sub

        Private Shared Function Visible(items As List(Of ReportItemBase)) As IEnumerable(Of ReportItem)
            Return items.OfType(Of ReportItem)().Where(Function(item) item.Style.Visible)
        End Function

        Private Sub DrawItems(items As List(Of ReportItemBase), x As Double, y As Double, record As Object)
            For Each item In Visible(items)
                DrawItem(item, x + item.Location.X.Points, y + item.Location.Y.Points, record)
            Next
        End Sub

        ''' <summary>Applies the item's bindings, draws it at (x, y) and returns where it ends.</summary>
        Private Function DrawItem(item As ReportItem, x As Double, y As Double, record As Object) As Double
            For Each binding In item.Bindings
                item.GetType().GetProperty(binding.PropertyPath).SetValue(item, Evaluate(binding.Expression, record))
            Next
            If TypeOf item Is TextItemBase Then
                Dim font = FontOf(item)
                Dim lineY = y
                Dim text = DirectCast(item, TextItemBase)
                graphics.Save()
                If Not text.TextWrap Then graphics.IntersectClip(New XRect(x, y, item.Size.Width.Points, Math.Max(item.Size.Height.Points, font.GetHeight())))
                For Each line In Lines(text, font, record)
                    graphics.DrawString(line, font, XBrushes.Black, x, lineY, XStringFormats.TopLeft)
                    lineY += font.GetHeight()
                Next
                graphics.Restore()
            ElseIf TypeOf item Is PictureBox Then
                Dim bytes = TryCast(DirectCast(item, PictureBox).Value, Byte())
                If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                    graphics.DrawImage(XImage.FromStream(Function() New MemoryStream(bytes)), x, y, item.Size.Width.Points, item.Size.Height.Points)
                End If
            ElseIf TypeOf item Is Table Then
                Return DrawTable(DirectCast(item, Table), x, y, record)
            Else
                DrawItems(item.Items, x, y, record)
            End If
            Return y + item.Size.Height.Points
        End Function

        Private Shared Function FontOf(item As ReportItem) As XFont
            Dim font = item.Style.Font
            Return New XFont(FontFamily, font.Size.Points, If(font.Bold, XFontStyle.Bold, XFontStyle.Regular))
        End Function

        ''' <summary>
        ''' The item's text, broken into lines at spaces to fit its width; with TextWrap off, one line
        ''' that DrawItem cuts at the item's edge.
        ''' </summary>
        Private Function Lines(item As TextItemBase, font As XFont, record As Object) As List(Of String)
            Dim result As New List(Of String)
            Dim text = Convert.ToString(Evaluate(item.Value, record))
            If Not item.TextWrap Then Return New List(Of String) From {text}
            For Each paragraph In text.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
                Dim line = ""
                For Each word In paragraph.Split(" "c)
                    Dim candidate = If(line = "", word, line & " " & word)
                    If line <> "" AndAlso graphics.MeasureString(candidate, font).Width > item.Size.Width.Points Then
                        result.Add(line)
                        line = word
                    Else
                        line = candidate
                    End If
                Next
                result.Add(line)
            Next
            Return result
        End Function

        ''' <summary>
        ''' Draws the header cells of the column groups, then the body rows once for each element
        ''' of the table's DataSource, reading Fields from that element.
        ''' </summary>
        Private Function DrawTable(table As Table, x As Double, y As Double, record As Object) As Double
            Dim widths = table.Body.Columns.Select(Function(column) column.Width.Points).ToList()
            y = DrawRow(table.ColumnGroups.Select(Function(group) group.ReportItem).ToList(), 0, widths, x, y, record, record)
            For Each element In RecordsOf(table.DataSource)
                For rowIndex = 0 To table.Body.Rows.Count - 1
                    Dim row = rowIndex
                    Dim cells = widths.Select(Function(width, columnIndex) table.Body.CellAt(row, columnIndex)).ToList()
                    y = DrawRow(cells, table.Body.Rows(rowIndex).Height.Points, widths, x, y, element, record)
                Next
            Next
            Return y
        End Function

        ''' <summary>
        ''' Draws a row of cells, as tall as its tallest cell or wrapped text, starting a new page
        ''' where it doesn't fit, and returns where it ends.
        ''' </summary>
        Private Function DrawRow(cells As List(Of ReportItem), height As Double, widths As List(Of Double), x As Double, y As Double, element As Object, record As Object) As Double
            For Each cell In cells.Where(Function(item) item IsNot Nothing)
                height = Math.Max(height, cell.Size.Height.Points)
                If TypeOf cell Is TextItemBase Then
                    Dim font = FontOf(cell)
                    height = Math.Max(height, Lines(DirectCast(cell, TextItemBase), font, element).Count * font.GetHeight())
                End If
            Next
            If y + height > bodyBottom Then
                NewPage(record)
                y = bodyTop
            End If
            For columnIndex = 0 To cells.Count - 1
                If cells(columnIndex) IsNot Nothing Then DrawItem(cells(columnIndex), x, y, element)
                x += widths(columnIndex)
            Next
            Return y + height
        End Function

    End Class

End Namespace
