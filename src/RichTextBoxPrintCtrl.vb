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
        ''' The text is measured and drawn with the page's own Graphics, in the box's font.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim PageText As String = Text.Substring(charFrom, charTo - charFrom)
            Dim Format As New StringFormat(StringFormatFlags.LineLimit)
            Dim CharsFitted, LinesFilled As Integer

            e.Graphics.MeasureString(PageText, Font, New SizeF(e.MarginBounds.Width, e.MarginBounds.Height), Format, CharsFitted, LinesFilled)
            e.Graphics.DrawString(PageText.Substring(0, CharsFitted), Font, New SolidBrush(ForeColor), e.MarginBounds, Format)

            Return charFrom + CharsFitted
        End Function
    End Class
End Namespace
