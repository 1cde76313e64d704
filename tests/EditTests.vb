Imports System.IO

''' <summary>
''' Drives the main window's edit menu items and the clipboard buttons on the text box, and checks
''' the text, selection and clipboard after each one.
''' </summary>
Public Class EditTests

    <Fact>
    Public Sub UndoTakesBackTheEditAndRedoBringsItBack()
        UI.Run(Sub()
                   Dim Edited = UI.Box("", 0, 0)
                   ' Clearing the undo history first leaves the typed text as the only step there
                   ' is to undo.
                   Edited.ClearUndo()
                   Edited.SelectedText = "typed"
                   ' The menu's timer enables Undo and Redo once there is something to undo or redo.
                   UI.Raise(Forms.main.tmrContext, "OnTick", EventArgs.Empty)
                   Forms.main.UndoToolStripMenuItem.PerformClick()
                   Assert.Equal("", Edited.Text)
                   ' The timer ticks again because the undo changed what can be redone.
                   UI.Raise(Forms.main.tmrContext, "OnTick", EventArgs.Empty)
                   Forms.main.RedoToolStripMenuItem.PerformClick()
                   Assert.Equal("typed", Edited.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CutCopyPasteDeleteAndSelectAllActOnTheSelection()
        UI.Run(Sub()
                   ' The copy gives "two", the three characters starting at index 4 of this text.
                   Dim Edited = UI.Box("one two three", 4, 3)
                   Dim Window As main = Forms.main
                   Window.CopyToolStripMenuItem2.PerformClick()
                   Assert.Equal("two", Clipboard.GetText)
                   Window.CutToolStripMenuItem1.PerformClick()
                   ' Cutting "two" keeps the spaces on both sides of it, so one space becomes two.
                   Assert.Equal("one  three", Edited.Text)
                   Edited.Select(0, 0)
                   Window.PasteToolStripMenuItem1.PerformClick()
                   ' Mono's RichTextBox pastes the copied rich text with its paragraph end.
                   Assert.StartsWith("twoone  three", Edited.Text)
                   ' After the paste, index 3 for four characters is "one ", so deleting it gives
                   ' "two three".
                   Edited.Select(3, 4)
                   Window.DeleteToolStripMenuItem1.PerformClick()
                   Assert.StartsWith("two three", Edited.Text)

                   Window.CopyAllToolStripMenuItem.PerformClick()
                   ' Copy All puts the whole text on the clipboard, including any paragraph end
                   ' the paste added.
                   Assert.Equal(Edited.Text, Clipboard.GetText)

                   Dim Buttons As TextClipboardEdit = Window.TextClipboardEditMain
                   ' Cutting the first three characters, "two", leaves " three". Pasting at the
                   ' caret, now at index 0, puts "two" back in front.
                   Edited.Select(0, 3)
                   UI.Raise(Buttons.pctCut, "OnClick", EventArgs.Empty)
                   Assert.Equal("two", Clipboard.GetText)
                   Assert.StartsWith(" three", Edited.Text)
                   UI.Raise(Buttons.pctPaste, "OnClick", EventArgs.Empty)
                   Assert.StartsWith("two three", Edited.Text)
                   ' In "two three", index 4 for five characters is "three".
                   Edited.Select(4, 5)
                   UI.Raise(Buttons.pctCopy, "OnClick", EventArgs.Empty)
                   Assert.Equal("three", Clipboard.GetText)
                   ' The selection is emptied first, so the assert shows that Select All selected
                   ' the full length itself.
                   Edited.Select(0, 0)
                   Window.SelectAllToolStripMenuItem1.PerformClick()
                   Assert.Equal(Edited.TextLength, Edited.SelectionLength)
               End Sub)
    End Sub

    <Fact>
    Public Sub CaseChangesTheSelectionOrAllText()
        UI.Run(Sub()
                   ' Only "Ab" is selected, so UPPER and Lower change just those two letters,
                   ' while the ALL items change the whole text.
                   Dim Edited = UI.Box("Ab Cd", 0, 2)
                   Dim Window As main = Forms.main
                   Window.UPPERToolStripMenuItem.PerformClick()
                   Assert.Equal("AB Cd", Edited.Text)
                   Edited.Select(0, 2)
                   Window.LowerToolStripMenuItem.PerformClick()
                   Assert.Equal("ab Cd", Edited.Text)
                   Window.UPPERALLToolStripMenuItem.PerformClick()
                   Assert.Equal("AB CD", Edited.Text)
                   Window.LowerAllToolStripMenuItem.PerformClick()
                   Assert.Equal("ab cd", Edited.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClipboardTakesTheFileNamePathAndFullName()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   Dim Named As String = Path.Combine(Folder, "named.txt")
                   File.WriteAllText(Named, "")
                   Dim Window As main = UI.Main()
                   OpenText(Named)

                   ' Three items copy three things: the file's name, its folder without a trailing
                   ' separator, and the whole path.
                   Window.FileNameToolStripMenuItem.PerformClick()
                   Assert.Equal("named.txt", Clipboard.GetText)
                   Window.FilePathToolStripMenuItem.PerformClick()
                   Assert.Equal(Folder, Clipboard.GetText)
                   Window.FullFIleNameToolStripMenuItem.PerformClick()
                   Assert.Equal(Named, Clipboard.GetText)
                   ' Clear empties the clipboard, so no text is left on it.
                   Window.ClearToolStripMenuItem.PerformClick()
                   Assert.False(Clipboard.ContainsText)
               End Sub)
    End Sub

    <Fact>
    Public Sub EraseModeErasesTheNextSelectionOnce()
        UI.Run(Sub()
                   Dim Edited = UI.Box("keep gone keep", 5, 5)
                   ' Passing the shortcut text for Ctrl+Alt+Shift+C turns erase mode on without
                   ' pressing any keys.
                   ConvertKeyStringToFunction("Ctrl + Alt + Shift + C")
                   Assert.True(Forms.main.EraseSelected)
                   ' Mouse up ends the selection of "gone " (index 5, length 5). That text is
                   ' erased and erase mode switches off, so only one selection is erased.
                   UI.Raise(Edited, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                   Assert.Equal("keep keep", Edited.Text)
                   Assert.False(Forms.main.EraseSelected)
               End Sub)
    End Sub

    <Fact>
    Public Sub TextFromFileGoesInAtTheCaret()
        UI.Run(Sub()
                   Dim Inserted As String = Path.Combine(UI.NewFolder(), "insert.txt")
                   File.WriteAllText(Inserted, "middle ")
                   ' The caret sits at index 6, just after "start ", with nothing selected, so the
                   ' file's text goes in there.
                   Dim Edited = UI.Box("start end", 6, 0)
                   UI.AnswerFileDialog(Inserted)
                   Forms.main.TextFromFileToolStripMenuItem.PerformClick()
                   Assert.Equal("start middle end", Edited.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub IndexedLinesCountFromTheStartForTheLength()
        UI.Run(Sub()
                   Dim Edited = UI.Box("", 0, 0)
                   UI.WhenShown(Sub(Dialog)
                                    Dim Lines As frmIndexLines = Dialog
                                    Lines.txtStart.Text = "5"
                                    Lines.txtLenght.Text = "3"
                                    Lines.txtCustomChar.Text = "."
                                    Lines.btnInsert.PerformClick()
                                End Sub)
                   Forms.main.IndexedLinesToolStripMenuItem.PerformClick()
                   Assert.Equal({"5.", "6.", "7.", ""}, Edited.Lines)
               End Sub)
    End Sub

    <Fact>
    Public Sub GoToCharAndSelectTextTakeOneBasedNumbers()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abcdefgh", 0, 0)
                   ' Character 3, counted from one, is index 2.
                   UI.AnswerInput("3")
                   Forms.main.GoToCharToolStripMenuItem.PerformClick()
                   Assert.Equal(2, Edited.SelectionStart)

                   UI.WhenShown(Sub(Dialog)
                                    UI.AnswerInput("4")
                                    ' The dialog's text box takes the start, 3, and the input
                                    ' answer gives the length, 4. That selects index 2 for four
                                    ' characters, "cdef".
                                    Dialog.Controls.OfType(Of TextBox).Single.Text = "3"
                                    UI.Click(Dialog, "OK")
                                End Sub)
                   Forms.main.SelectTextToolStripMenuItem.PerformClick()
                   Assert.Equal("cdef", Edited.SelectedText)

                   ' A number past the end of the eight-character text leaves the caret where it
                   ' was, at index 2.
                   UI.AnswerInput("99")
                   Forms.main.GoToCharToolStripMenuItem.PerformClick()
                   Assert.Equal(2, Edited.SelectionStart)
               End Sub)
    End Sub

End Class
