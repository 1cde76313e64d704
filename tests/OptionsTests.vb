Imports System.IO

Public Class OptionsTests

    ''' <summary>
    ''' Opens the Options dialog as Tools > Options does and acts in it.
    ''' </summary>
    Private Sub InOptions(ByVal Act As Action(Of frmOptions))
        ' The answer is queued before the click because the Options dialog is modal and
        ' PerformClick returns only once it closes.
        UI.WhenShown(Sub(Dialog) Act(Dialog))
        UI.Main().OptionsToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub OptionsAreStoredAndLoadedBack()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   ' Two installed families give a CustomFonts value with more than one entry,
                   ' which is stored joined with |.
                   Dim Families() As String = Drawing.FontFamily.Families.Take(2).Select(Function(f) f.Name).ToArray
                   UI.Main()
                   ' Saving and loading the defaults first keeps earlier runs' options from
                   ' affecting this test.
                   SaveDefaultOptions()
                   LoadOptions()
                   Try
                       InOptions(Sub(Options)
                                     Options.cboxAutoSelWord.Checked = True
                                     Options.cboxAutoDetUrl.Checked = False
                                     Options.cboxShowdocsfromCurFolder.Checked = False
                                     ' Unlimited is expected to be stored as RecentCount=-1.
                                     Options.cmbRecCount.Text = "Unlimited"
                                     Options.cmbDefDocFormat.SelectedIndex = 1
                                     Options.cboxAutosave.Checked = True
                                     Options.txtAutosaveTime.Text = "3"
                                     ' Index 5 is expected to select the Custom directory, which
                                     ' the later assert checks, so that txtCustomAutosaveDir takes
                                     ' effect.
                                     Options.cmbDefAutosaveDir.SelectedIndex = 5
                                     Options.txtCustomAutosaveDir.Text = Folder
                                     Options.lstCustomFonts.Items.AddRange(Families)
                                     Options.lstExtensions.Items.Add("Log|*.log")
                                     Options.cmbLineEnding.SelectedItem = "Unix (LF)"
                                     Options.cboxToolbox.Checked = True
                                     ' The toolbox part of the page is opened and all tools are
                                     ' listed. Then Date is set, and the later asserts expect it
                                     ' to be the only enabled tool.
                                     Options.btnToolboxParams.PerformClick()
                                     Options.btnGetAll.PerformClick()
                                     Options.lstToolsAvailable.SelectedItem = "Date"
                                     Options.btnSet.PerformClick()
                                     Options.btnOK.PerformClick()
                                 End Sub)
                       ' Each entry is name=value. The name before the first = is read with
                       ' GetOption and rebuilt as name=value, so the whole string must match. The
                       ' stored extensions carry a | ahead of each entry, so "Log|*.log" becomes
                       ' "|Log|*.log".
                       For Each Stored In {"AutoWordSelection=True", "DetectUrls=False", "ShowDocsFromCurrentFolder=False", "RecentCount=-1",
                                           "DefaultDocumentFormat=1", "Autosave=True", "AutosaveTime=3", "DefaultAutosaveDirectory=5",
                                           "CustomAutosaveDirectory=" & Folder, "CustomFonts=" & String.Join("|", Families),
                                           "CustomExtensions=|Log|*.log", "LineEnding=Lf", "CustomToolbox=True", "CustomToolboxEnabledItems=Date"}
                           Assert.Equal(Stored, Stored.Split("="c)(0) & "=" & GetOption(Stored.Split("="c)(0)))
                       Next

                       ' Every global is moved away from its stored value, so LoadOptions has to
                       ' overwrite each one for the asserts to pass.
                       AutoWordSelection = False : DetectUrls = True : ShowDocsFromCurrentFolder = True : RecentCount = 20
                       DefaultDocumentFormat = Enums.DocumentFormat.Rtf : Autosave = False : AutosaveTime = 10
                       DefaultAutosaveDirectory = Enums.AutoSaveDirectory.MyDocuments : CustomAutosaveDirectory = ""
                       CustomFonts = "" : CustomExtensions = "" : LineEnding = "CrLf" : CustomToolbox = False : CustomToolboxEnabledItems = ""
                       LoadOptions()

                       Assert.True(AutoWordSelection)
                       Assert.False(DetectUrls)
                       Assert.False(ShowDocsFromCurrentFolder)
                       Assert.Equal(-1, RecentCount)
                       ' SelectedIndex 1 in cmbDefDocFormat is expected to map to Plain.
                       Assert.Equal(Enums.DocumentFormat.Plain, DefaultDocumentFormat)
                       Assert.True(Autosave)
                       Assert.Equal(3, AutosaveTime)
                       Assert.Equal(Enums.AutoSaveDirectory.Custom, DefaultAutosaveDirectory)
                       Assert.Equal(Folder, CustomAutosaveDirectory)
                       Assert.Equal(String.Join("|", Families), CustomFonts)
                       Assert.Equal("|Log|*.log", CustomExtensions)
                       Assert.Equal("Lf", LineEnding)
                       Assert.True(CustomToolbox)
                       ' Once CustomToolbox is on, Date should be the only visible link in the
                       ' main window's toolbox.
                       Assert.Equal({"Date"}, Forms.main.ToolboxMain.pnlMain.Controls.OfType(Of LinkLabel).Where(Function(l) l.Visible).Select(Function(l) l.Text))

                       ' Reopening the dialog checks the reverse path, from stored options back to
                       ' controls: -1 should show as Unlimited and Lf as Unix (LF).
                       Dim Reloaded As New List(Of Object)
                       InOptions(Sub(Options)
                                     Reloaded.AddRange({Options.cmbRecCount.Text, Options.cmbLineEnding.SelectedItem, Options.lstExtensions.Items(0), Options.lstToolsEnabled.Items.Count})
                                     ' Cancel leaves the stored options exactly as the checks
                                     ' above found them.
                                     Options.btnCancel.PerformClick()
                                 End Sub)
                       Assert.Equal({"Unlimited", "Unix (LF)", "Log|*.log", 1}, Reloaded)
                   Finally
                       ' The defaults are saved and reloaded even after a failure, so later tests
                       ' start from default options.
                       SaveDefaultOptions()
                       LoadOptions()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub OneCustomFontShowsInTheOptionsAndStays()
        UI.Run(Sub()
                   Dim Family As String = Drawing.FontFamily.Families(0).Name
                   Dim Listed As New List(Of String())
                   UI.Main()
                   Try
                       ' First comes an empty CustomFonts, which must give an empty list rather
                       ' than one blank entry. Then comes a single family with no | separator,
                       ' which must show as one item and survive OK unchanged.
                       For Each Stored In {"", Family}
                           CustomFonts = Stored
                           InOptions(Sub(Options)
                                         Listed.Add(Options.lstCustomFonts.Items.Cast(Of String).ToArray)
                                         ' OK stores the options, so GetOption afterwards reads
                                         ' what the dialog wrote back.
                                         Options.btnOK.PerformClick()
                                     End Sub)
                       Next
                       Assert.Empty(Listed(0))
                       Assert.Equal({Family}, Listed(1))
                       Assert.Equal(Family, GetOption("CustomFonts"))
                   Finally
                       SaveDefaultOptions()
                       LoadOptions()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub FileOnTheCommandLineOpensWithTheStoredOptions()
        UI.Run(Sub()
                   Dim Folder As String = UI.NewFolder()
                   Dim Notes As String = Path.Combine(Folder, "notes.txt")
                   File.WriteAllText(Notes, "notes")
                   Dim Window As main = UI.Main()
                   Try
                       InOptions(Sub(Options)
                                     ' This stores False, so that the LoadOptions run by the
                                     ' window's load can bring it back.
                                     Options.cboxShowdocsfromCurFolder.Checked = False
                                     Options.btnOK.PerformClick()
                                 End Sub)
                       ' A new start has the option's default until the stored options load.
                       ShowDocsFromCurrentFolder = True
                       UI.SetCommandLine(Notes)
                       ' Raising OnLoad replays the window's start. The file from SetCommandLine
                       ' should open, and with the stored False loaded, the file browser should
                       ' not move to the file's folder.
                       UI.Raise(Window, "OnLoad", EventArgs.Empty)

                       Assert.Equal("notes.txt - Texter", Window.Text)
                       Assert.NotEqual(Folder, DocEx.FilBrws.Path)
                   Finally
                       ' The command line is emptied so that later tests calling Main find no file
                       ' to open.
                       UI.SetCommandLine()
                       SaveDefaultOptions()
                       LoadOptions()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub DefaultOptionsAreRestoredAfterAsking()
        UI.Run(Sub()
                   ' Non-default values are written straight to storage and loaded, so the
                   ' defaults button has something to undo.
                   SetOption("RecentCount", "5")
                   SetOption("DetectUrls", "False")
                   SetOption("CustomExtensions", "|Log|*.log")
                   LoadOptions()
                   Dim Shown As New List(Of Object)
                   InOptions(Sub(Options)
                                 ' The defaults button is expected to ask first. The Yes answer is
                                 ' queued before the click because the message box is modal.
                                 UI.AnswerMessage("Yes")
                                 Options.btnDefaultOptions.PerformClick()
                                 Shown.AddRange({Options.cmbRecCount.Text, Options.cboxAutoDetUrl.Checked, Options.cmbDefAutosaveDir.Text, Options.lstExtensions.Items.Count})
                                 Options.btnOK.PerformClick()
                             End Sub)
                   ' The expected defaults are 20 recent files, URL detection on, the
                   ' AppDataRoaming autosave folder and no extensions. OK then stores them, as
                   ' GetOption and the globals confirm.
                   Assert.Equal({"20", True, "AppDataRoaming", 0}, Shown)
                   Assert.Equal("", CustomExtensions)
                   Assert.Equal("20", GetOption("RecentCount"))
                   Assert.Equal(Enums.AutoSaveDirectory.AppDataRoaming, DefaultAutosaveDirectory)
               End Sub)
    End Sub

    <Fact>
    Public Sub DefaultEditorRegistersTheFileClasses()
        UI.Run(Sub()
                   Dim Done As Func(Of String) = Nothing
                   InOptions(Sub(Options)
                                 ' The confirmation is answered with OK and its text is kept. Done
                                 ' reads that text after the Options dialog has closed.
                                 Done = UI.AnswerMessage("OK")
                                 UI.ClickLink(Options.lnkDefPad)
                                 Options.btnCancel.PerformClick()
                             End Sub)
                   Assert.Equal("Texter was successfully set as the default text editor.", Done())
                   ' The expected command quotes both the program path and %1, so a path with
                   ' spaces arrives as one argument.
                   Dim Program As String = My.Application.Info.DirectoryPath & "\Texter.exe"
                   For Each FileClass In {"Txtfile", "Rtffile", "Inifile", "Inffile", "Logfile", "Cfgfile"}
                       Assert.Equal("""" & Program & """ ""%1""", Microsoft.Win32.Registry.GetValue("HKEY_CLASSES_ROOT\" & FileClass & "\Shell\Open\Command", "", Nothing))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomExtensionsJoinTheSaveDialogsFilter()
        UI.Run(Sub()
                   Dim Name As String = Path.Combine(UI.NewFolder(), "notes")
                   UI.Main().VTxt.Box.Text = "logged"
                   Try
                       ' The custom extension is expected to join the save dialog's filter. Index
                       ' 5 is expected to select that entry, so the name typed without an
                       ' extension should be saved with .log.
                       CustomExtensions = "|Log (*.log)|*.log"
                       UI.AnswerFileDialog(Name)
                       SaveTextWithDialog(5)
                   Finally
                       ' Reset in Finally, so a failed save leaves no custom extension behind for
                       ' later tests.
                       CustomExtensions = ""
                   End Try
                   Assert.Equal("logged", File.ReadAllText(Name & ".log"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ShortcutKeysAreEditedAndActFromKeysIni()
        UI.Run(Sub()
                   Dim Box As RichTextBox = UI.Main().VTxt.Box
                   ' The keys file is restored in Finally, because the test appends a binding to
                   ' it.
                   Dim Original As String = File.ReadAllText(KeysPath)
                   Try
                       InOptions(Sub(Options)
                                     UI.WhenShown(Sub(Dialog)
                                                      Dim Keys As frmKeys = Dialog
                                                      ' This appends a line in the file's "Name = Keys"
                                                      ' form. OK is expected to write the edited text back
                                                      ' to KeysPath, as the EndsWith assert checks.
                                                      Keys.txtKeys.Text = Keys.txtKeys.Text & "RightToLeft = Ctrl + Shift + W" & vbCrLf
                                                      Keys.btnOK.PerformClick()
                                                  End Sub)
                                     Options.btnKeys.PerformClick()
                                     Options.btnCancel.PerformClick()
                                 End Sub)
                       Assert.EndsWith("RightToLeft = Ctrl + Shift + W" & vbCrLf, File.ReadAllText(KeysPath))

                       Dim Wrapped As Boolean = Box.WordWrap
                       Dim Direction As RightToLeft = Forms.main.VTxt.RightToLeft
                       Forms.main.VTxt.Box.Focus()
                       ' The asserts expect one Ctrl + Shift + W press to both toggle word wrap
                       ' and change the text direction. So the key press is expected to run every
                       ' binding the file gives that key.
                       UI.Raise(Forms.main, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.Shift Or Keys.W))
                       Assert.Equal(Not Wrapped, Box.WordWrap)
                       Assert.NotEqual(Direction, Forms.main.VTxt.RightToLeft)
                   Finally
                       File.WriteAllText(KeysPath, Original)
                       ' The direction is set back directly, because restoring the file does not
                       ' undo what the key press already did.
                       Forms.main.VTxt.RightToLeft = RightToLeft.No
                   End Try
               End Sub)
    End Sub

End Class
