Imports System.Drawing.Printing

Namespace RichTextBoxPrintCtrl
    ''' <summary>
    ''' The editor's text box: a RichTextBox that can print its text page by page.
    ''' </summary>
    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws as much of the text from charFrom to charTo as fits inside the page's margins and
        ''' returns the index of the first character not yet printed, where the next page begins.
        ''' The text is measured and drawn in the box's font on a picture of the margins at 300 dots
        ''' an inch, which then goes on the page: under Mono a printer's Graphics draws text at
        ''' another scale than pictures and lines, so text measured there does not fit.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Const Dpi As Integer = 300
            Dim PageText As String = Text.Substring(charFrom, charTo - charFrom)
            Dim Format As New StringFormat(StringFormatFlags.LineLimit)
            Dim CharsFitted, LinesFilled As Integer

            Using Page As New Bitmap(e.MarginBounds.Width * Dpi \ 100, e.MarginBounds.Height * Dpi \ 100), _
                  PageGraphics As Graphics = Graphics.FromImage(Page), _
                  PageFont As New Font(Font.FontFamily, Font.SizeInPoints * Dpi / 72, Font.Style, GraphicsUnit.Pixel)
                Dim Area As New RectangleF(0, 0, Page.Width, Page.Height)
                PageGraphics.MeasureString(PageText, PageFont, Area.Size, Format, CharsFitted, LinesFilled)
                PageGraphics.DrawString(PageText.Substring(0, CharsFitted), PageFont, New SolidBrush(ForeColor), Area, Format)
                e.Graphics.DrawImage(Page, e.MarginBounds)
            End Using

            Return charFrom + CharsFitted
        End Function
    End Class
End Namespace
