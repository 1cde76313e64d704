Imports System.IO

Public Class FileTests

    ''' <summary>
    ''' Path of the recent-files list beside the program. Tests overwrite it, and the asserts read
    ''' it as one full path per line, each ended by CrLf, oldest entry first.
    ''' </summary>
    Private ReadOnly Recent As String = Path.Combine(My.Application.Info.DirectoryPath, "recent.ini")

    ''' <summary>
    ''' Opens the File panel as the File button does and acts in it; the panel closes afterwards.
    ''' </summary>
    Private Sub InFilePanel(ByVal Act As Action(Of frmFile))
        UI.WhenShown(Sub(Panel)
                         Act(Panel)
                         ' Act may close the panel itself. Closing it only while it is still
                         ' visible lets the modal ShowDialog below return either way, so the test
                         ' can go on.
                         If Panel.Visible Then Panel.Close()
                     End Sub)
        ' ShowDialog blocks until the panel closes, which is why the action is handed over before
        ' this call.
        Forms.frmFile.ShowDialog()
    End Sub

    ''' <summary>
    ''' Answers the next save question with Yes and the Save As dialog after it with Cancel.
    ''' </summary>
    Private Sub AnswerYesThenCancelSaveAs()
        UI.WhenShown(Sub(Question)
                         ' The Cancel answer is set up inside the question's action, before Yes is
                         ' clicked, because it is Yes that brings up the Save As dialog.
                         UI.WhenShown(Sub(Dialog) UI.Click(Dialog, "Cancel"), Function(Dialog) TypeOf UI.Owner(Dialog) Is FileDialog)
                         UI.Click(Question, "Yes")
                     End Sub)
    End Sub

    ''' <summary>
    ''' Open decides RTF by the .rtf extension, not by content. plain.txt holds brace markup, yet it
    ''' loads word for word.
    ''' </summary>
    <Fact>
    Public Sub OpenLoadsRtfAsRichTextAndOtherFilesAsPlainText()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   Dim Plain As String = Path.Combine(Folder, "plain.txt")
                   Dim Rich As String = Path.Combine(Folder, "rich.rtf")
                   File.WriteAllText(Plain, "{\b not rich} text")
                   File.WriteAllText(Rich, "{\rtf1\ansi {\b Bold} text}")
                   ' The recent list starts empty, so the assert below sees just the two files
                   ' opened here.
                   File.WriteAllText(Recent, "")
                   Dim Window As main = UI.Main()

                   InFilePanel(Sub(Panel)
                                   UI.AnswerFileDialog(Rich)
                                   Panel.btnOpen.PerformClick()
                               End Sub)
                   ' After an RTF load the markup is parsed away, leaving "Bold text", and RtfMode
                   ' is on.
                   Assert.True(RtfMode)
                   Assert.Equal("Bold text", Window.VTxt.Box.Text)
                   ' The window title is the file name followed by the program's name.
                   Assert.Equal("rich.rtf - Texter", Window.Text)

                   ' Opening directly through OpenText switches RtfMode back off and also records
                   ' the file in the recent list.
                   OpenText(Plain)
                   Assert.False(RtfMode)
                   Assert.Equal("{\b not rich} text", Window.VTxt.Box.Text)
                   Assert.Equal(Plain, FilePath)
                   ' Entries are appended in the order the files were opened, so the RTF file
                   ' comes first.
                   Assert.Equal(Rich & vbCrLf & Plain & vbCrLf, File.ReadAllText(Recent))
                   ' Loading a file into the box does not count as an edit.
                   Assert.False(TexterM.TextChanged)
               End Sub)
    End Sub

    ''' <summary>
    ''' The box text is "a" &amp; vbLf &amp; "b". With Cr the file is "a" &amp; vbCr &amp; "b", 3
    ''' characters; with CrLf or an unstored "0" it is "a" &amp; vbCrLf &amp; "b", 4 characters.
    ''' </summary>
    <Fact>
    Public Sub PlainTextIsSavedWithTheChosenLineEnding()
        UI.Run(Sub()
                   Dim Saved As String = Path.Combine(UI.NewFolder(), "lines.txt")
                   Dim Box = UI.Main().VTxt.Box
                   Box.Text = "a" & vbLf & "b"
                   ' RtfMode is switched off so that SaveText takes its plain-text path, where the
                   ' chosen ending is applied.
                   RtfMode = False
                   Try
                       ' A line ending never stored reads as "0" and keeps CrLf.
                       For Each Ending In {"CrLf", "Cr", "Lf", "0"}
                           LineEnding = Ending
                           ' The text is marked changed before each save, so the check after it
                           ' proves that SaveText clears the flag.
                           TexterM.TextChanged = True
                           SaveText(Saved)
                           Assert.Equal("a" & If(Ending = "Cr", vbCr, If(Ending = "Lf", vbLf, vbCrLf)) & "b", File.ReadAllText(Saved))
                           Assert.False(TexterM.TextChanged)
                           Assert.Equal("lines.txt - Texter", Forms.main.Text)
                       Next
                   Finally
                       ' LineEnding outlives this test, so it is put back even when an assert
                       ' fails.
                       LineEnding = "CrLf"
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' Filter index 1 saves RTF, 2 .txt, 3 .xml and 4 .htm. The name is given without an extension
    ''' and SaveTextWithDialog adds the one for the index, so saved3 becomes saved3.xml.
    ''' </summary>
    <Fact>
    Public Sub SaveAsWritesTheFormatOfEachFilterIndex()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   UI.Main().VTxt.Box.Text = "Saved text"
                   For Each Wanted In {New With {.Index = 1, .Extension = ".rtf"}, New With {.Index = 2, .Extension = ".txt"},
                                       New With {.Index = 3, .Extension = ".xml"}, New With {.Index = 4, .Extension = ".htm"}}
                       Dim Name As String = Path.Combine(Folder, "saved" & Wanted.Index)
                       UI.AnswerFileDialog(Name)
                       SaveTextWithDialog(Wanted.Index)

                       Assert.Equal(Name & Wanted.Extension, FilePath)
                       Dim Written As String = File.ReadAllText(FilePath)
                       ' Only index 1 writes RTF markup; the other three write the box's text
                       ' unchanged, and RtfMode is on only after index 1.
                       If Wanted.Index = 1 Then Assert.StartsWith("{\rtf", Written) Else Assert.Equal("Saved text", Written)
                       Assert.Equal(Wanted.Index = 1, RtfMode)
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' NewText on changed text asks first, and each answer is checked: No discards the edit, Yes
    ''' saves it to the open file, and Cancel keeps everything.
    ''' </summary>
    <Fact>
    Public Sub NewTextAsksToSaveChangedText()
        UI.Run(Sub()
                   Dim Saved As String = Path.Combine(UI.NewFolder(), "asked.txt")
                   File.WriteAllText(Saved, "old")
                   Dim Box = UI.Main().VTxt.Box
                   OpenText(Saved)
                   ' Editing after the open marks the text as changed, which is what makes NewText
                   ' ask.
                   Box.Text = "new"

                   Dim Question = UI.AnswerMessage("No")
                   NewText()
                   ' The question must name the open file.
                   Assert.Contains("asked.txt", Question())
                   Assert.Equal("", Box.Text)
                   ' NewText leaves no file open, so the later steps have no path to save to.
                   Assert.Null(FilePath)
                   Assert.Equal("old", File.ReadAllText(Saved))

                   OpenText(Saved)
                   Box.Text = "newer"
                   UI.AnswerMessage("Yes")
                   NewText()
                   Assert.Equal("", Box.Text)
                   Assert.Equal("newer", File.ReadAllText(Saved))

                   ' FilePath is Nothing here, so this text belongs to no file.
                   Box.Text = "never saved"
                   UI.AnswerMessage("Cancel")
                   NewText()
                   Assert.Equal("never saved", Box.Text)
                   Assert.True(TexterM.TextChanged)

                   ' A cancelled Save As or a failed save keeps the text.
                   AnswerYesThenCancelSaveAs()
                   ' With no file open, Yes goes to Save As, and cancelling that keeps the text.
                   NewText()
                   Assert.Equal("never saved", Box.Text)
                   OpenText(Saved)
                   Box.Text = "unsaved"
                   ' Removing the folder makes the save to the open path fail.
                   Directory.Delete(Path.GetDirectoryName(Saved), True)
                   ' The OK for the failure message is set up before Yes is clicked, since it is
                   ' the save started by Yes that fails.
                   UI.WhenShown(Sub(Asked)
                                    UI.AnswerMessage("OK")
                                    UI.Click(Asked, "Yes")
                                End Sub)
                   NewText()
                   Assert.Equal("unsaved", Box.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowAsksToSaveChangedText()
        UI.Run(Sub()
                   Dim Saved As String = Path.Combine(UI.NewFolder(), "closing.txt")
                   File.WriteAllText(Saved, "old")
                   Dim Window As main = UI.Main()
                   OpenText(Saved)
                   Window.VTxt.Box.Text = "changed"

                   ' Cancel at the close question keeps the window up.
                   Dim Question = UI.AnswerMessage("Cancel")
                   Window.Close()
                   Assert.Contains("closing.txt", Question())
                   Assert.True(Window.Visible)

                   ' After CloseText there is no file to save to. The Yes below therefore goes to
                   ' Save As, and cancelling it keeps the window open.
                   CloseText()
                   Window.VTxt.Box.Text = "never saved"
                   AnswerYesThenCancelSaveAs()
                   Window.Close()
                   Assert.True(Window.Visible)

                   OpenText(Saved)
                   Window.VTxt.Box.Text = "changed"
                   UI.AnswerMessage("Yes")
                   Window.Close()
                   Assert.Equal("changed", File.ReadAllText(Saved))
                   ' Yes saves to the open file, and the window then closes and is disposed.
                   Assert.True(Window.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReopenAndDeleteActOnTheOpenFile()
        UI.Run(Sub()
                   Dim Saved As String = Path.Combine(UI.NewFolder(), "twice.txt")
                   File.WriteAllText(Saved, "on disk")
                   Dim Box = UI.Main().VTxt.Box
                   OpenText(Saved)
                   Box.Text = "edited"

                   ' Reopen reloads the file from disk and drops the unsaved edit.
                   InFilePanel(Sub(Panel) Panel.btnReopen.PerformClick())
                   Assert.Equal("on disk", Box.Text)

                   InFilePanel(Sub(Panel)
                                   ' Delete asks first, and No leaves the file in place.
                                   UI.AnswerMessage("No")
                                   Panel.btnDelete.PerformClick()
                               End Sub)
                   Assert.True(File.Exists(Saved))
                   InFilePanel(Sub(Panel)
                                   UI.AnswerMessage("Yes")
                                   Panel.btnDelete.PerformClick()
                               End Sub)
                   Assert.False(File.Exists(Saved))
                   ' After the delete the box is empty and the title is the program name alone,
                   ' with no file name before it.
                   Assert.Equal("", Box.Text)
                   Assert.Equal("Texter", Forms.main.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PropertiesShowTheSizeInBytesKilobytesAndMegabytes()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   UI.Main()
                   ' 1024 bytes still shows as bytes. 1536 (1.5 × 1024) shows "1 kb", so kilobytes
                   ' drop the fraction. 1572864 (1.5 × 1048576) shows "1.5 mb", keeping one
                   ' decimal.
                   For Each Expected In {New With {.Bytes = 1024, .Shown = "1024 bytes"}, New With {.Bytes = 1536, .Shown = "1 kb"},
                                         New With {.Bytes = 1572864, .Shown = "1.5 mb"}}
                       Dim Sized As String = Path.Combine(Folder, Expected.Bytes & ".txt")
                       ' A VB array bound is its upper index, so Bytes - 1 gives exactly Bytes
                       ' zero bytes.
                       File.WriteAllBytes(Sized, New Byte(Expected.Bytes - 1) {})
                       Dim Shown As String = Nothing
                       UI.WhenShown(Sub(Dialog)
                                        Shown = CType(Dialog, frmProperties).lblSizeValue.Text
                                        Dialog.Close()
                                    End Sub)
                       ShowPropertiesDialog(Sized)
                       Assert.Equal(Expected.Shown, Shown)
                   Next

                   ' A path that does not exist gets a message instead of the dialog.
                   Dim Missing = UI.AnswerMessage("OK")
                   ShowPropertiesDialog(Path.Combine(Folder, "missing.txt"))
                   Assert.Equal("The specified file does not exist.", Missing())
               End Sub)
    End Sub

    <Fact>
    Public Sub RunWithStartsTheProgramWithTheFileAsOneArgument()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   ' The space in the name checks that the path reaches the program as one
                   ' argument, not two.
                   Dim Document As String = Path.Combine(Folder, "run with.txt")
                   Dim Program As String = Path.Combine(Folder, "program")
                   File.WriteAllText(Document, "text")
                   ' The script writes each argument followed by "|" into Program.args. One
                   ' argument gives Document & "|", while a split path would give two bars.
                   File.WriteAllText(Program, "#!/bin/sh" & vbLf & "printf '%s|' ""$@"" > """ & Program & ".args""" & vbLf)
                   ' The script must be executable before it can be started; this step relies on a
                   ' POSIX shell and chmod.
                   Process.Start("chmod", "+x """ & Program & """").WaitForExit()
                   UI.Main()
                   OpenText(Document)

                   InFilePanel(Sub(Panel)
                                   UI.WhenShown(Sub(Dialog)
                                                    Dialog.Controls.Find("txtProgName", True).Single.Text = Program
                                                    UI.Click(Dialog, "OK")
                                                End Sub)
                                   Panel.btnRunWith.PerformClick()
                               End Sub)
                   ' The program runs as its own process, so the file appears only after a while.
                   UI.WaitFor(Function() File.Exists(Program & ".args"))
                   Assert.Equal(Document & "|", File.ReadAllText(Program & ".args"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RecentListOpensItsFiles()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   Dim First As String = Path.Combine(Folder, "first.txt")
                   Dim Second As String = Path.Combine(Folder, "second.txt")
                   File.WriteAllText(First, "first")
                   File.WriteAllText(Second, "second")
                   ' The list has two entries, so index 0 is first.txt and index 1 is second.txt.
                   File.WriteAllText(Recent, First & vbCrLf & Second & vbCrLf)
                   Dim Box = UI.Main().VTxt.Box

                   InFilePanel(Sub(Panel)
                                   Panel.lstRecent.SelectedIndex = 1
                                   ' Double-clicking an entry opens it in this window.
                                   UI.Raise(Panel.lstRecent, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                               End Sub)
                   Assert.Equal("second", Box.Text)
                   InFilePanel(Sub(Panel)
                                   Panel.lstRecent.SelectedIndex = 0
                                   Panel.OpenToolStripMenuItem.PerformClick()
                               End Sub)
                   Assert.Equal("first", Box.Text)
                   InFilePanel(Sub(Panel)
                                   Panel.lstRecent.SelectedIndex = 1
                                   ' This item opens the entry in a new program window instead,
                                   ' and that window's title names second.txt.
                                   Panel.OpenNewWindowToolStripMenuItem.PerformClick()
                               End Sub)
                   Assert.Equal({"second.txt - Texter"}, UI.EndTexters(Second, "second.txt - Texter"))
                   Dim Shown As String = Nothing
                   InFilePanel(Sub(Panel)
                                   UI.WhenShown(Sub(Properties)
                                                    Shown = CType(Properties, frmProperties).lblSizeValue.Text
                                                    Properties.Close()
                                                End Sub)
                                   Panel.lstRecent.SelectedIndex = 1
                                   Panel.PropertiesToolStripMenuItem.PerformClick()
                               End Sub)
                   ' second.txt holds "second", which is 6 bytes. Properties acts on the selected
                   ' entry, not on the open first.txt.
                   Assert.Equal("6 bytes", Shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub CreateStartsANewTexterAndExitCancelKeepsIt()
        UI.Run(Sub()
                   UI.Main().VTxt.Box.Text = "changed"
                   InFilePanel(Sub(Panel) Panel.btnCreate.PerformClick())
                   Assert.Equal({" Texter"}, UI.EndTexters("Texter.exe", " Texter"))

                   ' The text is marked changed so that closing asks to save.
                   TexterM.TextChanged = True
                   Dim Question As Func(Of String) = Nothing
                   Dim Open As Boolean
                   InFilePanel(Sub(Panel)
                                   Question = UI.AnswerMessage("Cancel")
                                   Panel.btnCloseTexter.PerformClick()
                                   ' Visibility is read inside the action, right after the click,
                                   ' because the panel is closed afterwards.
                                   Open = Panel.Visible
                               End Sub)
                   ' Cancel at this question still closes the panel, but the main window stays.
                   Assert.Equal("Do you want to save before closing?", Question())
                   Assert.False(Open)
                   Assert.True(Forms.main.Visible)

                   ' Yes followed by a cancelled Save As also keeps the main window.
                   InFilePanel(Sub(Panel)
                                   AnswerYesThenCancelSaveAs()
                                   Panel.btnCloseTexter.PerformClick()
                               End Sub)
                   Assert.True(Forms.main.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ToolBarButtonsStartAndSaveTheText()
        UI.Run(Sub()
                   Dim Saved As String = Path.Combine(UI.NewFolder(), "bar.txt")
                   File.WriteAllText(Saved, "")
                   Dim Window As main = UI.Main()
                   OpenText(Saved)
                   Window.VTxt.Box.Text = "from the bar"
                   ' Save writes the box to the open file. New then finds the text saved, so it
                   ' asks nothing before clearing it.
                   UI.Raise(Window.btnSave, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.Equal("from the bar", File.ReadAllText(Saved))
                   UI.Raise(Window.btnNewDocument, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.Equal("", Window.VTxt.Box.Text)
                   Assert.Null(FilePath)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyToFolderCopiesTheSavedFile()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   Dim Other As String = UI.NewFolder()
                   Dim Saved As String = Path.Combine(Folder, "copied.txt")
                   File.WriteAllText(Saved, "copy me")
                   UI.Main()
                   OpenText(Saved)

                   Dim Refused As Func(Of String) = Nothing
                   ' First the folder that already holds the file is chosen. The copy is refused
                   ' with a message and the folder browser comes up again, where Other is chosen
                   ' and the copy lands.
                   UI.WhenShown(Sub(Dialog)
                                    UI.AnswerDialog(Of FolderBrowserDialog)(Sub(Chosen) Chosen.SelectedPath = Other)
                                    Refused = UI.AnswerMessage("OK")
                                    CType(UI.Owner(Dialog), FolderBrowserDialog).SelectedPath = Folder
                                    UI.Click(Dialog, "OK")
                                End Sub)
                   Forms.main.FileToolStripMenuItem.PerformClick()
                   Assert.Equal("Please select another folder.", Refused())
                   Assert.Equal("copy me", File.ReadAllText(Path.Combine(Other, "copied.txt")))

                   ' The file changes on disk so the second copy can be told from the first.
                   ' Copying over the existing copied.txt asks first, and Yes overwrites it.
                   File.WriteAllText(Saved, "copy me again")
                   UI.AnswerDialog(Of FolderBrowserDialog)(Sub(Chosen)
                                                               Chosen.SelectedPath = Other
                                                               UI.AnswerMessage("Yes")
                                                           End Sub)
                   Forms.main.FileToolStripMenuItem.PerformClick()
                   Assert.Equal("copy me again", File.ReadAllText(Path.Combine(Other, "copied.txt")))
               End Sub)
    End Sub

    <Fact>
    Public Sub RecentListShowsTheLastEntriesAndClears()
        UI.Run(Sub()
                   ' RecentCount outlives this test and is restored in Finally.
                   Dim Saved As Integer = RecentCount
                   ' Ten entries, file1 to file10, with the newest last.
                   File.WriteAllText(Recent, String.Concat(Enumerable.Range(1, 10).Select(Function(i) "file" & i & vbCrLf)))
                   UI.Main()
                   Dim Listed As New List(Of String())
                   Try
                       ' A count of 4 shows the last four entries in file order.
                       RecentCount = 4
                       InFilePanel(Sub(Panel) Listed.Add(Panel.lstRecent.Items.Cast(Of String).ToArray))
                       ' A count of -1 shows all ten.
                       RecentCount = -1
                       InFilePanel(Sub(Panel)
                                       Listed.Add(Panel.lstRecent.Items.Cast(Of String).ToArray)
                                       Panel.tcMain.SelectedIndex = 0
                                       Panel.btnClearRecent.PerformClick()
                                       Listed.Add(Panel.lstRecent.Items.Cast(Of String).ToArray)
                                   End Sub)
                       Assert.Equal({"file7", "file8", "file9", "file10"}, Listed(0))
                       Assert.Equal(10, Listed(1).Length)
                       Assert.Empty(Listed(2))
                       ' Clearing also empties the recent file.
                       Assert.Equal("", File.ReadAllText(Recent))
                   Finally
                       RecentCount = Saved
                   End Try
               End Sub)
    End Sub

End Class
