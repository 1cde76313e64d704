''' <summary>
''' Edits a FileBrowser's folder path and extensions: Load copies its current values into the text
''' boxes, the browse button fills the path from a folder dialog, and OK writes both back and
''' reloads documents.
''' </summary>
Public Class frmFileBrowserOption

    ''' <summary>
    ''' Must be assigned before the form is shown, because Load reads it directly.
    ''' </summary>
    Public FBControl As FileBrowser
    Private Sub btnBrowsePath_Click(sender As Object, e As EventArgs) Handles btnBrowsePath.Click

        Dim fb As New FolderBrowserDialog
        If fb.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtPath.Text = fb.SelectedPath
        End If


    End Sub

    Private Sub frmFileBrowserOption_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtPath.Text = FBControl.Path
        txtExtensions.Text = FBControl.Extensions
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Only an existing folder is saved; otherwise the form stays open so the path can be
        ' corrected.
        If My.Computer.FileSystem.DirectoryExists(txtPath.Text) Then
            FBControl.Path = txtPath.Text
            FBControl.Extensions = txtExtensions.Text
            FBControl.GetDocuments()
            Close()
        Else
            MsgBox("The selected path does not exist.", MsgBoxStyle.Exclamation)
        End If

    End Sub
End Class
