''' <summary>
''' Edits the text file at KeysPath: loading fills the box from it, OK overwrites it with the box
''' text, and Cancel closes without saving.
''' </summary>
Public Class frmKeys

    Private Sub frmKeys_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            txtKeys.Text = My.Computer.FileSystem.ReadAllText(KeysPath)
            txtKeys.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Try
            ' False overwrites rather than appends; if the write fails, the error is shown and the
            ' form stays open.
            My.Computer.FileSystem.WriteAllText(KeysPath, txtKeys.Text, False)
            Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
