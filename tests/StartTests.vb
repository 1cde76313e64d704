''' <summary>
''' Checks a first start. With the keys file and the registry key removed, IsFirstRun is true. A
''' fresh main window is then expected to write the default keys, list every font and store default
''' options, after which IsFirstRun turns false.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartWritesKeysListsFontsAndStoresDefaultOptions()
        UI.Run(Sub()
                   If My.Computer.FileSystem.FileExists(KeysPath) Then My.Computer.FileSystem.DeleteFile(KeysPath)
                   Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("SOFTWARE\Texter", False)
                   Assert.True(IsFirstRun())

                   ' Dropping the default instance makes Forms create a new main window, so its
                   ' start-up runs again.
                   Forms.main = Nothing
                   Dim Window As main = UI.Main()

                   Assert.Equal(String.Join(vbCrLf, DefaultKeysList) & vbCrLf, My.Computer.FileSystem.ReadAllText(KeysPath))
                   Dim Bound = DefaultKeysList.Select(Function(Line) Split(Line, "=")(1).Trim).ToList
                   Assert.Equal(Bound.Distinct.Count, Bound.Count)
                   Assert.Equal(Drawing.FontFamily.Families.Length, Window.cmbFont.Items.Count)
                   Assert.False(IsFirstRun())
                   Assert.Equal("20", GetOption("RecentCount"))
               End Sub)
    End Sub

End Class
