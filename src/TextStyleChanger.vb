''' <summary>
''' Toggles bold, italic, underline and strikeout on the selected text of main.VTxt.Box, and keeps
''' four picture-box buttons showing whether each style is on. Each Do method reads the selection's
''' font, flips one style bit, stores the new state in that style's field, swaps the button image
''' and assigns a rebuilt font. The mouse handlers show the hover image while the pointer moves over
''' a button and put back the image matching the field when it leaves, so the fields must stay
''' current. GetStyles reloads all four fields and images from a given rich text control's
''' selection, and the Paint handlers draw each button's letter through DrawCustomText.
''' </summary>
Public Class TextStyleChanger
    ''' <summary>
    ''' These four flags hold the state each button shows once the mouse leaves it; only the Do
    ''' methods and GetStyles change them.
    ''' </summary>
    Private Bold As Boolean
    Private Italic As Boolean
    Private Strikeout As Boolean
    Private Underline As Boolean

    Public Sub DoBold()
        Dim curfont As Font = main.VTxt.Box.SelectionFont
        Dim newFontStyle As FontStyle
        ' A selection over several fonts has no SelectionFont and is left as it is.
        If curfont Is Nothing Then Exit Sub

        ' The toggle is decided from the selection's actual font, not from the Bold field, so a
        ' stale field cannot make the click go the wrong way.
        If main.VTxt.Box.SelectionFont.Bold = True Then
            ' FontStyle is a flag enum (Bold 1, Italic 2, Underline 4, Strikeout 8), and
            ' subtracting is only correct because this branch knows the bit is set: Bold+Italic is
            ' 3, and 3 - 1 gives 2, Italic alone.
            newFontStyle = curfont.Style - FontStyle.Bold
            Bold = False
            pctBold.Image = My.Resources.toolboxLeft
        Else
            ' Adding works because the bit is known to be clear here: Italic (2) + Bold (1) gives
            ' 3, keeping italic and adding bold.
            newFontStyle = curfont.Style + FontStyle.Bold
            Bold = True
            pctBold.Image = My.Resources.toolboxLeftOver
        End If
        ' A Font cannot be changed in place, so a new one keeps the family and size and takes only
        ' the new style; the whole selection receives this single font.
        main.VTxt.Box.SelectionFont = New Font(curfont.FontFamily, curfont.Size, newFontStyle)
    End Sub
    Public Sub DoItalic()
        Dim curfont As Font = main.VTxt.Box.SelectionFont
        Dim newFontStyle As FontStyle
        If curfont Is Nothing Then Exit Sub

        If main.VTxt.Box.SelectionFont.Italic = True Then
            newFontStyle = curfont.Style - FontStyle.Italic
            Italic = False
            ' Italic and underline both use the center button images, while bold uses the left
            ' ones and strikeout the right ones.
            pctItalic.Image = My.Resources.toolboxCenter
        Else
            newFontStyle = curfont.Style + FontStyle.Italic
            Italic = True
            pctItalic.Image = My.Resources.toolboxCenterOver
        End If
        main.VTxt.Box.SelectionFont = New Font(curfont.FontFamily, curfont.Size, newFontStyle)
    End Sub
    Public Sub DoUnderline()
        Dim curfont As Font = main.VTxt.Box.SelectionFont
        Dim newFontStyle As FontStyle
        If curfont Is Nothing Then Exit Sub

        If main.VTxt.Box.SelectionFont.Underline = True Then
            newFontStyle = curfont.Style - FontStyle.Underline
            Underline = False
            pctUnderline.Image = My.Resources.toolboxCenter
        Else
            newFontStyle = curfont.Style + FontStyle.Underline
            Underline = True
            pctUnderline.Image = My.Resources.toolboxCenterOver
        End If
        main.VTxt.Box.SelectionFont = New Font(curfont.FontFamily, curfont.Size, newFontStyle)
    End Sub
    Public Sub DoStrikeout()
        Dim curfont As Font = main.VTxt.Box.SelectionFont
        Dim newFontStyle As FontStyle
        If curfont Is Nothing Then Exit Sub

        ' Same pattern as DoBold: the current selection decides the direction, and the field and
        ' image follow it.
        If main.VTxt.Box.SelectionFont.Strikeout = True Then
            newFontStyle = curfont.Style - FontStyle.Strikeout
            Strikeout = False
            pctStrikeout.Image = My.Resources.toolboxRight
        Else
            newFontStyle = curfont.Style + FontStyle.Strikeout
            Strikeout = True
            pctStrikeout.Image = My.Resources.toolboxRightOver
        End If
        main.VTxt.Box.SelectionFont = New Font(curfont.FontFamily, curfont.Size, newFontStyle)
    End Sub

    Private Sub pctBold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBold.Click
        DoBold()
    End Sub
    ''' <summary>
    ''' MouseMove has put up the hover image, so on leave the image is chosen again from the field
    ''' to show whether bold is on.
    ''' </summary>
    Private Sub pctBold_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBold.MouseLeave
        If Bold = False Then
            pctBold.Image = My.Resources.toolboxLeft
        Else
            pctBold.Image = My.Resources.toolboxLeftOver
        End If
    End Sub
    ''' <summary>
    ''' Runs on every mouse move and shows the hover image whatever the current state is.
    ''' </summary>
    Private Sub pctBold_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctBold.MouseMove
        pctBold.Image = My.Resources.toolboxLeftOver
    End Sub

    Private Sub pctItalic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctItalic.Click
        DoItalic()
    End Sub
    Private Sub pctItalic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctItalic.MouseLeave
        If Italic = False Then
            pctItalic.Image = My.Resources.toolboxCenter
        Else
            pctItalic.Image = My.Resources.toolboxCenterOver
        End If
    End Sub
    Private Sub pctItalic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctItalic.MouseMove
        pctItalic.Image = My.Resources.toolboxCenterOver
    End Sub

    Private Sub pctUnderline_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctUnderline.Click
        DoUnderline()
    End Sub
    Private Sub pctUnderline_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctUnderline.MouseLeave
        If Underline = False Then
            pctUnderline.Image = My.Resources.toolboxCenter
        Else
            pctUnderline.Image = My.Resources.toolboxCenterOver
        End If
    End Sub
    Private Sub pctUnderline_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctUnderline.MouseMove
        pctUnderline.Image = My.Resources.toolboxCenterOver
    End Sub

    Private Sub pctStrikeout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctStrikeout.Click
        DoStrikeout()
    End Sub
    Private Sub pctStrikeout_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctStrikeout.MouseLeave
        If Strikeout = False Then
            pctStrikeout.Image = My.Resources.toolboxRight
        Else
            pctStrikeout.Image = My.Resources.toolboxRightOver
        End If
    End Sub
    Private Sub pctStrikeout_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctStrikeout.MouseMove
        pctStrikeout.Image = My.Resources.toolboxRightOver
    End Sub

    Private Sub pctBold_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctBold.Paint
        ' The Using block disposes the font once the letter is drawn; the x offsets differ per
        ' letter to place each glyph in its button.
        Using TextFont As New Font("Segoe UI", 8, FontStyle.Bold)
            DrawCustomText("B", e.Graphics, New Point(8, 5), TextFont, Brushes.DimGray, Brushes.AliceBlue)
        End Using
    End Sub
    Private Sub pctItalic_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctItalic.Paint
        Using TextFont As New Font("Segoe UI", 8, FontStyle.Italic)
            DrawCustomText("I", e.Graphics, New Point(9, 5), TextFont, Brushes.DimGray, Brushes.AliceBlue)
        End Using
    End Sub
    Private Sub pctUnderline_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctUnderline.Paint
        Using TextFont As New Font("Segoe UI", 8, FontStyle.Underline)
            DrawCustomText("U", e.Graphics, New Point(6, 5), TextFont, Brushes.DimGray, Brushes.AliceBlue)
        End Using
    End Sub
    Private Sub pctStrikeout_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctStrikeout.Paint
        Using TextFont As New Font("Segoe UI", 8, FontStyle.Strikeout)
            DrawCustomText("S", e.Graphics, New Point(7, 5), TextFont, Brushes.DimGray, Brushes.AliceBlue)
        End Using
    End Sub

    ''' <summary>
    ''' Reads the given control's selection rather than main.VTxt.Box, so callers choose which box
    ''' the buttons reflect.
    ''' </summary>
    Public Sub GetStyles(ByRef RtfControl As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl)
        ' With On Error Resume Next, any failing statement is skipped and the next one runs, so a
        ' failure partway can leave some flags or images not updated.
        On Error Resume Next
        ' A selection over several fonts has no SelectionFont; the flags and images stay.
        If RtfControl.SelectionFont Is Nothing Then Exit Sub
        ' ToString on the flag enum joins the set names, e.g. Bold with Underline gives "Bold,
        ' Underline" and no style gives "Regular"; lowercasing makes the Contains checks below
        ' match.
        Dim theStyles As String = RtfControl.SelectionFont.Style.ToString
        theStyles = theStyles.ToLower

        If theStyles.Contains("regular") Then
            Bold = False
            Italic = False
        End If
        ' Each of the four flags is set from whether its name appears, so "bold, underline" sets
        ' Bold and Underline to True and Italic and Strikeout to False.
        If theStyles.Contains("bold") Then
            Bold = True
        ElseIf Not theStyles.Contains("bold") Then
            Bold = False
        End If
        If theStyles.Contains("italic") Then
            Italic = True
        ElseIf Not theStyles.Contains("italic") Then
            Italic = False
        End If
        If theStyles.Contains("underline") Then
            Underline = True
        ElseIf Not theStyles.Contains("underline") Then
            Underline = False
        End If
        If theStyles.Contains("strikeout") Then
            Strikeout = True
        ElseIf Not theStyles.Contains("strikeout") Then
            Strikeout = False
        End If

        ' Images are matched to the fields with the same left, center and right pairing the Do
        ' methods use, so all four buttons show the selection's styles.
        If Bold = False Then
            pctBold.Image = My.Resources.toolboxLeft
        Else
            pctBold.Image = My.Resources.toolboxLeftOver
        End If
        If Italic = False Then
            pctItalic.Image = My.Resources.toolboxCenter
        Else
            pctItalic.Image = My.Resources.toolboxCenterOver
        End If
        If Underline = False Then
            pctUnderline.Image = My.Resources.toolboxCenter
        Else
            pctUnderline.Image = My.Resources.toolboxCenterOver
        End If
        If Strikeout = False Then
            pctStrikeout.Image = My.Resources.toolboxRight
        Else
            pctStrikeout.Image = My.Resources.toolboxRightOver
        End If
    End Sub
End Class
