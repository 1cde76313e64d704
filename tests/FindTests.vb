Imports System.IO

Public Class FindTests

    ''' <summary>
    ''' Puts the text in the box, opens Find from the menu and returns the form that the menu
    ''' showed.
    ''' </summary>
    Private Function OpenFind(ByVal Text As String) As frmFind
        UI.Main().VTxt.Box.Text = Text
        Forms.main.FindToolStripMenuItem2.PerformClick()
        Return Forms.frmFind
    End Function

    <Fact>
    Public Sub FindNextGoesOnFromTheLastMatchAndWrapsToTheStart()
        UI.Run(Sub()
                   Dim Find As frmFind = OpenFind("Cat cat CAT")
                   Dim Box = Forms.main.VTxt.Box
                   Find.txtFind.Text = "cat"
                   Dim Starts As New List(Of Integer)
                   For i As Integer = 1 To 5
                       Find.btnFind.PerformClick()
                       ' -1 stands for a press that did not leave a three-character selection.
                       Starts.Add(If(Box.SelectionLength = 3, Box.SelectionStart, -1))
                   Next
                   Assert.Equal({0, 4, 8, -1, 0}, Starts)

                   ' With Match case ticked, only "CAT" at 8 matches, searching on from the
                   ' selection left at 0.
                   Find.chboxCase.Checked = True
                   Find.txtFind.Text = "CAT"
                   Find.btnFind.PerformClick()
                   Assert.Equal(8, Box.SelectionStart)
                   Find.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReplaceChangesTheNextMatchAndReplaceAllEveryMatch()
        UI.Run(Sub()
                   UI.Main().VTxt.Box.Text = "dog dog dog dog"
                   Forms.main.ReplaceToolStripMenuItem1.PerformClick()
                   Dim Find As frmFind = Forms.frmFind
                   ' The Replace item opens the Find form on its second tab.
                   Assert.Equal(1, Find.TFindTab.SelectedIndex)
                   Find.txtFindReplace.Text = "dog"
                   Find.txtReplace.Text = "x"
                   ' Each press replaces only the next match, so two presses leave the last two
                   ' dogs.
                   Find.btnReplace.PerformClick()
                   Find.btnReplace.PerformClick()
                   Assert.Equal("x x dog dog", Forms.main.VTxt.Box.Text)
                   Find.btnReplaceAll.PerformClick()
                   Assert.Equal("x x x x", Forms.main.VTxt.Box.Text)

                   ' The last match is put back shorter while an earlier one is left, and case does
                   ' not count unless Match case is ticked.
                   Forms.main.VTxt.Box.Text = "Dog dog dog"
                   ' Three matches need three presses; the fourth finds none and must change
                   ' nothing.
                   For i As Integer = 1 To 4
                       Find.btnReplace.PerformClick()
                   Next
                   Assert.Equal("x x x", Forms.main.VTxt.Box.Text)
                   Forms.main.VTxt.Box.Text = "Dog dog"
                   Find.btnReplaceAll.PerformClick()
                   Assert.Equal("x x", Forms.main.VTxt.Box.Text)
                   Find.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FindInFilesListsTheFilesThatHoldTheText()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   ' note.txt sits in a subfolder, so the search reaches below the chosen folder.
                   Directory.CreateDirectory(Path.Combine(Folder, "sub"))
                   Dim Note As String = Path.Combine(Folder, "sub", "note.txt")
                   Dim Data As String = Path.Combine(Folder, "data.dat")
                   File.WriteAllText(Note, "a Needle here")
                   File.WriteAllText(Data, "needle too")
                   File.WriteAllText(Path.Combine(Folder, "other.txt"), "nothing")
                   UI.Main().VTxt.Box.Text = ""
                   Forms.main.FindInFilesToolStripMenuItem.PerformClick()
                   Dim Search As frmFindInFiles = Forms.frmFindInFiles
                   Search.txtFolder.Text = Folder
                   Search.txtTexttoFind.Text = "needle"

                   ' With the first file type only note.txt is listed: data.dat is another type,
                   ' other.txt lacks the text, and "Needle" still matches "needle" despite the
                   ' case.
                   Search.btnFind.PerformClick()
                   Assert.Equal({Note}, Search.lstFiles.Items.Cast(Of String))
                   ' The second file type also takes in data.dat. The listing order is not fixed,
                   ' so the list is sorted before comparing.
                   Search.dmnFileTypes.SelectedIndex = 1
                   Search.btnFind.PerformClick()
                   Assert.Equal({Data, Note}, Search.lstFiles.Items.Cast(Of String).OrderBy(Function(f) f))

                   Search.lstFiles.SelectedItem = Note
                   ' Insert to text puts the selected file's content in the box; Open then makes
                   ' it the current file.
                   Search.btnInsertToText.PerformClick()
                   Assert.Equal("a Needle here", Forms.main.VTxt.Box.Text)
                   Search.btnOpen.PerformClick()
                   Assert.Equal(Note, FilePath)
                   Search.btnOpenNew.PerformClick()
                   Assert.Equal({"note.txt - Texter"}, UI.EndTexters(Note, "note.txt - Texter"))
                   ' Open all opens every listed file in its own window.
                   Search.btnOpenAll.PerformClick()
                   Assert.Equal({"data.dat - Texter", "note.txt - Texter"}, UI.EndTexters(Folder, "data.dat - Texter", "note.txt - Texter"))
                   Search.Close()
               End Sub)
    End Sub

End Class
