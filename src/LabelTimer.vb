Public Class LabelTimer

    Private Sub lblLabel_Click(sender As System.Object, e As System.EventArgs) Handles lblLabel.Click

    End Sub

    Private Sub lblLabel_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblLabel.TextChanged
        If lblLabel.Text.Length > 0 Then
            ' Restarted, so a new message shows for the whole interval after an earlier one.
            tmrLabel.Stop()
            tmrLabel.Start()
        End If
    End Sub

    Private Sub tmrLabel_Tick(sender As System.Object, e As System.EventArgs) Handles tmrLabel.Tick
        ' Clearing raises TextChanged with empty text, which does not restart the timer.
        lblLabel.Text = ""
        tmrLabel.Stop()
    End Sub
End Class
