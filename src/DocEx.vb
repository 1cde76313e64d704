''' <summary>
''' Toggles one shared FileBrowser in and out of main.CenterPanel, docked left, and opens a modal
''' options dialog bound to a given FileBrowser, disposing the dialog once it closes.
''' </summary>
Module DocEx

    '-----------------------------------------------DocEx-------------------------------------------------
    Public FilBrws As New FileBrowser
    Private Sub SetDocexParams()
        FilBrws.Dock = DockStyle.Left
        FilBrws.SendToBack()
    End Sub

    Public Sub ShowHideDocEx()
        On Error Resume Next
        ' Removing keeps FilBrws alive, so a later toggle re-adds the same instance with its
        ' state.
        If main.CenterPanel.Controls.Contains(FilBrws) = False Then
            SetDocexParams()
            main.CenterPanel.Controls.Add(FilBrws)
        Else
            main.CenterPanel.Controls.Remove(FilBrws)
        End If
    End Sub
    Public Sub FileBrowserShowOptions(ByRef FileBrowser As FileBrowser)
        Dim frmfileoption As New frmFileBrowserOption
        frmfileoption.FBControl = FileBrowser

        frmfileoption.ShowDialog()
        frmfileoption.Dispose()
    End Sub
End Module
