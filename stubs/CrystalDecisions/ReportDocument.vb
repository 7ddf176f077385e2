' Stand-in for the Crystal Reports runtime (a report renderer that can't be had here).
' SetDataSource keeps the DataSet; ExportToDisk writes a plain PDF with the report's name (its
' class name) as a heading and, for each table, the table name and each row's "Column: value"
' lines (DBNull and empty values left out), in Helvetica, wrapped and spread over as many pages
' as needed. The format argument is not looked at: the output is always PDF. Close lets go of the
' DataSet.
Imports System.IO
Imports System.Text

Namespace CrystalReports.Engine
    Public Class ReportDocument
        Private Const PageWidth As Integer = 612
        Private Const PageHeight As Integer = 792
        Private Const Margin As Integer = 50
        Private Const LineHeight As Integer = 14
        ' Helvetica at 10pt: 75 characters fit in the 512pt between the margins, even in capitals.
        Private Const MaxChars As Integer = 75

        Private _data As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            _data = dataSet
        End Sub

        Public Sub Close()
            _data = Nothing
        End Sub

        Public Sub ExportToDisk(ByVal formatType As CrystalDecisions.Shared.ExportFormatType, ByVal fileName As String)
            ' Each line is a font size and its text.
            Dim lines As New List(Of KeyValuePair(Of Integer, String))
            lines.Add(New KeyValuePair(Of Integer, String)(16, Me.GetType().Name))
            If Not _data Is Nothing Then
                For Each table As DataTable In _data.Tables
                    lines.Add(New KeyValuePair(Of Integer, String)(10, ""))
                    lines.Add(New KeyValuePair(Of Integer, String)(12, table.TableName))
                    Dim rowNumber As Integer = 1
                    For Each row As DataRow In table.Rows
                        lines.Add(New KeyValuePair(Of Integer, String)(10, "Row " + rowNumber.ToString))
                        For Each column As DataColumn In table.Columns
                            If Not IsDBNull(row(column)) AndAlso row(column).ToString <> "" Then
                                For Each part In WrapText("    " + column.ColumnName + ": " + row(column).ToString)
                                    lines.Add(New KeyValuePair(Of Integer, String)(10, part))
                                Next
                            End If
                        Next
                        rowNumber += 1
                    Next
                Next
            End If

            ' Page contents: lines go down the page from the top margin until the bottom margin.
            Dim pages As New List(Of String)
            Dim content As New StringBuilder
            Dim y As Integer = PageHeight - Margin
            For Each line In lines
                If y < Margin Then
                    pages.Add(content.ToString)
                    content = New StringBuilder
                    y = PageHeight - Margin
                End If
                content.Append("BT /F1 " + line.Key.ToString + " Tf " + Margin.ToString + " " + y.ToString + " Td (" + EscapeText(line.Value) + ") Tj ET" + vbLf)
                y -= LineHeight + (line.Key - 10)
            Next
            pages.Add(content.ToString)

            ' Objects: 1 catalog, 2 page tree, 3 font, then a page and its content stream per page.
            Dim objects As New List(Of String)
            Dim kids As New StringBuilder
            For i = 0 To pages.Count - 1
                kids.Append((4 + i * 2).ToString + " 0 R ")
            Next
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objects.Add("<< /Type /Pages /Kids [" + kids.ToString.Trim + "] /Count " + pages.Count.ToString + " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            For i = 0 To pages.Count - 1
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " + PageWidth.ToString + " " + PageHeight.ToString + "] " +
                            "/Resources << /Font << /F1 3 0 R >> >> /Contents " + (5 + i * 2).ToString + " 0 R >>")
                objects.Add("<< /Length " + pages(i).Length.ToString + " >>" + vbLf + "stream" + vbLf + pages(i) + "endstream")
            Next

            ' The file, keeping each object's byte offset for the cross-reference table. Latin-1 writes
            ' one byte per character (others become "?"), so lengths in characters are byte counts.
            Dim pdf As New StringBuilder
            Dim offsets As New List(Of Integer)
            pdf.Append("%PDF-1.4" + vbLf)
            For i = 0 To objects.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append((i + 1).ToString + " 0 obj" + vbLf + objects(i) + vbLf + "endobj" + vbLf)
            Next
            Dim xrefOffset As Integer = pdf.Length
            pdf.Append("xref" + vbLf + "0 " + (objects.Count + 1).ToString + vbLf)
            pdf.Append("0000000000 65535 f " + vbLf)
            For Each offset In offsets
                pdf.Append(offset.ToString("0000000000") + " 00000 n " + vbLf)
            Next
            pdf.Append("trailer" + vbLf + "<< /Size " + (objects.Count + 1).ToString + " /Root 1 0 R >>" + vbLf)
            pdf.Append("startxref" + vbLf + xrefOffset.ToString + vbLf + "%%EOF" + vbLf)

            File.WriteAllBytes(fileName, Latin1.GetBytes(pdf.ToString))
        End Sub

        Private Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding("iso-8859-1")

        ''' <summary>
        ''' Splits text at its line breaks, then at spaces so no line is longer than MaxChars;
        ''' a word longer than that is cut. Lines after the first are indented by 8 spaces.
        ''' </summary>
        Private Shared Function WrapText(ByVal text As String) As List(Of String)
            Dim result As New List(Of String)
            Dim paragraphs = text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
            For i = 0 To paragraphs.Length - 1
                Dim rest As String = paragraphs(i)
                If i > 0 Then rest = "        " + rest
                Do While rest.Length > MaxChars
                    Dim cut As Integer = rest.LastIndexOf(" "c, MaxChars)
                    If cut <= 8 Then cut = MaxChars
                    result.Add(rest.Substring(0, cut))
                    rest = "        " + rest.Substring(cut).TrimStart()
                Loop
                result.Add(rest)
            Next
            Return result
        End Function

        ''' <summary>
        ''' Escapes \ ( ) for a PDF string and turns tabs and other control characters into spaces.
        ''' </summary>
        Private Shared Function EscapeText(ByVal text As String) As String
            Dim result As New StringBuilder
            For Each c As Char In text
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                    result.Append("\"c)
                    result.Append(c)
                ElseIf c < " "c Then
                    result.Append(" "c)
                Else
                    result.Append(c)
                End If
            Next
            Return result.ToString
        End Function
    End Class
End Namespace
