''' <summary>
''' Drives the Help menu's About and bug-report dialogs through UI.Run and checks what they show.
''' Each test queues a WhenShown answer before it clicks the menu item. The dialog is modal, so
''' PerformClick returns only after that answer has closed it. The answer copies what the dialog
''' holds into a local variable, and the asserts read that variable afterwards.
''' </summary>
Public Class HelpTests

    <Fact>
    Public Sub AboutListsTheProgramAndOpensTheLicence()
        UI.Run(Sub()
                   Dim Listed As New List(Of String)
                   UI.WhenShown(Sub(Dialog)
                                    Dim About As frmAbout = Dialog
                                    Listed.AddRange(About.lstAllinfo.Items.Cast(Of String))
                                    ' Item 8 is the licence entry, as the StartsWith assert below
                                    ' expects. Double-clicking it is expected to start another
                                    ' instance of the program showing License.txt. EndTexters
                                    ' waits for that window, ends the instance and returns its
                                    ' title.
                                    About.lstAllinfo.SelectedIndex = 8
                                    UI.Raise(About.lstAllinfo, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                                    About.btnClose.PerformClick()
                                End Sub)
                   UI.Main().AboutToolStripMenuItem.PerformClick()

                   Assert.Equal("Release Date: 27.10.2010", Listed(1))
                   Assert.Equal("Assembly name: Texter.exe", Listed(2))
                   Assert.Equal("Directory: " & IO.Path.GetFileName(My.Application.Info.DirectoryPath), Listed(3))
                   Assert.StartsWith("GNU General Public License", Listed(8))
                   Assert.Equal({"License.txt - Texter"}, UI.EndTexters("License.txt", "License.txt - Texter"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportABugShowsTheAddress()
        UI.Run(Sub()
                   Dim Address As String = Nothing
                   UI.WhenShown(Sub(Dialog)
                                    Address = Dialog.Controls.Find("txtMail", True).Single.Text
                                    Dialog.Close()
                                End Sub)
                   UI.Main().ReportABugToolStripMenuItem.PerformClick()
                   Assert.Equal(eMail, Address)
               End Sub)
    End Sub

End Class
