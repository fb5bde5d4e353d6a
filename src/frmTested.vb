' Prints a LocalReport straight to a printer, with no viewer. Each public overload creates a new
' PrintDocument and sets its printer, paper size and orientation, then calls Export and then
' Print. Export renders every report page as an EMF image into a memory stream that CreateStream
' adds to a list. Print then draws those streams through PrintPage, one per printed page, until
' the list runs out. The stream list and page index are shared fields, so they hold only one job
' at a time.
Imports System.IO
Imports System.Text
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms
Imports DevExpress.XtraEditors

Public Class frmTested

    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)

    Private printdoc As PrintDocument

    ''' <summary>
    ''' page_width and page_height are in hundredths of an inch, as PaperSize expects, so 800 by
    ''' 1100 gives an 8 by 11 inch page.
    ''' </summary>
    Public Sub print_microsoft_report(ByRef report As LocalReport, page_width As Integer, page_height As Integer, Optional islandscap As Boolean = False, Optional printer_name As String = Nothing)
        printdoc = New PrintDocument

        ' An empty name compares equal to Nothing here, so the system default printer is kept.
        If printer_name <> Nothing Then
            printdoc.PrinterSettings.PrinterName = printer_name
        End If

        If Not printdoc.PrinterSettings.IsValid Then Throw New Exception("Cannot find the specified printer")

        Dim mpapersize As New Printing.PaperSize("Custom", page_width, page_height)
        printdoc.DefaultPageSettings.PaperSize = mpapersize
        printdoc.DefaultPageSettings.Landscape = islandscap

        Export(report)

        Print()
    End Sub

    Public Sub print_microsoft_report(report As LocalReport, Optional paperkind As String = "A4", Optional islandscap As Boolean = False, Optional printer_name As String = Nothing)
        printdoc = New PrintDocument

        If printer_name <> Nothing Then
            printdoc.PrinterSettings.PrinterName = printer_name
        End If

        If Not printdoc.PrinterSettings.IsValid Then Throw New Exception("Cannot find the specified printer")

        Dim is_paper_ok As Boolean = False
        ' paperkind is matched against PaperKind names such as "A4" or "Letter". If several sizes
        ' match, the last one wins.
        For i = 0 To printdoc.PrinterSettings.PaperSizes.Count - 1
            If printdoc.PrinterSettings.PaperSizes.Item(i).Kind.ToString = paperkind Then
                Dim mpapersize As Printing.PaperSize = printdoc.PrinterSettings.PaperSizes.Item(i)
                printdoc.DefaultPageSettings.PaperSize = mpapersize
                is_paper_ok = True
            End If
        Next

        If Not is_paper_ok Then Throw New Exception("paper size is invalid")

        printdoc.DefaultPageSettings.Landscape = islandscap

        Export(report)

        Print()
    End Sub

    ' Routine to provide to the report renderer, in order to
    ' save an image for each page of the report.
    Private Function CreateStream(name As String, _
       fileNameExtension As String, encoding As Encoding, _
       mimeType As String, willSeek As Boolean) As Stream
        ' The renderer calls this once per page, in page order, so a stream's list index equals
        ' its page index.
        Dim stream As Stream = New MemoryStream()
        m_streams.Add(stream)
        Return stream
    End Function

    Private Sub Export(report As LocalReport)
        Dim width As Integer
        Dim height As Integer
        ' Because the variable names below are crossed, portrait A4 (827 by 1169) gives PageWidth
        ' 8.27in and PageHeight 11.69in, and landscape swaps these to 11.69in by 8.27in.
        If printdoc.DefaultPageSettings.Landscape Then
            height = printdoc.DefaultPageSettings.PaperSize.Height
            width = printdoc.DefaultPageSettings.PaperSize.Width
        Else
            height = printdoc.DefaultPageSettings.PaperSize.Width
            width = printdoc.DefaultPageSettings.PaperSize.Height
        End If

        Dim deviceInfo As String = "<DeviceInfo>" & _
                "<OutputFormat>EMF</OutputFormat>" & _
                "<PageWidth>" & (height / 100).ToString(System.Globalization.CultureInfo.InvariantCulture) & "in</PageWidth>" & _
                "<PageHeight>" & (width / 100).ToString(System.Globalization.CultureInfo.InvariantCulture) & "in</PageHeight>" & _
                "<MarginTop>0.0in</MarginTop>" & _
                "<MarginLeft>0.0in</MarginLeft>" & _
                "<MarginRight>0.0in</MarginRight>" & _
                "<MarginBottom>0.0in</MarginBottom>" & _
                "</DeviceInfo>"
        Dim warnings() As Warning = Nothing
        ' A fresh list for each render keeps pages from an earlier report from being printed
        ' again.
        m_streams = New List(Of Stream)()
        report.Render("Image", deviceInfo, _
           AddressOf CreateStream, warnings)

        Dim stream As Stream
        ' Rewinding lets each Metafile in PrintPage read its page from the start.
        For Each stream In m_streams
            stream.Position = 0
        Next stream
    End Sub

    Private Sub PrintPage(sender As Object, ev As PrintPageEventArgs)
        Dim pageImage As New Metafile(m_streams(m_currentPageIndex))

        ' Subtracting the hard margins moves the drawing origin from the printable area to the
        ' physical page corner, which matches the zero margins used at render time.
        Dim adjustedRect As New Rectangle(
            ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX),
            ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY),
            ev.PageBounds.Width,
            ev.PageBounds.Height)

        ' Draw a white background for the report
        ev.Graphics.FillRectangle(Brushes.White, adjustedRect)

        ' Draw the report content
        ev.Graphics.DrawImage(pageImage, adjustedRect)
        pageImage.Dispose()

        ' Prepare for the next page. Make sure we haven't hit the end.
        m_currentPageIndex += 1
        ' Setting HasMorePages to False ends the job after the last rendered page.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub


    Private Sub Print()
        If m_streams Is Nothing OrElse m_streams.Count = 0 Then
            Throw New Exception("Error: no stream to print.")
        End If

        ' printdoc.Print raises PrintPage once for each page, starting from index zero.
        AddHandler Me.printdoc.PrintPage, AddressOf Me.PrintPage
        m_currentPageIndex = 0

        Me.printdoc.Print()
    End Sub
End Class
