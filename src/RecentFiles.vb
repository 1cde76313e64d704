''' <summary>
''' Double-clicking a listed path opens it through TexterM.OpenText and closes frmFile if the file
''' exists; otherwise a warning box reports a broken shortcut.
''' </summary>
Public Class RecentFiles

    Private Sub lstRecent_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lstRecent.MouseDoubleClick
        On Error Resume Next
        If My.Computer.FileSystem.FileExists(lstRecent.SelectedItem) Then
            TexterM.OpenText(lstRecent.SelectedItem())
            frmFile.Close()
        Else
            MsgBox("Cannon open the file. Broken shortcut.", MsgBoxStyle.Exclamation)
        End If
    End Sub
End Class
