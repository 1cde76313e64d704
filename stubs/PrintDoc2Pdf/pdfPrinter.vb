' Stand-in for the PrintDoc2Pdf component, which no package registry serves. It prints a
' PrintDocument's own pages, as they would go to paper, into a PDF file written by PDFsharp.
Imports System.IO
Imports System.Drawing.Imaging
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

Namespace PrintDoc2Pdf
    Public Class pdfPrinter
        Inherits System.ComponentModel.Component

        Public Property Author As String
        Public Property Document As PrintDocument
        Public Property FileName As String
        Public Property Title As String

        ''' <summary>
        ''' Runs Document's BeginPrint and PrintPage handlers through a preview controller, so the
        ''' pages split as on paper, and writes each rendered page as one PDF page to FileName.
        ''' </summary>
        Public Sub Print()
            Dim Controller As New PreviewPrintController
            Dim PaperController As PrintController = Document.PrintController
            Document.PrintController = Controller
            Try
                Document.Print()
            Finally
                Document.PrintController = PaperController
            End Try

            Using Pdf As New PdfDocument
                Pdf.Info.Title = Title
                Pdf.Info.Author = Author
                For Each Page As PreviewPageInfo In Controller.GetPreviewPageInfo
                    Dim PdfPage As PdfPage = Pdf.AddPage
                    ' PhysicalSize is in hundredths of an inch and a PDF point is 1/72 inch.
                    PdfPage.Width = XUnit.FromPoint(Page.PhysicalSize.Width * 0.72)
                    PdfPage.Height = XUnit.FromPoint(Page.PhysicalSize.Height * 0.72)
                    Using Png As New MemoryStream
                        Page.Image.Save(Png, ImageFormat.Png)
                        Png.Position = 0
                        Using Graphics As XGraphics = XGraphics.FromPdfPage(PdfPage), PageImage As XImage = XImage.FromStream(Png)
                            Graphics.DrawImage(PageImage, 0, 0, PdfPage.Width.Point, PdfPage.Height.Point)
                        End Using
                    End Using
                Next
                Pdf.Save(FileName)
            End Using
        End Sub
    End Class
End Namespace
