''' <summary>
''' A reading window that shows a copy of the RTF text held by main.VTxt.Box. It lets the user
''' change the font of the selected text, the box's back and text colours, and its zoom. The font
''' link label mirrors the font at the caret: it is set on load, after the font dialog, and on each
''' selection change. Clicked links in the text are opened only when they parse as absolute URIs
''' with a web, mail or news scheme. The remaining handlers swap button images on mouse events and
''' close the form.
''' </summary>
Public Class frmReader
    Private Sub frmReader_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing line is skipped and the rest still runs, so a null
        ' SelectionFont only leaves the label as it was.
        On Error Resume Next

        Me.ReaderRTF.Rtf = main.VTxt.Box.Rtf
        ' Selecting the box places focus and caret there, so SelectionFont reports the font at the
        ' caret for the label to copy.
        Me.ReaderRTF.Select()
        Me.lnkFont.Font = Me.ReaderRTF.SelectionFont
        Me.lnkFont.Text = ReaderRTF.SelectionFont.FontFamily.Name

    End Sub
    Private Sub lnkFont_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFont.LinkClicked
        On Error Resume Next
        Dim FontD As New FontDialog

        ' Seeds the dialog with the current selection font so it opens on what is already applied.
        FontD.Font = ReaderRTF.SelectionFont

        If FontD.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If

        ' Changes only the selected text, not the whole document, while the label takes the chosen
        ' font to preview it.
        ReaderRTF.SelectionFont = FontD.Font
        Me.lnkFont.Font = FontD.Font
        Me.lnkFont.Text = FontD.Font.FontFamily.Name
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnClose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseDown
        Me.btnClose.BackgroundImage = My.Resources.RaederToolBoxBackDown
    End Sub

    Private Sub btnClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        ' Clearing the image on leave lets MouseMove set the hover image again when the pointer
        ' re-enters.
        Me.btnClose.BackgroundImage = Nothing
    End Sub

    Private Sub btnClose_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseMove
        Me.btnClose.BackgroundImage = My.Resources.RaederToolBoxBackOn
    End Sub

    Private Sub btnClose_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseUp
        Me.btnClose.BackgroundImage = My.Resources.RaederToolBoxBackDown
    End Sub

    Private Sub ReaderRTF_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles ReaderRTF.LinkClicked
        On Error Resume Next
        Dim LinkUri As Uri = Nothing
        If Not Uri.TryCreate(e.LinkText, UriKind.Absolute, LinkUri) Then Exit Sub
        If Not IsWebOrMailScheme(LinkUri.Scheme) Then Exit Sub
        ' Hands the normalised absolute form to the shell, which opens it with whatever handler is
        ' registered for the scheme.
        Process.Start(LinkUri.AbsoluteUri)
    End Sub

    Private Shared Function IsWebOrMailScheme(ByVal scheme As String) As Boolean
        Return scheme = Uri.UriSchemeHttp OrElse scheme = Uri.UriSchemeHttps OrElse _
            scheme = Uri.UriSchemeFtp OrElse scheme = Uri.UriSchemeMailto OrElse _
            scheme = Uri.UriSchemeNews OrElse scheme = Uri.UriSchemeNntp
    End Function

    Private Sub btnBackColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBackColor.Click
        On Error Resume Next

        Dim ColorD As New ColorDialog
        ColorD.Color = ReaderRTF.BackColor

        If ColorD.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        ReaderRTF.BackColor = ColorD.Color
    End Sub

    Private Sub btnTextColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTextColor.Click
        On Error Resume Next

        Dim ColorD As New ColorDialog
        ColorD.Color = ReaderRTF.ForeColor

        If ColorD.ShowDialog = DialogResult.Cancel Then
            Exit Sub
        End If

        ReaderRTF.ForeColor = ColorD.Color
    End Sub

    Private Sub ReaderRTF_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReaderRTF.SelectionChanged
        ' SelectionFont is Nothing when the selection spans more than one font, so the label keeps
        ' its last value instead of failing.
        If Me.ReaderRTF.SelectionFont Is Nothing Then Exit Sub
        Me.lnkFont.Font = Me.ReaderRTF.SelectionFont
        Me.lnkFont.Text = ReaderRTF.SelectionFont.FontFamily.Name
    End Sub

    Private Sub pctZoomPlus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctZoomPlus.Click
        On Error Resume Next
        ' Each click adds 0.2, for example from 1.0 to 1.2, and any error raised by the setter is
        ' skipped by the handler above.
        Me.ReaderRTF.ZoomFactor += 0.2
    End Sub

    Private Sub pctZoomMinus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctZoomMinus.Click
        On Error Resume Next
        Me.ReaderRTF.ZoomFactor -= 0.2
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next

        ' Resets to 1, the unscaled size, undoing any number of zoom steps.
        Me.ReaderRTF.ZoomFactor = 1
    End Sub

    Private Sub pctZoomMinus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomMinus.MouseDown
        Me.pctZoomMinus.Image = My.Resources.btnMinusDown
    End Sub

    Private Sub pctZoomMinus_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctZoomMinus.MouseLeave
        Me.pctZoomMinus.Image = My.Resources.btnMinus
    End Sub

    Private Sub pctZoomMinus_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomMinus.MouseMove
        Me.pctZoomMinus.Image = My.Resources.btnMinusOn
    End Sub

    ''' <summary>
    ''' Returns to the hover image rather than the plain one because the pointer is still over the
    ''' button, and MouseLeave restores the plain image.
    ''' </summary>
    Private Sub pctZoomMinus_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomMinus.MouseUp
        Me.pctZoomMinus.Image = My.Resources.btnMinusOn
    End Sub

    Private Sub pctZoomPlus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomPlus.MouseDown
        Me.pctZoomPlus.Image = My.Resources.btnPlusDown
    End Sub

    Private Sub pctZoomPlus_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctZoomPlus.MouseLeave
        Me.pctZoomPlus.Image = My.Resources.btnPlus
    End Sub

    Private Sub pctZoomPlus_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomPlus.MouseMove
        Me.pctZoomPlus.Image = My.Resources.btnPlusOn
    End Sub

    Private Sub pctZoomPlus_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctZoomPlus.MouseUp
        Me.pctZoomPlus.Image = My.Resources.btnPlusOn
    End Sub
End Class
