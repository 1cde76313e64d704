''' <summary>
''' Shows the folder, size, timestamps and attributes of the file at File, filling the labels on
''' load and drawing the file name in the header. If that file is missing, the user is warned and
''' the form closes.
''' </summary>
Public Class frmProperties

    ''' <summary>
    ''' Copied from FilePath when the form is created, so later changes to FilePath don't reach this
    ''' form.
    ''' </summary>
    Public File As String = FilePath

    Private Sub pctUp_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctUp.Paint
        DrawText(My.Computer.FileSystem.GetName(File), e.Graphics, New Point(10, 3), "Segoe UI", 20)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetProperties()
    End Sub

    Private Sub GetProperties()
        ' A failing step is skipped and its label keeps its designer text.
        On Error Resume Next
        If My.Computer.FileSystem.FileExists(File) = True Then
            Dim bytes As Double = My.Computer.FileSystem.GetFileInfo(File).Length ' bytes
            lblDirValue.Text = GetShortPath(My.Computer.FileSystem.GetParentPath(File))

            ' Exactly 1024 shows "1024 bytes"; 2047 gives "1 kb" because \ truncates.
            If bytes <= 1024 Then
                lblSizeValue.Text = bytes & " bytes"
            ElseIf bytes > 1024 And bytes <= 1048576 Then
                lblSizeValue.Text = (bytes \ 1024) & " kb"
            ElseIf bytes > 1048576 Then
                ' 1572864 bytes gives 1.5 mb.
                lblSizeValue.Text = Math.Round(bytes / 1024 / 1024, 2) & " mb"
            End If
            lblCreateTimeValue.Text = My.Computer.FileSystem.GetFileInfo(File).CreationTime
            lblChangeTimeValue.Text = My.Computer.FileSystem.GetFileInfo(File).LastWriteTime
            lblOpenTimeValue.Text = My.Computer.FileSystem.GetFileInfo(File).LastAccessTime
            lblAttributesValue.Text = My.Computer.FileSystem.GetFileInfo(File).Attributes.ToString
        Else
            MsgBox("No file is open.", vbExclamation)
            Me.Close()
            Exit Sub
        End If
    End Sub

    Private Sub lnkBrowseDir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBrowseDir.LinkClicked
        On Error Resume Next
        ' The shell opens the parent folder; errors are ignored.
        Process.Start(My.Computer.FileSystem.GetParentPath(File))
    End Sub
End Class
