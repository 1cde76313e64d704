''' <summary>
''' Gives the user a panel of links that act on the editor box reached through main.VTxt.Box, either
''' by changing it directly or by opening the frmFind, frmInsert and frmFile forms. Every handler
''' except the image link uses On Error Resume Next, so a failing step is skipped silently and the
''' next one still runs.
''' </summary>
Public Class Toolbox

    Private Sub lnkFind_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFind.LinkClicked
        On Error Resume Next
        ' The Find flag is set before Show. The replace link reuses this same form with the flag
        ' set to False.
        frmFind.Find = True
        frmFind.Show()
    End Sub
    Private Sub lnkDate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDate.LinkClicked
        On Error Resume Next
        ' DateString gives the current system date as text. Assigning it to SelectedText replaces
        ' any selection, or inserts at the caret when nothing is selected.
        main.VTxt.Box.SelectedText = DateString
    End Sub
    Private Sub lnkRuler_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRuler.LinkClicked
        On Error Resume Next
        main.VTxt.pnlRuler.Visible = Not main.VTxt.pnlRuler.Visible
        ' Focus goes back to the box after the ruler is toggled, so typing continues there.
        main.VTxt.Box.Select()
    End Sub
    Private Sub lnkReplace_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkReplace.LinkClicked
        On Error Resume Next
        frmFind.Find = False
        frmFind.Show()
    End Sub
    Private Sub lnkWordWrap_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWordWrap.LinkClicked
        On Error Resume Next
        main.VTxt.Box.WordWrap = Not main.VTxt.Box.WordWrap
    End Sub
    Private Sub lnkImage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkImage.LinkClicked
        Try
            ' The image is loaded from the file, put on the clipboard and then pasted into the
            ' box, which replaces whatever the clipboard held. The filter accepts any file; a
            ' non-image makes Image.FromFile throw, and the message is shown.
            Dim opd As New OpenFileDialog
            opd.Filter = "All Image FIles |*.*"
            If opd.ShowDialog = Windows.Forms.DialogResult.OK Then
                My.Computer.Clipboard.SetImage(Image.FromFile(opd.FileName))
                main.VTxt.Box.Paste()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub lnkColor_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkColor.LinkClicked
        On Error Resume Next
        Dim dlg As New ColorDialog
        dlg.AllowFullOpen = True
        dlg.AnyColor = True

        dlg.FullOpen = False

        ' The dialog opens on the selection's current color. Cancelling leaves the box unchanged.
        dlg.Color = main.VTxt.Box.SelectionColor
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            main.VTxt.Box.SelectionColor = dlg.Color

        End If

    End Sub
    Private Sub lnkPrint_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPrint.LinkClicked
        On Error Resume Next
        ' Printing runs only when the print dialog returns OK.
        If frmFile.PrintDialogV.ShowDialog = Windows.Forms.DialogResult.OK Then frmFile.PrintDocumentV.Print()
    End Sub
    Private Sub lnkSelectAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSelectAll.LinkClicked
        On Error Resume Next
        main.VTxt.Box.SelectAll()
    End Sub
    Private Sub lnkSymbol_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSymbol.LinkClicked
        On Error Resume Next
        ' The symbol tab is chosen before Show, so the form opens on it.
        frmInsert.tcInsert.SelectedTab = frmInsert.tcInsert.TabPages("tpInsSymbol")
        frmInsert.Show()
    End Sub
    Private Sub Toolbox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Width = 0
    End Sub

    Private Sub lnkBullet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBullet.LinkClicked
        On Error Resume Next
        ' Flips the bullet state of the current selection.
        main.VTxt.Box.SelectionBullet = Not main.VTxt.Box.SelectionBullet
    End Sub

End Class
