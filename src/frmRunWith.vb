''' <summary>
''' Opens the current file, TexterM.FilePath, in an external program that the user types, picks with
''' a file dialog or chooses from preset links. OK is enabled only while a program name is entered,
''' and a successful start closes the dialog. Closing this form by any route also closes frmFile.
''' </summary>
Public Class frmRunWith

    Private Sub txtProgName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProgName.TextChanged
        On Error Resume Next

        ' A String compared with Nothing counts as equal when it is empty, so a blank box disables
        ' OK.
        If txtProgName.Text <> Nothing Then btnOk.Enabled = True Else btnOk.Enabled = False
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Try
            Dim openFileDialog1 As New OpenFileDialog()

            ' Only .exe files are listed; the chosen full path fills the box, which enables OK.
            openFileDialog1.Filter = "Executable Files (*.exe)|*.exe"
            If openFileDialog1.ShowDialog() = DialogResult.OK Then
                txtProgName.Text = openFileDialog1.FileName
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' The file path is wrapped in quotes so that a path with spaces reaches the program as
            ' one argument; if the start fails, the dialog stays open.
            System.Diagnostics.Process.Start(txtProgName.Text, """" & TexterM.FilePath & """")
            Me.Close()
        Catch Ex As Exception
            MsgBox("Error while running the process.", MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next

        Me.Close()
    End Sub

    Private Sub lnkNotepad_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNotepad.LinkClicked
        On Error Resume Next

        ' Each preset puts a bare program name in the box, which also enables OK through the
        ' text-changed handler.
        txtProgName.Text = "notepad.exe"
    End Sub

    Private Sub lnkWordPad_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWordPad.LinkClicked
        On Error Resume Next

        txtProgName.Text = "wordpad.exe"
    End Sub

    Private Sub lnkWord_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWord.LinkClicked
        On Error Resume Next

        txtProgName.Text = "winword.exe"
    End Sub

    Private Sub frmRunWith_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error Resume Next

        ' This runs on every close, whether after OK, Cancel or the window's close button.
        frmFile.Close()
    End Sub
End Class
