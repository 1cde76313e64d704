''' <summary>
''' Clicks the main window's toolbox links and Insert dialog items, then checks each one's effect on
''' the text box, the clipboard or the window it opens. Links go through UI.ClickLink, which raises
''' the link's click event directly.
''' </summary>
Public Class ToolboxTests

    <Fact>
    Public Sub LinksActOnTheText()
        UI.Run(Sub()
                   Dim Window As main = UI.Main()
                   Dim Tools As Toolbox = Window.ToolboxMain
                   Dim Box = Window.VTxt.Box
                   Box.Text = "ab"
                   Box.Select(1, 0)
                   UI.ClickLink(Tools.lnkDate)
                   Assert.Equal("a" & DateString & "b", Box.Text)

                   UI.ClickLink(Tools.lnkSelectAll)
                   Assert.Equal(Box.TextLength, Box.SelectionLength)
                   Dim Wrapped As Boolean = Box.WordWrap
                   UI.ClickLink(Tools.lnkWordWrap)
                   Assert.Equal(Not Wrapped, Box.WordWrap)
                   ' The second clicks put word wrap and the ruler back for later tests.
                   UI.ClickLink(Tools.lnkWordWrap)
                   UI.ClickLink(Tools.lnkRuler)
                   Assert.False(Window.VTxt.pnlRuler.Visible)
                   UI.ClickLink(Tools.lnkRuler)

                   UI.ClickLink(Tools.lnkSymbol)
                   Assert.Equal("tpInsSymbol", Forms.frmInsert.tcInsert.SelectedTab.Name)
                   Forms.frmInsert.Close()
                   UI.ClickLink(Tools.lnkReplace)
                   ' Index 1 of the find window's tabs is expected to be the replace page.
                   Assert.Equal(1, Forms.frmFind.TFindTab.SelectedIndex)
                   Forms.frmFind.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PicturesGoInThroughTheClipboard()
        UI.Run(Sub()
                   Dim Window As main = UI.Main()
                   Window.ClipartToolStripMenuItem.PerformClick()
                   Dim Insert As frmInsert = Forms.frmInsert
                   Assert.Equal({"Placeholder1.png", "Placeholder2.png", "Placeholder3.png"}, Insert.lstClipart.Items.Cast(Of String).OrderBy(Function(n) n))
                   ' Clearing the clipboard first means ContainsImage can be true only if the
                   ' insert put a picture there.
                   Clipboard.Clear()
                   Insert.lstClipart.SelectedIndex = 0
                   Insert.btnInsert.PerformClick()
                   Assert.True(Clipboard.ContainsImage)
                   Insert.Close()

                   Dim NotAPicture As String = IO.Path.Combine(UI.NewFolder(), "not a picture.png")
                   IO.File.WriteAllText(NotAPicture, "text")
                   UI.AnswerFileDialog(NotAPicture)
                   ' A file with a .png name but text content is expected to fail to load and show
                   ' a message. That message is answered with OK and its text is kept.
                   Dim Failed = UI.AnswerMessage("OK")
                   UI.ClickLink(Window.ToolboxMain.lnkImage)
                   Assert.NotEmpty(Failed())
               End Sub)
    End Sub

    <Fact>
    Public Sub WebPageBrowserShowsTheText()
        UI.Run(Sub()
                   UI.Main().VTxt.Box.Text = "<b>page</b>"
                   Forms.main.WebPageBrowserToolStripMenuItem.PerformClick()
                   ' The browser window is found by its title among the open forms, because it is
                   ' not reached through Forms.
                   Dim Browser As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Browser")
                   Assert.Single(Browser.Controls.OfType(Of WebBrowser))
                   Browser.Close()
               End Sub)
    End Sub

End Class
