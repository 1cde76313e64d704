Imports System.IO

''' <summary>
''' Checks where the autosave timer writes the text. If the text came from a file, it goes back into
''' that file. Text that was never saved goes into a new Document_N.txt file in the folder chosen in
''' the options. When the custom folder is missing, a fallback folder is used.
''' </summary>
Public Class AutosaveTests

    ''' <summary>
    ''' Runs one autosave tick on changed text and gives back the file it saved.
    ''' </summary>
    Private Function Autosaved() As String
        ' The flag is set before every tick, so each call sees changed text, even straight after
        ' an earlier autosave.
        TexterM.TextChanged = True
        UI.Raise(Forms.main.tmrAutosave, "OnTick", EventArgs.Empty)
        ' FilePath is read after the tick, so it names the file the tick wrote: either the opened
        ' file or the newly made Document_N.txt.
        Return FilePath
    End Function

    <Fact>
    Public Sub ChangedTextIsSavedInPlaceOrInTheChosenFolder()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   Dim Saved As String = Path.Combine(Folder, "kept.txt")
                   File.WriteAllText(Saved, "old")
                   Dim Box = UI.Main().VTxt.Box
                   ' An opened file that exists on disk is where the autosave writes, as the next
                   ' two asserts check.
                   OpenText(Saved)
                   Box.Text = "autosaved"
                   Assert.Equal(Saved, Autosaved())
                   Assert.Equal("autosaved", File.ReadAllText(Saved))

                   ' The steps below change the autosave settings, so Finally reloads the options
                   ' whatever fails.
                   Try
                       ' After CloseText the text has no file, so the tick has to create a new
                       ' file in the chosen folder.
                       CloseText()
                       Box.Text = "unsaved"
                       ' With RtfMode off the new file is plain text, which the .txt ending
                       ' checked below bears out.
                       RtfMode = False
                       DefaultAutosaveDirectory = Enums.AutoSaveDirectory.Custom
                       CustomAutosaveDirectory = Folder
                       Dim InFolder As String = Autosaved()
                       ' Backslashes become slashes before the folder is taken, so the comparison
                       ' holds with either separator.
                       Assert.Equal(Folder, Path.GetDirectoryName(InFolder.Replace("\", "/")))
                       Assert.Matches("Document_\d+\.txt$", InFolder)
                       Assert.Equal("unsaved", File.ReadAllText(InFolder))

                       ' Each case points the custom folder at one that does not exist. With
                       ' Custom chosen the file lands in My Documents; with AppDataRoaming it
                       ' lands in the roaming application data folder.
                       For Each Fallback In {New With {.Chosen = Enums.AutoSaveDirectory.Custom, .Folder = My.Computer.FileSystem.SpecialDirectories.MyDocuments},
                                             New With {.Chosen = Enums.AutoSaveDirectory.AppDataRoaming, .Folder = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData}}
                           CloseText()
                           Box.Text = "unsaved"
                           DefaultAutosaveDirectory = Fallback.Chosen
                           CustomAutosaveDirectory = Path.Combine(Folder, "missing")
                           Dim Written As String = Autosaved()
                           Assert.Equal(Fallback.Folder, Path.GetDirectoryName(Written.Replace("\", "/")))
                           Assert.Equal("unsaved", File.ReadAllText(Written))
                           ' Each file is deleted so that no test files stay behind in those user
                           ' folders.
                           File.Delete(Written)
                       Next
                       ' The last case chose AppDataRoaming, so this shows that falling back did
                       ' not change the chosen setting.
                       Assert.Equal(Enums.AutoSaveDirectory.AppDataRoaming, DefaultAutosaveDirectory)
                   Finally
                       LoadOptions()
                   End Try
               End Sub)
    End Sub

End Class
