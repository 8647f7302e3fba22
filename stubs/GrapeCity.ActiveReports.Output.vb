' Stand-in for the output parts of the report engine GrapeCity.ActiveReports, which no registry
' serves here: the preview control (Viewer.Win.Viewer), the PDF export (Export.Pdf.Section.PdfExport,
' each page drawn as a picture into a PDF file through PDFsharp) and printing through
' System.Drawing.Printing (PrintExtension.Print), each page drawn as a picture.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Runtime.CompilerServices
Imports GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports

    Public Module PrintExtension

        ''' <summary>Prints the pages to document.Printer.PrinterName, or to the printer picked in the print dialog.</summary>
        <Extension()>
        Public Function Print(ByVal document As SectionDocument, ByVal showPrintDialog As Boolean, ByVal showPrintProgressDialog As Boolean, ByVal usePrintingThread As Boolean) As Boolean
            If document.Pages.Count = 0 Then Return False
            Using pd As New PrintDocument
                If document.Printer.PrinterName <> "" Then pd.PrinterSettings.PrinterName = document.Printer.PrinterName
                If showPrintDialog Then
                    Using dlg As New PrintDialog With {.Document = pd, .UseEXDialog = True}
                        If dlg.ShowDialog() <> DialogResult.OK Then Return False
                    End Using
                End If
                Dim index As Integer = 0
                AddHandler pd.PrintPage, Sub(sender, e)
                                             ' Each page goes to the printer as a picture, in hundredths of an inch.
                                             Dim page = document.Pages(index)
                                             Using bmp = page.ToBitmap(200)
                                                 e.Graphics.PageUnit = GraphicsUnit.Display
                                                 e.Graphics.DrawImage(bmp, New RectangleF(0, 0, page.Width * 100, page.Height * 100))
                                             End Using
                                             index += 1
                                             e.HasMorePages = index < document.Pages.Count
                                         End Sub
                pd.Print()
            End Using
            Return True
        End Function

    End Module

End Namespace

Namespace GrapeCity.ActiveReports.Viewer.Win

    ''' <summary>Shows the document's pages one under another, with scrolling.</summary>
    Public Class Viewer
        Inherits Panel

        Private mDocument As SectionDocument

        Public Sub New()
            AutoScroll = True
            BackColor = Color.DarkGray
        End Sub

        Public Property Document As SectionDocument
            Get
                Return mDocument
            End Get
            Set(value As SectionDocument)
                mDocument = value
                For Each box In Controls.OfType(Of PictureBox)().ToList()
                    box.Image.Dispose()
                    box.Dispose()
                Next
                If value Is Nothing Then Return
                Dim y As Integer = 10
                For Each page In value.Pages
                    Dim box As New PictureBox With {.Image = page.ToBitmap(96), .SizeMode = PictureBoxSizeMode.AutoSize, .Location = New Point(10, y)}
                    Controls.Add(box)
                    y += box.Height + 10
                Next
            End Set
        End Property

    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Export.Pdf.Section

    ''' <summary>Writes a document's pages into a PDF file, one picture a page.</summary>
    Public Class PdfExport
        Inherits Component

        Private Const Dpi As Single = 150

        Public Sub Export(ByVal document As SectionDocument, ByVal filePath As String)
            Using pdf As New PdfSharp.Pdf.PdfDocument
                For Each page In document.Pages
                    Dim pdfPage = pdf.AddPage()
                    pdfPage.Width = PdfSharp.Drawing.XUnit.FromInch(page.Width)
                    pdfPage.Height = PdfSharp.Drawing.XUnit.FromInch(page.Height)
                    Using bmp = page.ToBitmap(Dpi), png As New IO.MemoryStream
                        bmp.Save(png, Imaging.ImageFormat.Png)
                        Using gfx = PdfSharp.Drawing.XGraphics.FromPdfPage(pdfPage), image = PdfSharp.Drawing.XImage.FromStream(png)
                            gfx.DrawImage(image, 0, 0, pdfPage.Width.Point, pdfPage.Height.Point)
                        End Using
                    End Using
                Next
                pdf.Save(filePath)
            End Using
        End Sub

    End Class

End Namespace
