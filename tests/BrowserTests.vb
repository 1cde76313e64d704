Imports System.IO

''' <summary>
''' Checks the document browser panel. It lists the open file's folder, filtered by extensions. Its
''' options dialog changes that filter, and a double click opens a listed file.
''' </summary>
Public Class BrowserTests

    <Fact>
    Public Sub DocumentBrowserListsTheFolderAndOpensItsFiles()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   ' Each file holds its own name, so opening one can be checked by the text it
                   ' shows.
                   For Each Name In {"a.txt", "b.ini", "c.dat", "d.log"}
                       File.WriteAllText(Path.Combine(Folder, Name), Name)
                   Next
                   Dim Window As main = UI.Main()
                   Dim Browser As FileBrowser = DocEx.FilBrws
                   OpenText(Path.Combine(Folder, "a.txt"))
                   ' The menu item toggles the panel, so it is clicked only when the panel is not
                   ' already shown.
                   If Not Window.CenterPanel.Controls.Contains(Browser) Then Window.DocumentBrowserToolStripMenuItem.PerformClick()
                   Assert.True(Window.CenterPanel.Controls.Contains(Browser))
                   ' Only a.txt and b.ini are listed, so the starting filter lets .txt and .ini
                   ' through but not .dat or .log.
                   Assert.Equal({"a.txt", "b.ini"}, Browser.ListMain.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))

                   UI.WhenShown(Sub(Dialog)
                                    Dim Options As frmFileBrowserOption = Dialog
                                    Options.txtExtensions.Text = "*.dat,*.log"
                                    Options.btnOk.PerformClick()
                                End Sub)
                   Browser.btnOptions.PerformClick()
                   Assert.Equal({"c.dat", "d.log"}, Browser.ListMain.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))

                   Browser.ListMain.Items(1).Selected = True
                   ' A left double click with item 1 selected opens d.log, the second entry in the
                   ' new filtered list.
                   UI.Raise(Browser.ListMain, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                   Assert.Equal("d.log", Window.VTxt.Box.Text)
                   Assert.Equal("d.log - Texter", Window.Text)

                   Window.DocumentBrowserToolStripMenuItem.PerformClick()
                   Assert.False(Window.CenterPanel.Controls.Contains(Browser))
                   ' The extension list is set back to its starting value, because the options
                   ' dialog changed it.
                   Browser.Extensions = "*.txt,*.inf,*.ini,*.xml"
               End Sub)
    End Sub

End Class
