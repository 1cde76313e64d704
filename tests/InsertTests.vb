''' <summary>
''' Exercises the Insert dialog from the main window's menus: inserting a date and a symbol at the
''' caret, and loading and then resizing a picture. Forms holds one frmInsert instance, so the same
''' dialog is reused across the menu clicks, and each test closes it at the end.
''' </summary>
Public Class InsertTests

    <Fact>
    Public Sub ChosenDateAndSymbolGoInAtTheCaret()
        UI.Run(Sub()
                   Dim Box = UI.Main().VTxt.Box
                   Box.Text = "ab"
                   ' An empty selection at 1 puts the caret between "a" and "b", so each insertion
                   ' should land between them.
                   Box.Select(1, 0)

                   Forms.main.DateToolStripMenuItem.PerformClick()
                   Dim Insert As frmInsert = Forms.frmInsert
                   Assert.Equal("tpInsDate", Insert.tcInsert.SelectedTab.Name)
                   ' The last date format is expected to be yyyy-MM-dd, the same format built
                   ' below.
                   Insert.lstDate.SelectedIndex = Insert.lstDate.Items.Count - 1
                   Insert.btnInsert.PerformClick()
                   Dim Today As String = Now.ToString("yyyy-MM-dd")
                   Assert.Equal("a" & Today & "b", Box.Text)

                   Forms.main.SymbolToolStripMenuItem.PerformClick()
                   Assert.Equal("tpInsSymbol", Insert.tcInsert.SelectedTab.Name)
                   Insert.lstSymbol.SelectedItem = "©"
                   Insert.btnInsert.PerformClick()
                   Assert.Equal("a" & Today & "©b", Box.Text)
                   Insert.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadedPictureResizesInProportion()
        UI.Run(Sub()
                   Dim Picture As String = IO.Path.Combine(IO.Path.GetTempPath, "Texter 800x600.png")
                   Using Bitmap As New Bitmap(800, 600)
                       Bitmap.Save(Picture, Imaging.ImageFormat.Png)
                   End Using
                   UI.Main().ImageToolStripMenuItem.PerformClick()
                   Dim Insert As frmInsert = Forms.frmInsert

                   UI.AnswerFileDialog(Picture)
                   Insert.btnLoadImage.PerformClick()
                   Assert.Equal(New Size(800, 600), Insert.pctImage.Image.Size)

                   ' The resize dialog is modal. The first OK, with an oversized width, is
                   ' expected to show a message box, which is answered with OK while the dialog
                   ' stays open for a second try. A width of 400 out of 800 should then give a
                   ' height of 300 out of 600.
                   UI.WhenShown(Sub(Resize)
                                    Resize.Controls("txtWidth").Text = "100000"
                                    UI.AnswerMessage("OK")
                                    UI.Click(Resize, "OK")
                                    Resize.Controls("txtWidth").Text = "400"
                                    UI.Click(Resize, "OK")
                                End Sub)
                   Insert.btnResizeImage.PerformClick()
                   Assert.Equal(New Size(400, 300), Insert.pctImage.Image.Size)
                   Insert.Close()
               End Sub)
    End Sub

End Class
