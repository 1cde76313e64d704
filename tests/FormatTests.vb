''' <summary>
''' Drives the main window's formatting controls (font and size combos, custom fonts, style and
''' alignment pictures, colour and font dialogs, view items, zoom, read mode and text information)
''' and checks the result on the text box's selection or on its whole font. Family checks use
''' OtherFamilies, so a newly set family always differs from the box's own and the change can be
''' seen. Settings that outlive a test are put back: CustomFonts in a Finally block, and word wrap
''' and the ruler by toggling their items twice. Several tests also move the selection and check
''' that the controls follow the font under it.
''' </summary>
Public Class FormatTests

    ''' <summary>
    ''' Installed font families other than the one of the text box.
    ''' </summary>
    Private Function OtherFamilies() As String()
        ' Returns the installed family names minus the box's own. The tests need at least one
        ' other family, and two for the custom-font test.
        Return Drawing.FontFamily.Families.Select(Function(f) f.Name).Where(Function(n) n <> Forms.main.VTxt.Box.Font.FontFamily.Name).ToArray
    End Function

    <Fact>
    Public Sub FontAndSizeCombosSetTheSelectionsFont()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abc def", 0, 3)
                   Dim Family As String = OtherFamilies()(0)
                   Forms.main.cmbFont.SelectedItem = Family
                   Assert.Equal(Family, Edited.SelectionFont.FontFamily.Name)
                   Forms.main.cmbFontSize.Text = "20"
                   Assert.Equal(20, Edited.SelectionFont.Size)
                   Assert.Equal(Family, Edited.SelectionFont.FontFamily.Name)
                   ' Text that is not a number leaves the size at 20.
                   Forms.main.cmbFontSize.Text = "big"
                   Assert.Equal(20, Edited.SelectionFont.Size)

                   ' "def" keeps the old font, so moving the selection there changes the combo;
                   ' going back to "abc" shows the set family and "20".
                   Edited.Select(4, 3)
                   Assert.NotEqual(Family, Forms.main.cmbFont.Text)
                   Edited.Select(0, 3)
                   Assert.Equal(Family, Forms.main.cmbFont.Text)
                   Assert.Equal("20", Forms.main.cmbFontSize.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomFontsFillTheirComboAndSetTheSelectionsFont()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abc", 0, 3)
                   Dim Families() As String = OtherFamilies().Take(2).ToArray
                   Dim Combo As ToolStripComboBox = Forms.main.CustomFontToolStripComboBox
                   Try
                       ' CustomFonts is a list of family names joined by "|". Setting it fills the
                       ' combo in that order and shows it, and emptying it hides the combo again.
                       CustomFonts = String.Join("|", Families)
                       Assert.Equal(Families, Combo.Items.Cast(Of String))
                       Assert.True(Combo.Available)
                       Combo.SelectedIndex = 1
                       Assert.Equal(Families(1), Edited.SelectionFont.FontFamily.Name)
                   Finally
                       CustomFonts = ""
                   End Try
                   Assert.False(Combo.Available)
               End Sub)
    End Sub

    <Fact>
    Public Sub StyleButtonsToggleAndFollowTheSelection()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abc def", 0, 3)
                   Dim Styles As TextStyleChanger = Forms.main.TextStyleChangerMain
                   ' Reads a private Boolean field of TextStyleChanger by name, which holds the
                   ' pressed state of each style button.
                   Dim Pressed = Function(Name As String) CBool(GetType(TextStyleChanger).GetField(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Styles))

                   UI.Raise(Styles.pctBold, "OnClick", EventArgs.Empty)
                   UI.Raise(Styles.pctItalic, "OnClick", EventArgs.Empty)
                   ' Underline is applied through its key string rather than its picture.
                   ConvertKeyStringToFunction("Ctrl + Shift + U")
                   UI.Raise(Styles.pctStrikeout, "OnClick", EventArgs.Empty)
                   Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout, Edited.SelectionFont.Style)
                   ' A second click on italic removes only italic and leaves the other three
                   ' styles.
                   UI.Raise(Styles.pctItalic, "OnClick", EventArgs.Empty)
                   Assert.Equal(FontStyle.Bold Or FontStyle.Underline Or FontStyle.Strikeout, Edited.SelectionFont.Style)

                   Edited.Select(4, 3)
                   ' "def" has no style, so no button stays pressed. Back on "abc", the three
                   ' remaining styles show as pressed and italic does not.
                   Assert.False(Pressed("Bold") Or Pressed("Underline") Or Pressed("Strikeout"))
                   Edited.Select(0, 3)
                   Assert.True(Pressed("Bold") And Pressed("Underline") And Pressed("Strikeout"))
                   Assert.False(Pressed("Italic"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AlignmentButtonsSetTheSelectionsAlignment()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abc", 0, 1)
                   Dim Align As TextAlignChanger = Forms.main.TextAlignChangerMain
                   ' Each alignment picture sets SelectionAlignment directly, including the return
                   ' to Left.
                   UI.Raise(Align.pctRight, "OnClick", EventArgs.Empty)
                   Assert.Equal(HorizontalAlignment.Right, Edited.SelectionAlignment)
                   UI.Raise(Align.pctCenter, "OnClick", EventArgs.Empty)
                   Assert.Equal(HorizontalAlignment.Center, Edited.SelectionAlignment)
                   UI.Raise(Align.pctLeft, "OnClick", EventArgs.Empty)
                   Assert.Equal(HorizontalAlignment.Left, Edited.SelectionAlignment)
               End Sub)
    End Sub

    <Fact>
    Public Sub ColorDialogsColourTheSelection()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abc", 0, 2)
                   UI.AnswerDialog(Of ColorDialog)(Sub(Dialog) Dialog.Color = Color.FromArgb(200, 10, 20))
                   Forms.main.ColorToolStripMenuItem.PerformClick()
                   ' Colours are compared by ToArgb, because Color equality also compares names
                   ' and a FromArgb colour does not carry one.
                   Assert.Equal(Color.FromArgb(200, 10, 20).ToArgb, Edited.SelectionColor.ToArgb)
                   UI.AnswerDialog(Of ColorDialog)(Sub(Dialog) Dialog.Color = Color.FromArgb(250, 250, 0))
                   Forms.main.BackColorToolStripMenuItem.PerformClick()
                   Assert.Equal(Color.FromArgb(250, 250, 0).ToArgb, Edited.SelectionBackColor.ToArgb)
               End Sub)
    End Sub

    <Fact>
    Public Sub FontDialogSetsTheSelectionsOrTheWholeFont()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abc def", 0, 3)
                   Dim Family As String = OtherFamilies()(0)
                   UI.AnswerDialog(Of FontDialog)(Sub(Dialog) Dialog.Font = New Font(Family, 16))
                   Forms.main.FontToolStripMenuItem.PerformClick()
                   ' With text selected, only the selection takes the dialog's font and the box's
                   ' own font stays.
                   Assert.Equal(Family, Edited.SelectionFont.FontFamily.Name)
                   Assert.NotEqual(Family, Edited.Font.FontFamily.Name)

                   ' With an empty selection, the dialog's font goes to the whole box, size 16
                   ' included.
                   Edited.Select(0, 0)
                   UI.AnswerDialog(Of FontDialog)(Sub(Dialog) Dialog.Font = New Font(Family, 16))
                   Forms.main.FontToolStripMenuItem.PerformClick()
                   Assert.Equal(Family, Edited.Font.FontFamily.Name)
                   Assert.Equal(16, Edited.Font.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewItemsChangeTheTextBox()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abc", 0, 1)
                   Dim Window As main = Forms.main
                   Window.RightToLeftToolStripMenuItem.PerformClick()
                   Assert.Equal(RightToLeft.Yes, Edited.RightToLeft)
                   Window.LeftToRightToolStripMenuItem.PerformClick()
                   Assert.Equal(RightToLeft.No, Edited.RightToLeft)

                   ' Word wrap is toggled twice so the box keeps its starting setting.
                   Dim Wrapped As Boolean = Edited.WordWrap
                   Window.WordWrapToolStripMenuItem.PerformClick()
                   Assert.Equal(Not Wrapped, Edited.WordWrap)
                   Window.WordWrapToolStripMenuItem.PerformClick()

                   Window.RulerToolStripMenuItem.PerformClick()
                   Assert.False(Window.VTxt.pnlRuler.Visible)
                   Window.RulerToolStripMenuItem.PerformClick()
                   Assert.True(Window.VTxt.pnlRuler.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ZoomMovesInHalfStepsAndBackToDefault()
        UI.Run(Sub()
                   Dim Edited = UI.Box("abc", 0, 0)
                   Dim Window As main = Forms.main
                   ' Default resets the zoom to 1, and each bigger or smaller step, by menu or
                   ' picture, moves it by 0.5: 1.5, 2.0, 1.5, 1.0. Then one more step gives 1.5,
                   ' and the 100% link brings it back to 1.0.
                   Window.DefaultSizeToolStripMenuItem.PerformClick()
                   Window.BiggerToolStripMenuItem.PerformClick()
                   Assert.Equal(1.5F, Edited.ZoomFactor)
                   UI.Raise(Window.VTxt.pctZoomPlus, "OnClick", EventArgs.Empty)
                   Assert.Equal(2.0F, Edited.ZoomFactor)
                   Window.SmallerToolStripMenuItem.PerformClick()
                   UI.Raise(Window.VTxt.pctZoomMinus, "OnClick", EventArgs.Empty)
                   Assert.Equal(1.0F, Edited.ZoomFactor)
                   Window.BiggerToolStripMenuItem.PerformClick()
                   UI.ClickLink(Window.VTxt.lnkZoom100Percent)
                   Assert.Equal(1.0F, Edited.ZoomFactor)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadModeShowsACopyOfTheText()
        UI.Run(Sub()
                   UI.Box("to be read", 0, 0)
                   Forms.main.ReadModeToolStripMenuItem.PerformClick()
                   ' Trailing whitespace in the reader's text is ignored. Editing the reader
                   ' afterwards leaves the main box unchanged, so the reader holds a copy.
                   Assert.Equal("to be read", Forms.frmReader.ReaderRTF.Text.TrimEnd)
                   Forms.frmReader.ReaderRTF.Text = "changed"
                   Assert.Equal("to be read", Forms.main.VTxt.Box.Text)
                   Forms.frmReader.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TextInformationCountsTheTextAndTheSelection()
        UI.Run(Sub()
                   ' The text is 18 characters: 3 + 1 + 3 + 1 + 5 + 1 + 4. Starting at 4 with
                   ' length 12, the selection is "two", the tab, "three", the line feed and "fo",
                   ' which gives 3 words over 2 lines; the whole text has 4 words on 2 lines.
                   UI.Box("one two" & vbTab & "three" & vbLf & "four", 4, 12)
                   Dim Information = UI.AnswerMessage("OK")
                   Forms.main.VTxt.btnTextInfo.PerformClick()
                   ' Mono's SelectionLength counts a selected line break twice, so that line is left out.
                   Assert.Equal({"Selection start: 4", "Selected words: 3", "Selected lines: 2", "Whole lenght: 18", "Whole words: 4", "Whole lines: 2"},
                                Information().Split({vbCrLf}, StringSplitOptions.None).Where(Function(Line) Not Line.StartsWith("Selection lenght")))
               End Sub)
    End Sub

End Class
