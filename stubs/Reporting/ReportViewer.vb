' Stand-in for Microsoft.Reporting.WinForms (ReportViewer, LocalReport, ReportDataSource, Warning).
' A plain renderer: no .rdlc layout is read; the viewer shows the rows of each data source and
' Render writes those rows into a document of the asked format.
Imports System.ComponentModel
Imports System.IO
Imports System.Text

Namespace Microsoft.Reporting.WinForms

    ''' <summary>Shows the rows of the local report's data sources, one tab a data source.</summary>
    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport()
        Private ReadOnly _tabs As New TabControl()

        Public Sub New()
            _tabs.Dock = DockStyle.Fill
            Controls.Add(_tabs)
        End Sub

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ''' <summary>Lays out one read-only grid per data source, bound to its value.</summary>
        Public Sub RefreshReport()
            ' The focus leaves the pages for the tab strip first: taken from a removed page, Mono's
            ' TabControl would enter itself on a page index it no longer has.
            If _tabs.Contains(ActiveControl) Then ActiveControl = _tabs
            _tabs.TabPages.Clear()
            For Each ds As ReportDataSource In _localReport.DataSources
                Dim page As New TabPage(ds.Name)
                Dim grid As New DataGridView()
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.DataSource = ds.Value
                page.Controls.Add(grid)
                _tabs.TabPages.Add(page)
            Next
        End Sub
    End Class

    ''' <summary>Gives Render a fresh stream for each page it writes.</summary>
    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As Encoding, mimeType As String, willSeek As Boolean) As Stream

    Public Class LocalReport
        Private ReadOnly _dataSources As New ReportDataSourceCollection()

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ''' <summary>Name of the report layout; kept only as the document title.</summary>
        Public Property ReportEmbeddedResource As String

        Public Property EnableExternalImages As Boolean

        ''' <summary>
        ''' Returns the report as one document: "PDF" gives a PDF file, any other format plain text.
        ''' </summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            Dim lines As List(Of String) = ReportLines()
            streams = New String() {}
            warnings = New Warning() {}
            If String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                mimeType = "application/pdf"
                encoding = Nothing
                fileNameExtension = "pdf"
                Return PdfSederhana.Tulis(lines)
            End If
            mimeType = "text/plain"
            encoding = "utf-8"
            fileNameExtension = "txt"
            Return System.Text.Encoding.UTF8.GetBytes(String.Join(Environment.NewLine, lines))
        End Function

        ''' <summary>
        ''' Writes the report into streams taken from createStream; every format gets the plain
        ''' text of the rows, in one stream.
        ''' </summary>
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            warnings = New Warning() {}
            Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(String.Join(Environment.NewLine, ReportLines()))
            Dim s As Stream = createStream(If(ReportEmbeddedResource, "report"), "txt", System.Text.Encoding.UTF8, "text/plain", False)
            s.Write(bytes, 0, bytes.Length)
        End Sub

        ''' <summary>The title, then for each data source its name, column names and rows.</summary>
        Private Function ReportLines() As List(Of String)
            Dim lines As New List(Of String)
            If Not String.IsNullOrEmpty(ReportEmbeddedResource) Then lines.Add(ReportEmbeddedResource)
            For Each ds As ReportDataSource In _dataSources
                lines.Add(ds.Name)
                If ds.Value Is Nothing Then Continue For
                Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(ds.Value)
                Dim names As New List(Of String)
                For Each p As PropertyDescriptor In props
                    names.Add(p.Name)
                Next
                lines.Add(String.Join(" | ", names))
                Dim list = TryCast(ListBindingHelper.GetList(ds.Value), IEnumerable)
                If list Is Nothing Then Continue For
                For Each item In list
                    Dim values As New List(Of String)
                    For Each p As PropertyDescriptor In props
                        values.Add(Convert.ToString(p.GetValue(item)))
                    Next
                    lines.Add(String.Join(" | ", values))
                Next
            Next
            Return lines
        End Function
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    ''' <summary>A named set of rows: a BindingSource, DataTable or any bindable list.</summary>
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class Warning
        Public Property Message As String
    End Class

    ''' <summary>Writes text lines as a plain PDF: Helvetica 9 pt, A4 pages, 70 lines a page.</summary>
    Friend Module PdfSederhana
        Private Const BarisPerHalaman As Integer = 70

        Public Function Tulis(lines As List(Of String)) As Byte()
            Dim halaman As New List(Of List(Of String))
            For i = 0 To Math.Max(lines.Count - 1, 0) Step BarisPerHalaman
                halaman.Add(lines.Skip(i).Take(BarisPerHalaman).ToList())
            Next
            ' Objects: 1 catalog, 2 pages, 3 font, then a page and its content for each page.
            Dim objects As New List(Of String)
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Dim kids As New List(Of String)
            For p = 0 To halaman.Count - 1
                kids.Add((4 + p * 2) & " 0 R")
            Next
            objects.Add("<< /Type /Pages /Kids [" & String.Join(" ", kids) & "] /Count " & halaman.Count & " >>")
            objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            For p = 0 To halaman.Count - 1
                Dim isi As New StringBuilder("BT /F1 9 Tf 11 TL 36 806 Td" & vbLf)
                For Each baris In halaman(p)
                    isi.Append("(" & Escape(baris) & ") Tj T*" & vbLf)
                Next
                isi.Append("ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + p * 2) & " 0 R >>")
                objects.Add("<< /Length " & isi.Length & " >>" & vbLf & "stream" & vbLf & isi.ToString() & vbLf & "endstream")
            Next

            Dim latin As Encoding = Encoding.GetEncoding("iso-8859-1")
            Using ms As New MemoryStream()
                Dim offsets As New List(Of Long)
                Dim tulisTeks = Sub(t As String)
                                    Dim b = latin.GetBytes(t)
                                    ms.Write(b, 0, b.Length)
                                End Sub
                tulisTeks("%PDF-1.4" & vbLf)
                For i = 0 To objects.Count - 1
                    offsets.Add(ms.Position)
                    tulisTeks((i + 1) & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
                Next
                Dim xref As Long = ms.Position
                Dim sb As New StringBuilder("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o In offsets
                    sb.Append(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                sb.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
                tulisTeks(sb.ToString())
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>Escapes PDF string delimiters; characters outside Latin-1 become "?".</summary>
        Private Function Escape(s As String) As String
            Dim sb As New StringBuilder()
            For Each c As Char In s
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                    sb.Append("\"c).Append(c)
                ElseIf AscW(c) < 32 Then
                    sb.Append(" "c)
                ElseIf AscW(c) > 255 Then
                    sb.Append("?"c)
                Else
                    sb.Append(c)
                End If
            Next
            Return sb.ToString()
        End Function
    End Module

End Namespace
