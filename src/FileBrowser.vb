''' <summary>
''' Lists the files in Path whose extensions appear in Extensions and opens a double-clicked one
''' through TexterM.OpenText. On load, a missing Path folder calls DocEx.FileBrowserShowOptions
''' instead of filling the list. GetDocuments rebuilds the list from scratch on each call.
''' </summary>
Public Class FileBrowser
    Public Path As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Comma-separated patterns, each "*." plus an extension; spaces are stripped before matching.
    ''' </summary>
    Public Extensions As String = "*.txt,*.inf,*.ini,*.xml"
    Private Title As String

    Private Sub FileBrowser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not My.Computer.FileSystem.DirectoryExists(Path) Then
            DocEx.FileBrowserShowOptions(Me)
        Else
            GetDocuments()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Parent.Controls.Remove(Me)
    End Sub

    Public Sub GetDocuments()
        If My.Computer.FileSystem.DirectoryExists(Path) Then
            ' Emptying first keeps repeated calls from duplicating entries.
            ListMain.Clear()
            For Each item As String In My.Computer.FileSystem.GetFiles(Path)
                ' Case-insensitive test of whole entries, e.g. "*.txt" in "*.rtf,*.txt", so a file with
                ' no extension or with part of a listed one does not match.
                If ("," & Extensions.ToLower.Replace(" ", "") & ",").Contains(",*" & My.Computer.FileSystem.GetFileInfo(item).Extension.ToLower & ",") Then
                    ' Every entry uses image index 0.
                    ListMain.Items.Add(My.Computer.FileSystem.GetName(item), 0)
                End If
            Next
        End If
    End Sub

    Private Sub btnOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOptions.Click
        DocEx.FileBrowserShowOptions(Me)
    End Sub

    Private Sub ListMain_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListMain.MouseDoubleClick
        If ListMain.SelectedItems.Count > 0 Then
            ' Only the first selected item opens; Path "C:\Docs" and "a.txt" give "C:\Docs\a.txt".
            TexterM.OpenText(Path & "\" & ListMain.SelectedItems(0).Text)
        End If
    End Sub
End Class
