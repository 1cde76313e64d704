''' <summary>
''' Four picture boxes form a clipboard toolbar: Cut, Copy and Paste call the matching method on
''' Main.VTxt.Box, while Erase toggles the shared Main.EraseSelected flag. Each button shows its
''' "Over" image while the mouse moves over it and restores its plain image on leaving.
''' </summary>
Public Class TextClipboardEdit

    Private Sub pctCut_Click(sender As Object, e As EventArgs) Handles pctCut.Click
        Main.VTxt.Box.Cut()
    End Sub

    Private Sub pctCut_MouseLeave(sender As Object, e As System.EventArgs) Handles pctCut.MouseLeave
        ' Cut uses the left-edge images, Copy and Paste the center ones and Erase the right ones,
        ' so the buttons read as one strip.
        pctCut.BackgroundImage = My.Resources.toolboxLeft
    End Sub

    Private Sub pctCut_MouseMove(sender As Object, e As MouseEventArgs) Handles pctCut.MouseMove
        pctCut.BackgroundImage = My.Resources.toolboxLeftOver
    End Sub

    Private Sub pctCopy_Click(sender As Object, e As EventArgs) Handles pctCopy.Click
        Main.VTxt.Box.Copy()
    End Sub

    Private Sub pctCopy_MouseLeave(sender As Object, e As EventArgs) Handles pctCopy.MouseLeave
        pctCopy.BackgroundImage = My.Resources.toolboxCenter
    End Sub

    Private Sub pctCopy_MouseMove(sender As Object, e As MouseEventArgs) Handles pctCopy.MouseMove
        pctCopy.BackgroundImage = My.Resources.toolboxCenterOver
    End Sub

    Private Sub pctPaste_Click(sender As Object, e As EventArgs) Handles pctPaste.Click
        Main.VTxt.Box.Paste()
    End Sub

    Private Sub pctPaste_MouseLeave(sender As Object, e As EventArgs) Handles pctPaste.MouseLeave
        pctPaste.BackgroundImage = My.Resources.toolboxCenter
    End Sub

    Private Sub pctPaste_MouseMove(sender As Object, e As MouseEventArgs) Handles pctPaste.MouseMove
        pctPaste.BackgroundImage = My.Resources.toolboxCenterOver
    End Sub

    Private Sub pctErase_Click(sender As Object, e As EventArgs) Handles pctErase.Click
        ' Each click flips the flag, so two clicks return it to its starting value.
        If Main.EraseSelected = True Then
            Main.EraseSelected = False
        Else
            Main.EraseSelected = True
        End If
    End Sub

    Private Sub pctErase_MouseLeave(sender As Object, e As EventArgs) Handles pctErase.MouseLeave
        ' Leaving keeps the highlighted image while EraseSelected is True, so the button shows
        ' that the erase mode is on.
        If Main.EraseSelected = True Then
            pctErase.BackgroundImage = My.Resources.toolboxRightOver
        Else
            pctErase.BackgroundImage = My.Resources.toolboxRight
        End If
    End Sub

    Private Sub pctErase_MouseMove(sender As Object, e As MouseEventArgs) Handles pctErase.MouseMove
        pctErase.BackgroundImage = My.Resources.toolboxRightOver
    End Sub

    Private Sub tmrCheck_Tick(sender As Object, e As EventArgs) Handles tmrCheck.Tick

    End Sub

End Class
