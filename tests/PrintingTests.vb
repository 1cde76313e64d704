Imports System.Drawing.Printing

Public Class PrintingTests

    ''' <summary>
    ''' Prints Forms.frmFile.PrintDocumentV as the print preview does and gives, for each page, the index
    ''' where the next page begins.
    ''' </summary>
    Private Function PrintedPages(ByVal Text As String) As List(Of Integer)
        ' One entry per PrintPage event. Added last, this handler runs after the form's own
        ' PrintPage handling and reads the private NextPageStart, the index where the following
        ' page begins.
        Dim Ends As New List(Of Integer)
        Dim Window As main = UI.Main()
        Dim Document As PrintDocument = Forms.frmFile.PrintDocumentV
        Dim Handler As PrintPageEventHandler = Sub(sender, e) Ends.Add(GetType(frmFile).GetField("NextPageStart", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Forms.frmFile))

        Window.VTxt.Box.Text = Text
        AddHandler Document.PrintPage, Handler
        Dim PaperController As PrintController = Document.PrintController
        ' PreviewPrintController renders the pages in memory, so Print raises every PrintPage
        ' without reaching a printer. The previous controller is put back afterwards.
        Document.PrintController = New PreviewPrintController
        Document.Print()
        Document.PrintController = PaperController
        RemoveHandler Document.PrintPage, Handler
        Return Ends
    End Function

    <Fact>
    Public Sub LongTextPrintsOnPagesThatFollowEachOther()
        UI.Run(Sub()
                   Dim Text As String = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "Line " & i))
                   Dim Ends As List(Of Integer) = PrintedPages(Text)

                   Assert.True(Ends.Count > 1)
                   ' Each page must begin after the one before it, so no page repeats or goes
                   ' back. The last page must end at the text's length.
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
        ' Even empty text gives one PrintPage call, and that page ends at index 0.
        UI.Run(Sub() Assert.Equal({0}, PrintedPages("")))
    End Sub

    <Fact>
    Public Sub PdfHoldsOnePagePerPrintedPage()
        UI.Run(Sub()
                   ' These are the same 200 lines as the test above, so the PDF's page count can
                   ' be compared with the printed page count.
                   Dim Pages As Integer = PrintedPages(String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "Line " & i))).Count
                   Dim Pdf As String = IO.Path.Combine(UI.NewFolder(), "printed.pdf")

                   UI.WhenShown(Sub(Panel)
                                    UI.AnswerFileDialog(Pdf)
                                    ' Tab 1 of frmFile holds btnSavePdf. The file dialog answer is
                                    ' queued before the click that opens the dialog.
                                    CType(Panel, frmFile).tcMain.SelectedIndex = 1
                                    CType(Panel, frmFile).btnSavePdf.PerformClick()
                                End Sub)
                   Forms.frmFile.ShowDialog()

                   Dim Content As String = IO.File.ReadAllText(Pdf, Text.Encoding.ASCII)
                   ' Each page object carries /Type /Page. The \b keeps /Type /Pages, the page
                   ' tree, out of the count.
                   Assert.Equal(Pages, Text.RegularExpressions.Regex.Matches(Content, "/Type\s*/Page\b").Count)
                   Assert.Contains(SystemInformation.UserName, Content)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintingGoesToTheDefaultPrinter()
        UI.Run(Sub()
                   ' The default printer is expected to write each job as a file into PDF under
                   ' the user's profile, so counting the files counts the jobs.
                   Dim Printed As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
                   Dim Before As Integer = If(IO.Directory.Exists(Printed), IO.Directory.GetFiles(Printed).Length, 0)
                   Dim Window As main = UI.Main()
                   Window.VTxt.Box.Text = "printed"

                   ' Ctrl + Shift + P is expected to print without a dialog, because no answer is
                   ' queued for it. The two answers queued afterwards close the print dialogs of
                   ' Ctrl + P and then of the toolbox link. The toolbar button prints directly,
                   ' which makes four jobs.
                   ConvertKeyStringToFunction("Ctrl + Shift + P")
                   UI.WhenShown(Sub(Dialog) UI.Click(Dialog, "OK"))
                   ConvertKeyStringToFunction("Ctrl + P")
                   UI.WhenShown(Sub(Dialog) UI.Click(Dialog, "OK"))
                   UI.ClickLink(Window.ToolboxMain.lnkPrint)
                   UI.Raise(Window.btnPrint, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))

                   ' Printing finishes in another process, so the file count is polled before the
                   ' exact check for four new files.
                   UI.WaitFor(Function() IO.Directory.Exists(Printed) AndAlso IO.Directory.GetFiles(Printed).Length >= Before + 4)
                   Assert.Equal(Before + 4, IO.Directory.GetFiles(Printed).Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub PreviewAndPageSetupOpenOnTheDocument()
        UI.Run(Sub()
                   UI.Main().VTxt.Box.Text = "previewed"
                   Dim Shown As New List(Of String)
                   UI.WhenShown(Sub(Panel)
                                    Dim File As frmFile = Panel
                                    File.tcMain.SelectedIndex = 2
                                    ' Each answer is queued just before the click it answers,
                                    ' since both windows are modal and must close for the next
                                    ' step to run.
                                    UI.WhenShown(Sub(Preview)
                                                     Shown.Add(Preview.GetType.Name)
                                                     Preview.Close()
                                                 End Sub)
                                    File.btnPrintPreview.PerformClick()
                                    UI.WhenShown(Sub(Setup)
                                                     Shown.Add(Setup.Text)
                                                     UI.Click(Setup, "Cancel")
                                                 End Sub)
                                    File.btnPageSetup.PerformClick()
                                    File.Close()
                                End Sub)
                   Forms.frmFile.ShowDialog()
                   Assert.Equal({"PrintPreviewDialog", "Page Setup"}, Shown)
               End Sub)
    End Sub

End Class
