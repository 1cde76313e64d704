Imports System.Drawing.Printing

Public Class PrintingTests

    ''' <summary>
    ''' Prints Forms.frmFile.PrintDocumentV as the print preview does and gives, for each page, the index
    ''' where the next page begins.
    ''' </summary>
    Private Function PrintedPages(ByVal Text As String) As List(Of Integer)
        Dim Ends As New List(Of Integer)
        Dim Window As main = UI.Main()
        Dim Document As PrintDocument = Forms.frmFile.PrintDocumentV
        Dim Handler As PrintPageEventHandler = Sub(sender, e) Ends.Add(GetType(frmFile).GetField("checkPrint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Forms.frmFile))

        Window.VTxt.Box.Text = Text
        AddHandler Document.PrintPage, Handler
        Document.PrintController = New PreviewPrintController
        Document.Print()
        RemoveHandler Document.PrintPage, Handler
        Return Ends
    End Function

    <Fact>
    Public Sub LongTextPrintsOnPagesThatFollowEachOther()
        UI.Run(Sub()
                   Dim Text As String = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "Line " & i))
                   Dim Ends As List(Of Integer) = PrintedPages(Text)

                   Assert.True(Ends.Count > 1)
                   For Page As Integer = 1 To Ends.Count - 1
                       Assert.True(Ends(Page) > Ends(Page - 1))
                   Next
                   Assert.Equal(Text.Length, Ends.Last)
                   ' A second run starts again at the top.
                   Assert.Equal(Ends, PrintedPages(Text))
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyTextPrintsOneBlankPage()
        UI.Run(Sub() Assert.Equal({0}, PrintedPages("")))
    End Sub

    <Fact>
    Public Sub PdfHoldsOnePagePerPrintedPage()
        UI.Run(Sub()
                   Dim Pages As Integer = PrintedPages(String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "Line " & i))).Count
                   Dim Pdf As String = IO.Path.Combine(IO.Path.GetTempPath, "Texter test.pdf")

                   Forms.frmFile.PdfSave.Document = Forms.frmFile.PrintDocumentV
                   Forms.frmFile.PdfSave.FileName = Pdf
                   Forms.frmFile.PdfSave.Author = "Tester"
                   Forms.frmFile.PdfSave.Print()

                   Dim Content As String = IO.File.ReadAllText(Pdf, Text.Encoding.ASCII)
                   Assert.Equal(Pages, Text.RegularExpressions.Regex.Matches(Content, "/Type\s*/Page\b").Count)
                   Assert.Contains("Tester", Content)
               End Sub)
    End Sub

End Class
