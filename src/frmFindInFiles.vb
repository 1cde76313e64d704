''' <summary>
''' Searches a chosen folder and all of its subfolders for files that contain the entered text, and
''' lists the paths of the matches. Find fills the list, either limited to five text-file wildcards
''' or with no file filter. Selecting an item enables the four action buttons. Each action reads the
''' path back from the list: Open and double-click pass it to TexterM.OpenText, Open New and Open
''' All pass existing files to TexterM.Run, and Insert reads the file into the main text box. The
''' list is the only state these handlers share, so every action depends on an earlier search.
''' </summary>
Public Class frmFindInFiles

    Private Sub btnBrowseFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseFolder.Click
        Dim Browse As New FolderBrowserDialog
        ' The dialog starts at the typed folder only when that folder exists; otherwise it opens
        ' at its default location.
        If My.Computer.FileSystem.DirectoryExists(txtFolder.Text) = True Then Browse.SelectedPath = txtFolder.Text
        If Browse.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFolder.Text = Browse.SelectedPath
        End If
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ' Any statement that raises an error is skipped, and execution continues with the next
        ' statement.
        On Error Resume Next
        If My.Computer.FileSystem.DirectoryExists(txtFolder.Text) = True Then
            Me.Text = "Find in Files - Searching"
            lstFiles.Items.Clear()
            Dim FoundTextFile As String
            Dim FoundFile As String
            ' Only these two drop-down texts run a search. Any other text leaves the list empty
            ' but still sets the finished caption.
            If dmnFileTypes.Text = "Text Files" Then
                ' True makes the match case-insensitive. A file is searched only if its name
                ' matches one of the five wildcards.
                For Each FoundTextFile In My.Computer.FileSystem.FindInFiles(txtFolder.Text, txtTexttoFind.Text, True, FileIO.SearchOption.SearchAllSubDirectories, "*.txt", "*.ini", "*.inf", "*.xml", "*.cfg")
                    lstFiles.Items.Add(FoundTextFile)
                    ' Pending window messages are processed after each added path, so the list
                    ' repaints during a long result loop.
                    My.Application.DoEvents()
                Next
            ElseIf dmnFileTypes.Text = "All Files" Then
                ' With no wildcards, every file in the folder tree is searched.
                For Each FoundFile In My.Computer.FileSystem.FindInFiles(txtFolder.Text, txtTexttoFind.Text, True, FileIO.SearchOption.SearchAllSubDirectories)
                    lstFiles.Items.Add(FoundFile)
                    My.Application.DoEvents()
                Next
            End If
            Me.Text = "Find in Files - Finished Searching"
        Else
            MsgBox("The specified directory does not exist.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub lstFiles_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstFiles.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If lstFiles.SelectedItem <> Nothing Then
                TexterM.OpenText(CStr(lstFiles.SelectedItem))
            End If
        End If
    End Sub

    Private Sub frmFindInFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Selecting the first entry gives Find a file type on first use.
        dmnFileTypes.SelectedIndex = 0
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        If lstFiles.SelectedItem <> Nothing Then
            TexterM.OpenText(CStr(lstFiles.SelectedItem))
        End If
    End Sub

    Private Sub btnOpenNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenNew.Click
        If lstFiles.SelectedItem <> Nothing Then
            If My.Computer.FileSystem.FileExists(CStr(lstFiles.SelectedItem)) = True Then
                TexterM.Run(CStr(lstFiles.SelectedItem))
            Else
                TexterM.MsgFileNotFound(CStr(lstFiles.SelectedItem))
            End If
        End If
    End Sub

    Private Sub lstFiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstFiles.SelectedIndexChanged
        ' Open All acts on every listed item, but it follows the same enabling rule, so it stays
        ' disabled until an item is selected.
        If lstFiles.SelectedItem <> Nothing Then
            btnOpen.Enabled = True
            btnOpenNew.Enabled = True
            btnOpenAll.Enabled = True
            btnInsertToText.Enabled = True
        Else
            btnOpen.Enabled = False
            btnOpenNew.Enabled = False
            btnOpenAll.Enabled = False
            btnInsertToText.Enabled = False
        End If
    End Sub

    Private Sub btnInsertToText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertToText.Click
        If lstFiles.SelectedItem <> Nothing Then
            ' Replaces the current selection in the main text box, or inserts at the caret if
            ' nothing is selected. The file may have been moved or deleted since the search ran.
            If My.Computer.FileSystem.FileExists(CStr(lstFiles.SelectedItem)) = True Then
                main.VTxt.Box.SelectedText = My.Computer.FileSystem.ReadAllText(CStr(lstFiles.SelectedItem))
            Else
                TexterM.MsgFileNotFound(CStr(lstFiles.SelectedItem))
            End If
        End If
    End Sub

    Private Sub btnOpenAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenAll.Click
        On Error Resume Next
        ' Paths whose files no longer exist are skipped. Because errors resume at the next
        ' statement, a failing Run call does not stop the remaining files.
        For Each ListedFile As Object In lstFiles.Items
            If My.Computer.FileSystem.FileExists(CStr(ListedFile)) Then
                TexterM.Run(CStr(ListedFile))
            End If
        Next
    End Sub

End Class
