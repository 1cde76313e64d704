''' <summary>
''' Hosts a rich text box named Box and the status, ruler and zoom controls around it, keeping them
''' in step with the caret and the text. Selection changes feed the line/char/selection label, the
''' font controls, the style list and the ruler's indent marker. DrawRuler and a ruler click share
''' the Indent field, which converts between Box.SelectionIndent and ruler pixels by adding or
''' removing 1 plus pnlLineLeft.Width. An optional vertical width line is drawn straight onto Box at
''' WidthSizePX on each resize and each tmrLine tick. A text-info dialog counts characters, words
''' and lines for the whole text and for the selection.
''' </summary>
Public Class vText

    ''' <summary>
    ''' Starts False; until something sets it True, edits in Box do not set TexterM.TextChanged.
    ''' </summary>
    Public EnableTextChangeBoolean As Boolean = False

    ''' <summary>
    ''' X position, in Box client pixels, of the width line; a value of 0 suppresses drawing it.
    ''' </summary>
    Public WidthSizePX As Integer = 21
    Public ShowWidthLine As Boolean = False

    ''' <summary>
    ''' Indent marker position in ruler pixels; written by selection changes and ruler clicks, read
    ''' by DrawRuler to place pctIndent.
    ''' </summary>
    Private Indent As Integer

    ' EVENTS
    Private Sub Box_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles Box.LinkClicked
        On Error Resume Next

        Process.Start(e.LinkText)

    End Sub
    Private Sub Box_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Box.MouseUp
        On Error Resume Next

        ' Erase mode is one-shot: the mouse-up that ends a selection applies main.EraseSel, clears
        ' the mode and restores the toolbox image.
        If main.EraseSelected = True Then
            main.EraseSel()
            main.EraseSelected = False
            main.TextClipboardEditMain.pctErase.BackgroundImage = My.Resources.toolboxRight
        End If
    End Sub
    Private Sub Box_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Box.Resize
        On Error Resume Next

        ' Lines drawn through CreateGraphics are wiped whenever Box repaints, so this is repeated
        ' on resize and by tmrLine.
        If ShowWidthLine = True And WidthSizePX <> 0 Then
            Dim gr As Graphics = Box.CreateGraphics
            gr.DrawLine(Pens.LightSlateGray, New Point(WidthSizePX, 0), New Point(WidthSizePX, Box.Height))
            gr.Dispose()
        End If
    End Sub
    Private Sub Box_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box.SelectionChanged
        On Error Resume Next

        If Indent <> Box.SelectionIndent Then
            ' Maps the selection indent into ruler pixels, the inverse of the ruler click; with
            ' pnlLineLeft 20 px and indent 30, Indent becomes 51.
            Indent = Box.SelectionIndent + 1 + pnlLineLeft.Width
            DrawRuler(Santimeter)
        End If

        ' Line and character are shown 1-based, while Sel is the raw selection length.
        lblCharInfo.Text = "Ln " & Box.GetLineFromCharIndex(Box.SelectionStart) + 1 & _
        "     Ch " & Box.SelectionStart + 1 & "     Sel " & Box.SelectionLength

        ' EnableFontChange stays False while the font controls and the style list are loaded from
        ' the selection, and returns to True only after both are done.
        EnableFontChange = False
        GetFontParamsToControls()

        main.TextStyleChangerMain.GetStyles(Box)

        EnableFontChange = True
    End Sub
    Private Sub Box_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Box.TextChanged
        ' Marks the document as modified only while tracking is enabled; the font controls refresh
        ' on every change either way.
        If EnableTextChangeBoolean = True Then TexterM.TextChanged = True
        GetFontParamsToControls()
    End Sub

    ' FORM
    Private Sub DrawRuler(ByVal SmInPixels As Integer)
        On Error Resume Next

        Dim gr As Graphics = pnlRuler.CreateGraphics
        ' The whole ruler is cleared and redrawn on every call, so nothing from an earlier indent
        ' position remains.
        gr.Clear(pnlRuler.BackColor)

        ' Pen
        Dim pn As New Pen(Color.FromArgb(140, 165, 254), 1)
        ' Text
        Dim Str As String = Nothing
        Dim fnt As New Font("Segoe UI", 8)
        ' Position Lines
        Dim PoBig, PoSmall As Point

        ' Draw Numbers
        Dim x, z As Integer
        ' Numbers start at 0 at pnlLineLeft.Width and step by SmInPixels; with 38 px and a 20 px
        ' left panel, "00" sits at 20 and "01" at 58. Values up to 9 are zero-padded, and each
        ' label is drawn twice, one pixel apart, to give a shadow.
        For z = 0 + pnlLineLeft.Width To pnlRuler.Width + pnlLineLeft.Width Step SmInPixels
            Str = x
            If x <= 9 Then Str = "0" & x
            gr.DrawString(Str, fnt, Brushes.LightCyan, New Point(z - 8, 2))
            gr.DrawString(Str, fnt, Brushes.DarkSlateBlue, New Point(z - 9, 1))
            x += 1
        Next z

        ' Draw Lines
        Dim w As Integer
        ' Ticks fall halfway between numbers, e.g. at 39 for the values above, running from a
        ' quarter of the ruler height to three pixels below its middle.
        For w = (0 + SmInPixels / 2 + pnlLineLeft.Width) To pnlRuler.Width + (SmInPixels / 2 + pnlLineLeft.Width) Step SmInPixels
            ' WRITE
            PoSmall = New Point(w - 1, pnlRuler.Height / 4)
            PoBig = New Point(w - 1, pnlRuler.Height / 2 + 3)
            gr.DrawLine(pn, PoSmall, PoBig)
        Next w
        fnt.Dispose()
        pn.Dispose()
        gr.Dispose()

        ' The marker image is 9 px wide, so subtracting 4 centres it on Indent.
        pctIndent.Left = Indent - 4
    End Sub
    Private Sub pnlRuler_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlRuler.MouseClick
        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' A click at e.X 51 with a 20 px left panel gives SelectionIndent 30, the reverse of
            ' the selection-change mapping.
            Box.SelectionIndent = e.X - 1 - pnlLineLeft.Width
            Indent = e.X
            DrawRuler(Santimeter)
        End If
    End Sub
    Private Sub pnlRuler_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlRuler.Paint
        ' Repainting the panel always rebuilds the ruler from Indent and Santimeter.
        DrawRuler(Santimeter)
    End Sub
    Private Sub vText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        DrawRuler(Santimeter)

        ' Box uses the context menu owned by main rather than one of its own.
        Box.ContextMenuStrip = main.textContext

        GetFontParamsToControls()
    End Sub

    ' TIMER
    Private Sub tmrKeyboardCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrKeyboardCheck.Tick
        ' The label reads "NUM", "CAP", "NUM | CAP", or stays empty when neither lock is on.
        Dim Keys As String = ""

        If My.Computer.Keyboard.NumLock = True Then
            Keys = "NUM"
        End If
        If My.Computer.Keyboard.CapsLock = True Then
            Keys = Keys & "CAP"
        End If
        If Keys = "NUMCAP" Then
            Keys = "NUM | CAP"
        End If

        lblKeyboard.Text = Keys
    End Sub

    Private Sub pctZoomPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctZoomPlus.Click
        On Error Resume Next

        ' Each click changes zoom by 0.5; errors from the setter are swallowed by On Error Resume
        ' Next.
        Box.ZoomFactor += 0.5
    End Sub
    Private Sub pctZoomPlus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomPlus.MouseDown
        ' The zoom buttons swap between normal, hover ("On") and pressed ("Down") images;
        ' releasing returns to the hover image.
        pctZoomPlus.Image = My.Resources.btnPlusDown
    End Sub
    Private Sub pctZoomPlus_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctZoomPlus.MouseLeave
        pctZoomPlus.Image = My.Resources.btnPlus
    End Sub
    Private Sub pctZoomPlus_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomPlus.MouseMove
        pctZoomPlus.Image = My.Resources.btnPlusOn
    End Sub
    Private Sub pctZoomPlus_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomPlus.MouseUp
        pctZoomPlus.Image = My.Resources.btnPlusOn
    End Sub

    Private Sub pctZoomMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctZoomMinus.Click
        On Error Resume Next

        Box.ZoomFactor -= 0.5
    End Sub
    Private Sub pctZoomMinus_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomMinus.MouseDown
        pctZoomMinus.Image = My.Resources.btnMinusDown
    End Sub
    Private Sub pctZoomMinus_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pctZoomMinus.MouseLeave
        pctZoomMinus.Image = My.Resources.btnMinus
    End Sub
    Private Sub pctZoomMinus_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomMinus.MouseMove
        pctZoomMinus.Image = My.Resources.btnMinusOn
    End Sub
    Private Sub pctZoomMinus_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomMinus.MouseUp
        pctZoomMinus.Image = My.Resources.btnMinusOn
    End Sub
    Private Sub lnkZoom100Percent_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkZoom100Percent.LinkClicked
        ' Resets zoom to 100%.
        Box.ZoomFactor = 1
    End Sub


    Private Sub btnSelectSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectSize.Click
        frmWidthLine.ShowDialog()
    End Sub
    Private Sub tmrLine_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLine.Tick
        On Error Resume Next

        ' Same drawing as Box_Resize, repeated on each tick so the line reappears after Box
        ' repaints.
        If ShowWidthLine = True And WidthSizePX <> 0 Then
            Dim gr As Graphics = Box.CreateGraphics
            gr.DrawLine(Pens.LightSlateGray, New Point(WidthSizePX, 0), New Point(WidthSizePX, Box.Height))
            gr.Dispose()
        End If
    End Sub

    Private Sub btnReadMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadMode.Click
        frmReader.Show()
    End Sub
    Private Sub btnTextInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextInfo.Click
        On Error Resume Next

        Dim WordCount As Integer = 0
        Dim SelectedCharCount As Integer = 0
        Dim SelectedWordCount As Integer = 0
        Dim LineCount As Integer = 0
        Dim CharCount As Integer = 0
        Dim StartChar As Integer = 0
        Dim SelectedLineCount As Integer = 0

        ' Adjusting text
        Dim Words As Array = Split(Box.Text.Replace(vbLf, " ").Replace(vbTab, " "))
        Dim Word As String
        ' Split with no delimiter splits on single spaces, so line breaks and tabs are made spaces
        ' first; runs of spaces give empty items, which are skipped.
        For Each Word In Words
            If Word.Length > 0 Then WordCount += 1
        Next

        ' Adjusting selected text
        Dim SelectedWords As Array = Split(Box.SelectedText.Replace(vbLf, " ").Replace(vbTab, " "))
        Dim SelectedWord As String
        For Each SelectedWord In SelectedWords
            If SelectedWord.Length > 0 Then SelectedWordCount += 1
        Next

        ' Other
        CharCount = Box.TextLength
        SelectedCharCount = Box.SelectionLength
        ' Counts entries in Box.Lines, so an empty text gives 0.
        LineCount = Box.Lines.Length
        SelectedLineCount = Box.GetLineFromCharIndex(Box.SelectionStart + Box.SelectionLength) - Box.GetLineFromCharIndex(Box.SelectionStart) + 1

        ' Selection start
        StartChar = Box.SelectionStart

        ' Infolist
        Dim str As String = ""
        str &= "Selection start: " & StartChar & vbNewLine
        str &= "Selection lenght: " & SelectedCharCount & vbNewLine
        str &= "Selected words: " & SelectedWordCount & vbNewLine
        str &= "Selected lines: " & SelectedLineCount & vbNewLine
        str &= "Whole lenght: " & CharCount & vbNewLine
        str &= "Whole words: " & WordCount & vbNewLine
        str &= "Whole lines: " & LineCount

        MsgBox(str, , "Text Information")
    End Sub
End Class
