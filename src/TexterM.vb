' Shared state and helpers for a rich-text editor whose document lives in main.VTxt.Box. OpenText,
' SaveText, NewText and the dialog wrappers keep FilePath, RtfMode, TextChanged and the window
' title in step with the box. The option properties pass straight through to controls on the main
' form, and SetOption and GetOption store every setting as a string under the current user's
' registry key. Because of that pass-through, the main form's controls must exist before
' LoadOptions or any property setter runs. Keyboard shortcuts work in two steps: GetKeyAct turns a
' key press into text such as "Ctrl + Shift + S", then ConvertKeyStringToFunction looks that text
' up in keys.ini and runs the matching action.
Imports System.Text
Imports System.IO
Imports System.Threading

Module TexterM

#Region "Public Variables"

    ''' <summary>
    ''' SaveText clears it after a successful write, and NewText reads it to decide whether to ask
    ''' about saving; a failed save leaves it set.
    ''' </summary>
    Public TextChanged As Boolean = False 'Holds whether the main textbox is changed or not.
    ''' <summary>
    ''' Nothing while the text has no file. OpenText and SaveText set it and CloseText clears it.
    ''' VB's String comparison treats "" the same as Nothing, so the "&lt;&gt; Nothing" tests also
    ''' treat an empty path as no file.
    ''' </summary>
    Public FilePath As String 'Holds the path of the file.
    Public ReleaseDate As String = "27.10.2010" 'Holds the release date.
    Public WebSite As String = "http://www.texter.example"
    Public eMail As String = "support@texter.example"
    Public Const Santimeter = 38 'Holds a santimeter.
    ''' <summary>
    ''' Used to read non-RTF files in OpenText and to write plain text in SaveText; RTF loads and
    ''' saves go through the box's LoadFile and SaveFile, which do not use it.
    ''' </summary>
    Public TextEncoding As Encoding = Encoding.Default
    Public LineEnding As String = "CrLf"
    ''' <summary>
    ''' OpenText sets it from the file's first line and SaveTextWithDialog sets it from the chosen
    ''' file name's extension. When it is True, SaveText writes RTF whatever the path's extension
    ''' is.
    ''' </summary>
    Public RtfMode As Boolean = True

#Region "Recent Docs"
    ''' <summary>
    ''' When True, OpenText points DocEx.FilBrws at the folder of each file it opens and refreshes
    ''' its document list.
    ''' </summary>
    Public ShowDocsFromCurrentFolder As Boolean = True
    Public RecentCount As Integer = 20
#End Region

#Region "Auto Save"
    Public CustomAutosaveDirectory As String
    ''' <summary>
    ''' Stored as its number through CStr. The field starts as MyDocuments, SaveDefaultOptions
    ''' stores AppDataRoaming, and LoadOptions overwrites the field with whatever is stored.
    ''' </summary>
    Public DefaultAutosaveDirectory As Enums.AutoSaveDirectory = Enums.AutoSaveDirectory.MyDocuments
#End Region

#Region "Document Formats"
    ''' <summary>
    ''' Appended as-is to the open and save dialog filters, so it must begin with "|" and hold
    ''' description|pattern pairs, for example "|Log (*.log)|*.log".
    ''' </summary>
    Public CustomExtensions As String = "" 'Holds the custom extensions, delimited by "|".
    ''' <summary>
    ''' SaveTextWithDialog uses this value plus one as the 1-based FilterIndex of the save dialog,
    ''' so a value of 0 selects the first filter, RTF.
    ''' </summary>
    Public DefaultDocumentFormat As Enums.DocumentFormat = Enums.DocumentFormat.Rtf
#End Region

#Region "Keys List"


    ''' <summary>
    ''' One entry per keys.ini line, in the form "Action = Key text". GetKeysList refills it on
    ''' every shortcut lookup, so edits to the file take effect at the next key press.
    ''' </summary>
    Public KeysList() As String

    ''' <summary>
    ''' Written to keys.ini when that file is missing. The text left of "=" must match a Case in
    ''' ConvertKeyStringToFunction. The text on the right must match what GetKeyAct builds:
    ''' modifiers in the order Ctrl, Alt, Shift, each followed by " + ", then the KeysConverter name
    ''' of the key.
    ''' </summary>
    Public ReadOnly DefaultKeysList() As String = { _
                                             "OpenText = Ctrl + O", _
                                             "SaveText = Ctrl + S", _
                                             "SaveAs = Ctrl + Shift + S", _
                                             "SaveAsPlain = Ctrl + Alt + P", _
                                             "SaveAsRtf = Ctrl + Alt + T", _
                                             "SaveAsWeb = Ctrl + Alt + W", _
                                             "SaveAsXml = Ctrl + Alt + X", _
                                             "NewText = Ctrl + N", _
                                             "NewWindow = Ctrl + Alt + N", _
                                             "Print = Ctrl + P", _
                                             "PrintNow = Ctrl + Shift + P", _
                                             "Encryption = Ctrl + Shift + E", _
                                             "RightToLeft = Ctrl + Shift + R", _
                                             "WordWrap = Ctrl + Shift + W", _
                                             "ZoomBigger = Ctrl + Add", _
                                             "ZoomSmaller = Ctrl + Subtract", _
                                             "ZoomDefault = Ctrl + Multiply", _
                                             "Find = Ctrl + F", _
                                             "Replace = Ctrl + R", _
                                             "FindInFiles = Ctrl + Shift + F", _
                                             "GoToChar = Ctrl + G", _
                                             "SelectText = Ctrl + T", _
                                             "InsertSymbol = Ctrl + F3", _
                                             "InsertTextFromFile = Ctrl + F4", _
                                             "InsertDate = Ctrl + F5", _
                                             "InsertImage = Ctrl + F6", _
                                             "InsertClipart = Ctrl + F7", _
                                             "Font = F5", _
                                             "Color = F6", _
                                             "BackColor = F7", _
                                             "WebPageBrowser = F8", _
                                             "DocumentBrowser = F9", _
                                             "Customize = F10", _
                                             "Options = F11", _
                                             "HelpContent = F12", _
                                             "HelpAbout = F1", _
                                             "CheckForUpdates = F2", _
                                             "SystemInformation = F4", _
                                             "Bold = Ctrl + Shift + B", _
                                             "Italic = Ctrl + Shift + I", _
                                             "Underline = Ctrl + Shift + U", _
                                             "Strikeout = Ctrl + Shift + T", _
                                             "Cut = Ctrl + X", _
                                             "Copy = Ctrl + C", _
                                             "Paste = Ctrl + V", _
                                             "Clean = Ctrl + Alt + Shift + C", _
                                             "AllignLeft = Ctrl + Alt + L", _
                                             "AllignCenter = Ctrl + Alt + C", _
                                             "AllignRight = Ctrl + Alt + R", _
                                             "Undo = Ctrl + Z", _
                                             "Redo = Ctrl + Y", _
                                             "Properties = F3" _
                                             }

    ''' <summary>
    ''' The file sits in the program's own folder, so reading and writing it needs write access
    ''' there.
    ''' </summary>
    Public KeysPath As String = My.Application.Info.DirectoryPath & "\keys.ini"

#End Region

    ''' <summary>
    ''' The value is a "|"-separated font list. Each set rebuilds the toolbar combo from scratch:
    ''' "Arial|Verdana" gives two items and shows the combo, while "" hides the combo and leaves its
    ''' old items in place.
    ''' </summary>
    Public Property CustomFonts() As String
        Get
            Return CustFonts
        End Get
        Set(ByVal value As String)
            CustFonts = value

            If value.Length > 0 Then
                main.CustomFontToolStripComboBox.Items.Clear()
                If Split(CustFonts, "|").Length > 0 Then
                    For i As Integer = 0 To Split(CustomFonts, "|").Length - 1
                        main.CustomFontToolStripComboBox.Items.Add(Split(value, "|")(i))
                    Next
                End If
                main.CustomFontToolStripComboBox.Visible = True
            Else
                main.CustomFontToolStripComboBox.Visible = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' No backing field: the state is the Enabled flag of the main form's autosave timer, so
    ''' reading it before that form exists fails.
    ''' </summary>
    Public Property Autosave() As Boolean
        Get
            Return main.tmrAutosave.Enabled
        End Get

        Set(ByVal value As Boolean)
            main.tmrAutosave.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' The value is in minutes and the timer interval in milliseconds: setting 10 gives 600000. The
    ''' getter divides and then rounds to an Integer, so an interval of 90000 reads back as 2.
    ''' Windows Forms timers reject an interval below 1, so setting 0 throws.
    ''' </summary>
    Public Property AutosaveTime() As Integer
        Get
            Return main.tmrAutosave.Interval / 60000
        End Get

        Set(ByVal value As Integer)
            main.tmrAutosave.Interval = value * 60000
        End Set
    End Property

    Public Property CustomToolbox() As Boolean
        Get
            Return main.ToolboxMain.Visible
        End Get

        Set(ByVal value As Boolean)
            main.ToolboxMain.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Backing stores for the two string properties below; the remaining option properties keep
    ''' their state in controls on the main form.
    ''' </summary>
    Private CustomToolboxEnabledItemNames As String
    Private CustFonts As String = ""

    ''' <summary>
    ''' The value is a "|"-separated list of LinkLabel texts, such as "Bold|Italic". The setter
    ''' first hides every LinkLabel in the toolbox panel, then shows each one whose Text matches an
    ''' entry exactly and case-sensitively. Controls that are not LinkLabels keep their visibility.
    ''' An empty value leaves every LinkLabel with non-empty text hidden.
    ''' </summary>
    Public Property CustomToolboxEnabledItems() As String
        Get
            Return CustomToolboxEnabledItemNames
        End Get

        Set(ByVal value As String)
            CustomToolboxEnabledItemNames = value

            For Each Control As Control In main.ToolboxMain.pnlMain.Controls
                If TypeOf (Control) Is LinkLabel Then
                    Control.Visible = False
                End If
            Next

            For Each CustomItems As String In Split(value, "|")

                For Each Control As Control In main.ToolboxMain.pnlMain.Controls
                    If TypeOf (Control) Is LinkLabel Then
                        If Control.Text = CustomItems Then
                            Control.Visible = True
                        End If
                    End If

                Next

            Next
        End Set
    End Property

    ''' <summary>
    ''' Pass-through to the editor box, so the setting takes effect as soon as it is set and
    ''' SaveOptions reads the live value.
    ''' </summary>
    Public Property DetectUrls() As Boolean
        Get
            Return main.VTxt.Box.DetectUrls
        End Get

        Set(ByVal value As Boolean)
            main.VTxt.Box.DetectUrls = value
        End Set
    End Property

    Public Property AutoWordSelection() As Boolean
        Get
            Return main.VTxt.Box.AutoWordSelection
        End Get

        Set(ByVal value As Boolean)
            main.VTxt.Box.AutoWordSelection = value
        End Set
    End Property

#End Region

#Region "Text"

    ''' <summary>
    ''' Creates a new text.
    ''' </summary>
    Public Sub NewText()
        ' Does nothing when there is neither a path nor any text. Otherwise it takes one of three
        ' paths: a changed file-backed text asks about saving to the same path, a changed untitled
        ' text asks and then opens the save dialog, and anything else closes without asking.
        ' Choosing Cancel leaves the text, the path and TextChanged as they were.
        If FilePath <> Nothing Or main.VTxt.Box.Text <> Nothing Then
            Dim MsgBxResult As DialogResult

            ' Turned off before any close, so the clearing in CloseText runs with change tracking
            ' off. Every exit path below turns it back on.
            main.VTxt.EnableTextChangeBoolean = False

            If FilePath <> Nothing And TextChanged = True Then
                ' main.lblQuote.Text supplies the quote character placed around the file name in
                ' the prompt.
                MsgBxResult = MsgBox("Do you want to save " & main.lblQuote.Text & " " & avf.GetShortPath(FilePath) & main.lblQuote.Text & " before closing?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation)
                Select Case MsgBxResult
                    Case Windows.Forms.DialogResult.Yes
                        SaveText(FilePath)
                        ' A failed save leaves TextChanged set, and the text stays.
                        If Not TextChanged Then CloseText()
                    Case Windows.Forms.DialogResult.No
                        CloseText()
                End Select
                ' Tracking is re-enabled whatever was answered; TextChanged is reset only when the
                ' text was closed.
                If FilePath = Nothing And main.VTxt.Box.Text = Nothing Then TextChanged = False
                main.VTxt.EnableTextChangeBoolean = True
                Exit Sub
            End If

            ' An untitled text that has changed; saving here has to go through the dialog because
            ' there is no path. If the dialog is cancelled, TextChanged stays True and the text is
            ' kept.
            If FilePath = Nothing And main.VTxt.Box.Text <> Nothing And TextChanged = True Then
                MsgBxResult = MsgBox("Do you want to save before closing?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation)
                Select Case MsgBxResult
                    Case Windows.Forms.DialogResult.Yes
                        SaveTextWithDialog()
                        If Not TextChanged Then CloseText()
                    Case Windows.Forms.DialogResult.No
                        CloseText()
                End Select
                If FilePath = Nothing And main.VTxt.Box.Text = Nothing Then TextChanged = False
                main.VTxt.EnableTextChangeBoolean = True
                Exit Sub
            End If

            ' No unsaved changes, so the text is closed without a prompt and the flag is cleared
            ' directly.
            CloseText()
            TextChanged = False
            main.VTxt.EnableTextChangeBoolean = True
        End If
    End Sub

    ''' <summary>
    ''' Leaves TextChanged and change tracking alone; callers that need a clean state reset them
    ''' around this call.
    ''' </summary>
    Public Sub CloseText()
        FilePath = Nothing
        main.Text = "Texter"
        main.VTxt.Box.Clear()
    End Sub

    ''' <summary>
    ''' The file is read twice. It is read once whole with TextEncoding for plain display, and once
    ''' with a separate reader to test whether the first line starts with "{\rtf". For example,
    ''' "{\rtf1\ansi..." is loaded as RTF through LoadFile, while anything else is shown as plain
    ''' text. Any exception shows its message and skips the rest of the method.
    ''' </summary>
    Public Sub OpenText(ByVal Path As String)
        Try
            Dim Text As String = My.Computer.FileSystem.ReadAllText(Path, TextEncoding)
            Dim RtfReader As New StreamReader(Path)
            Dim FileIsRtf As Boolean

            ' A file of 5 characters or fewer counts as plain without reading a line. This also
            ' means an empty file never reaches ReadLine, which would return Nothing.
            If Text.Length > 5 Then
                If RtfReader.ReadLine.StartsWith("{\rtf") Then
                    FileIsRtf = True
                Else
                    FileIsRtf = False
                End If
            Else
                FileIsRtf = False
            End If
            ' Closed before LoadFile below opens the same file again.
            RtfReader.Close()

            main.VTxt.EnableTextChangeBoolean = False

            If FileIsRtf Then
                main.VTxt.Box.LoadFile(Path)
                RtfMode = True
            Else
                main.VTxt.Box.Text = Text
                RtfMode = False
            End If

            ' Path, title and recent list change only after the content has loaded, so a failed
            ' load keeps the previous FilePath.
            FilePath = Path
            main.Text = avf.GetShortPath(FilePath) & " - Texter"
            SetRecent(FilePath)

            If ShowDocsFromCurrentFolder Then
                DocEx.FilBrws.Path = My.Computer.FileSystem.GetParentPath(FilePath)
                DocEx.FilBrws.GetDocuments()
            End If

            main.VTxt.EnableTextChangeBoolean = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The format is chosen in this order: RtfMode, then a ".rtf" ending on the path, otherwise
    ''' plain text in TextEncoding with LineEnding separators. FilePath, the title and TextChanged
    ''' change only when the write succeeds. NewText relies on this, because it checks TextChanged
    ''' to see whether the save worked.
    ''' </summary>
    Public Sub SaveText(ByVal Path As String)
        Try

            If RtfMode = True Then
                main.VTxt.Box.SaveFile(Path)

            Else
                If Path.EndsWith(".rtf") Then
                    main.VTxt.Box.SaveFile(Path)
                Else
                    Dim Txt As String = ""
                    Dim SeperateChar As String = vbCrLf

                    ' LineEnding is "CrLf", "Cr" or "Lf"; this is the text SaveOptions stores. Any
                    ' other value, such as an option never stored, keeps CrLf.
                    Select Case LineEnding
                        Case "CrLf"
                            SeperateChar = vbCrLf
                        Case "Cr"
                            SeperateChar = vbCr
                        Case "Lf"
                            SeperateChar = vbLf
                    End Select

                    ' The separator goes between lines only, so there is no trailing one: lines
                    ' "a" and "b" with "Lf" give "a" LF "b". An empty box has no lines and writes
                    ' an empty file, and an existing file is overwritten because append is False.
                    For i = 0 To main.VTxt.Box.Lines.Count - 1
                        If i < main.VTxt.Box.Lines.Count - 1 Then
                            Txt = Txt & main.VTxt.Box.Lines(i) & SeperateChar
                        Else
                            Txt = Txt & main.VTxt.Box.Lines(i)
                        End If
                    Next

                    My.Computer.FileSystem.WriteAllText(Path, Txt, False, TextEncoding)
                End If
            End If

            FilePath = Path
            main.Text = avf.GetShortPath(FilePath) & " - Texter"

            TextChanged = False
            main.LabelTimerMain.lblLabel.Text = "Saved Successfully"

        Catch ex As Exception
            MsgBox(ex.Message)
            main.LabelTimerMain.lblLabel.Text = "Save Failed"
        End Try
    End Sub

    ''' <summary>
    ''' FilterIndex 1 selects the first entry, All Files. Custom extensions are appended after the
    ''' web page entry.
    ''' </summary>
    Public Sub OpenTextWithDialog()
        Try
            Dim OpenFileDialogV As New OpenFileDialog
            OpenFileDialogV.Filter = "All Files (*.*)|*.*|RTF (*.rtf)|*.rtf|Plain Text (*.txt)|*.txt|XML (*.xml)|*.xml|Web Page (*.htm; *.html)|*.htm" & CustomExtensions
            OpenFileDialogV.FilterIndex = 1
            OpenFileDialogV.Title = "Open Text"

            If OpenFileDialogV.ShowDialog = Windows.Forms.DialogResult.OK Then
                OpenText(OpenFileDialogV.FileName)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ExtensionIndex is a 1-based filter position: 1 RTF, 2 plain text, 3 XML, 4 web page, then
    ''' any custom extensions, with All Files last. Zero or less falls back to
    ''' DefaultDocumentFormat. Cancelling the dialog changes nothing.
    ''' </summary>
    Public Sub SaveTextWithDialog(Optional ByVal ExtensionIndex As Integer = 0)
        Try
            Dim SaveFileDialogV As New SaveFileDialog
            SaveFileDialogV.Filter = "RTF (*.rtf)|*.rtf|Plain Text (*.txt)|*.txt|XML (*.xml)|*.xml|Web Page (*.htm; *.html)|*.htm" & CustomExtensions & "|All Files (*.*)|*.*"

            If My.Computer.FileSystem.FileExists(FilePath) = True Then
                ' Suggests the current file's name with its extension text removed, so "notes.txt"
                ' becomes "notes" and the dialog adds the extension of the selected filter.
                SaveFileDialogV.FileName = My.Computer.FileSystem.GetFileInfo(FilePath).Name.Replace(My.Computer.FileSystem.GetFileInfo(FilePath).Extension, "")
            End If

            If ExtensionIndex > 0 Then
                SaveFileDialogV.FilterIndex = ExtensionIndex
            Else
                SaveFileDialogV.FilterIndex = DefaultDocumentFormat + 1
            End If

            SaveFileDialogV.Title = "Save Text As..."

            If SaveFileDialogV.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The test is case-sensitive, so "A.RTF" sets plain mode; SaveText's own ".rtf"
                ' test also fails for it, and the file is written as plain text.
                If SaveFileDialogV.FileName.EndsWith(".rtf") Then
                    RtfMode = True
                Else
                    RtfMode = False
                End If
                SaveText(SaveFileDialogV.FileName)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' All arguments are joined with single spaces between them, so an unquoted path containing
    ''' spaces arrives as one string.
    ''' </summary>
    Public Sub ReadFromCommandLine()
        ' No arguments means nothing happens. A joined path that does not name an existing file
        ' only shows a message.
        If My.Application.CommandLineArgs.Count > 0 Then
            Dim CommandLineArg As String = Nothing
            For i = 0 To My.Application.CommandLineArgs.Count - 1
                CommandLineArg = CommandLineArg & If(i > 0, " ", "") & My.Application.CommandLineArgs(i)
            Next

            If My.Computer.FileSystem.FileExists(CommandLineArg) Then
                OpenText(CommandLineArg)
            Else
                MsgBox(CommandLineArg & " file does not exist.", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub
    ''' <summary>
    ''' True only when FilePath names a file that exists now; an untitled text, or a file deleted
    ''' after opening, gives False.
    ''' </summary>
    Public Function IsOpen() As Boolean

        On Error Resume Next
        Return My.Computer.FileSystem.FileExists(FilePath)

    End Function

    ''' <summary>
    ''' Starts a new process from this program's executable in its own folder, passing Arguments as
    ''' its command line; ReadFromCommandLine in that process then reads them.
    ''' </summary>
    Public Sub Run(ByVal Arguments As String)
        Try
            Process.Start(My.Computer.FileSystem.CombinePath(My.Application.Info.DirectoryPath, My.Application.Info.AssemblyName & ".exe"), Arguments)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Registers this program as the Open command and icon for the txt, rtf, ini, inf, log and cfg
    ''' file classes under HKEY_CLASSES_ROOT, which needs administrator rights. The shell replaces
    ''' %1 with the file path; main.lblQuote.Text is placed around the executable path and around %1.
    ''' </summary>
    Public Sub SetAsDefaultPad()
        ' Each of the six file classes gets four values: the Open command, an icon from the Icons
        ' folder, a class description and the verb label. An exception stops at the failing write,
        ' and the writes made before it stay in place.
        Try
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Txtfile\Shell\Open\Command", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\" & My.Application.Info.ProductName & ".exe" & main.lblQuote.Text & " " & main.lblQuote.Text & "%1" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Txtfile\DefaultIcon", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\Icons\txtIcon.ico" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Txtfile", "", "Texter Text Document")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Txtfile\Shell\Open", "", "Open with Texter")

            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Rtffile\Shell\Open\Command", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\" & My.Application.Info.ProductName & ".exe" & main.lblQuote.Text & " " & main.lblQuote.Text & "%1" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Rtffile\DefaultIcon", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\Icons\rtfIcon.ico" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Rtffile", "", "Texter Rich Text Document")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Rtffile\Shell\Open", "", "Open with Texter")

            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Inifile\Shell\Open\Command", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\" & My.Application.Info.ProductName & ".exe" & main.lblQuote.Text & " " & main.lblQuote.Text & "%1" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Inifile\DefaultIcon", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\Icons\iniIcon.ico" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Inifile", "", "Texter Ini Document")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Inifile\Shell\Open", "", "Open with Texter")

            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Inffile\Shell\Open\Command", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\" & My.Application.Info.ProductName & ".exe" & main.lblQuote.Text & " " & main.lblQuote.Text & "%1" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Inffile\DefaultIcon", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\Icons\infIcon.ico" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Inffile", "", "Texter Inf Document")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Inffile\Shell\Open", "", "Open with Texter")

            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Logfile\Shell\Open\Command", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\" & My.Application.Info.ProductName & ".exe" & main.lblQuote.Text & " " & main.lblQuote.Text & "%1" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Logfile\DefaultIcon", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\Icons\logIcon.ico" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Logfile", "", "Texter Log Document")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Logfile\Shell\Open", "", "Open with Texter")

            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Cfgfile\Shell\Open\Command", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\" & My.Application.Info.ProductName & ".exe" & main.lblQuote.Text & " " & main.lblQuote.Text & "%1" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Cfgfile\DefaultIcon", "", main.lblQuote.Text & My.Application.Info.DirectoryPath & "\Icons\cfgIcon.ico" & main.lblQuote.Text)
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Cfgfile", "", "Texter Cfg Document")
            My.Computer.Registry.SetValue("HKEY_CLASSES_ROOT\Cfgfile\Shell\Open", "", "Open with Texter")

            MsgBox("Texter was successfully set as the default text editor.", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Texter was not successfully set as the default text editor.", MsgBoxStyle.Critical)
        End Try
    End Sub

#End Region

#Region "Options"

    ''' <summary>
    ''' Options are string values under HKEY_CURRENT_USER\SOFTWARE\Texter, which the user can
    ''' write without administrator rights; any failure is swallowed and the option is not stored.
    ''' </summary>
    Public Sub SetOption(ByVal Name As String, ByVal Value As String)
        On Error Resume Next
        ' Registry.SetValue takes a full key name, so the hive name from CurrentUser.ToString is
        ' put in front. Values are stored as text, so booleans and numbers are converted back when
        ' LoadOptions reads them.
        My.Computer.Registry.SetValue(My.Computer.Registry.CurrentUser.ToString + "\SOFTWARE\Texter", Name, Value, Microsoft.Win32.RegistryValueKind.String)
    End Sub

    ''' <summary>
    ''' Returns Nothing when the Texter key does not exist yet. If the key exists but the name does
    ''' not, the default 0 comes back and is converted to "0".
    ''' </summary>
    Public Function GetOption(ByVal Name As String) As String
        On Error Resume Next
        Dim Value As String = Nothing
        Value = My.Computer.Registry.GetValue(My.Computer.Registry.CurrentUser.ToString + "\SOFTWARE\Texter", Name, 0)
        Return Value
    End Function

    ''' <summary>
    ''' The parameter hides the module's FilePath. A path is appended with CrLf only when the file's
    ''' text does not already contain it, and the check is a plain substring test on the whole text.
    ''' When recent.ini is missing, this call only creates it empty; the path is added on a later
    ''' call.
    ''' </summary>
    Public Sub SetRecent(ByVal FilePath As String)
        On Error Resume Next

        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\recent.ini") Then
            If Not My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath + "\recent.ini").Contains(FilePath) Then
                My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath + "\recent.ini", FilePath + vbCrLf, True)
            End If
        Else
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath + "\recent.ini", "", False)
        End If
    End Sub

    ''' <summary>
    ''' Reads the live values, several of them from main form controls through the properties, and
    ''' stores each as text; the enums are stored as numbers through CStr. Writing FirstRun "False"
    ''' makes IsFirstRun return False from then on.
    ''' </summary>
    Public Sub SaveOptions()
        On Error Resume Next

        SetOption("LineEnding", LineEnding)
        SetOption("ShowDocsFromCurrentFolder", ShowDocsFromCurrentFolder.ToString)
        SetOption("RecentCount", RecentCount.ToString)
        SetOption("Autosave", Autosave.ToString)
        SetOption("AutosaveTime", AutosaveTime.ToString)
        SetOption("DefaultAutosaveDirectory", CStr(DefaultAutosaveDirectory))
        SetOption("CustomAutosaveDirectory", CustomAutosaveDirectory)
        SetOption("CustomExtensions", CustomExtensions)
        SetOption("DefaultDocumentFormat", CStr(DefaultDocumentFormat))
        SetOption("DetectUrls", DetectUrls.ToString)
        SetOption("AutoWordSelection", AutoWordSelection.ToString)
        SetOption("CustomFonts", CustomFonts)
        SetOption("CustomToolbox", CustomToolbox.ToString)
        SetOption("CustomToolboxEnabledItems", CustomToolboxEnabledItems)

        SetOption("FirstRun", "False")
    End Sub

    ''' <summary>
    ''' Every value comes back as text and depends on VB's implicit conversion: "True" becomes True,
    ''' and "10" becomes 10 minutes, which is 600000 ms on the timer. Under On Error Resume Next, a
    ''' value that fails to convert leaves that setting unchanged and loading goes on with the next
    ''' one. The property setters update main form controls directly.
    ''' </summary>
    Public Sub LoadOptions()
        On Error Resume Next
        LineEnding = GetOption("LineEnding")
        ShowDocsFromCurrentFolder = GetOption("ShowDocsFromCurrentFolder")
        RecentCount = GetOption("RecentCount")
        Autosave = GetOption("Autosave")
        AutosaveTime = GetOption("AutosaveTime")
        DefaultAutosaveDirectory = GetOption("DefaultAutosaveDirectory")
        CustomAutosaveDirectory = GetOption("CustomAutosaveDirectory")
        CustomExtensions = GetOption("CustomExtensions")
        DefaultDocumentFormat = GetOption("DefaultDocumentFormat")
        DetectUrls = GetOption("DetectUrls")
        AutoWordSelection = GetOption("AutoWordSelection")
        CustomFonts = GetOption("CustomFonts")
        CustomToolbox = GetOption("CustomToolbox")
        CustomToolboxEnabledItems = GetOption("CustomToolboxEnabledItems")
    End Sub

    ''' <summary>
    ''' Stores fixed defaults for every option except LineEnding, which keeps its current value. It
    ''' also marks the first run as done, so LoadOptions afterwards finds a value for each name.
    ''' </summary>
    Public Sub SaveDefaultOptions()
        On Error Resume Next
        SetOption("LineEnding", LineEnding)
        SetOption("ShowDocsFromCurrentFolder", True.ToString)
        SetOption("RecentCount", 20.ToString)
        SetOption("Autosave", False.ToString)
        SetOption("AutosaveTime", 10.ToString)
        SetOption("DefaultAutosaveDirectory", CStr(Enums.AutoSaveDirectory.AppDataRoaming))
        SetOption("CustomAutosaveDirectory", "")
        SetOption("CustomExtensions", "")
        SetOption("DefaultDocumentFormat", CStr(Enums.DocumentFormat.Rtf))
        SetOption("DetectUrls", True.ToString)
        SetOption("AutoWordSelection", False.ToString)
        SetOption("CustomFonts", "")
        SetOption("CustomToolbox", False.ToString)
        SetOption("CustomToolboxEnabledItems", "")

        SetOption("FirstRun", "False")
    End Sub

    ''' <summary>
    ''' Any stored value other than the exact text "False", including a missing key, counts as a
    ''' first run.
    ''' </summary>
    Public Function IsFirstRun() As Boolean
        On Error Resume Next
        If GetOption("FirstRun") = "False" Then
            Return False
        Else
            Return True
        End If

    End Function

#End Region

#Region "Font"

    ''' <summary>
    ''' SelectionFont is Nothing when the selection spans several fonts; the resulting error is
    ''' skipped and the combos keep their previous text. CInt rounds half to even, so a size of 10.5
    ''' shows as 10 and 11.5 shows as 12.
    ''' </summary>
    Public Sub GetFontParamsToControls()
        On Error Resume Next
        main.cmbFont.Text = main.VTxt.Box.SelectionFont.FontFamily.Name
        main.cmbFontSize.Text = CInt(main.VTxt.Box.SelectionFont.Size)
    End Sub

    ''' <summary>
    ''' While False, SetFont and SetFontSize do nothing, so the font combos can be changed without
    ''' restyling the text.
    ''' </summary>
    Public EnableFontChange As Boolean = True
    ''' <summary>
    ''' Keeps the selection's current size and replaces its family. The new Font is built from
    ''' family and size alone, so it has regular style. With a mixed selection SelectionFont is
    ''' Nothing, the error is skipped and the text keeps its font.
    ''' </summary>
    Public Sub SetFont()
        On Error Resume Next
        If EnableFontChange Then
            If main.cmbFont.Text.Length > 0 Then
                main.VTxt.Box.SelectionFont = New Font(main.cmbFont.Text, main.VTxt.Box.SelectionFont.Size)
            End If
        End If
    End Sub

    Public Sub SetFontSize()
        On Error Resume Next
        If EnableFontChange Then
            If main.cmbFontSize.Text.Length > 0 Then
                ' IsNumeric and Single.Parse both follow the current culture: "12" gives 12 points
                ' in the selection's current family, and non-numeric text is ignored.
                If IsNumeric(main.cmbFontSize.Text) = True Then
                    main.VTxt.Box.SelectionFont = New Font(main.VTxt.Box.SelectionFont.FontFamily.Name, Single.Parse(main.cmbFontSize.Text))
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the family combo with every installed font family name, replacing any previous items.
    ''' </summary>
    Public Sub GetAllFonts()
        main.cmbFont.Items.Clear()
        For Each Family As System.Drawing.FontFamily In System.Drawing.FontFamily.Families
            main.cmbFont.Items.Add(Family.Name)
        Next
    End Sub

    ''' <summary>
    ''' With a selection, the dialog starts from and applies to the selection's font and colour.
    ''' Without one, it uses the box's default Font and ForeColor. On Error Resume Next moves on
    ''' after any failing line, so Dispose still runs.
    ''' </summary>
    Public Sub ShowFontDialog()
        On Error Resume Next
        Dim FontDialogV As New FontDialog

        If main.VTxt.Box.SelectionLength > 0 Then
            FontDialogV.Color = main.VTxt.Box.SelectionColor
            FontDialogV.Font = main.VTxt.Box.SelectionFont
        Else
            FontDialogV.Color = main.VTxt.Box.ForeColor
            FontDialogV.Font = main.VTxt.Box.Font
        End If

        FontDialogV.ShowColor = True
        FontDialogV.ShowEffects = True

        If FontDialogV.ShowDialog = Windows.Forms.DialogResult.OK Then
            If main.VTxt.Box.SelectionLength > 0 Then
                main.VTxt.Box.SelectionColor = FontDialogV.Color
                main.VTxt.Box.SelectionFont = FontDialogV.Font
            Else
                main.VTxt.Box.ForeColor = FontDialogV.Color
                main.VTxt.Box.Font = FontDialogV.Font
            End If
        End If

        FontDialogV.Dispose()

    End Sub

#End Region

#Region "Document Encryption"

    ''' <summary>
    ''' Opens the encryption form modally and hands it the path; the form's own code does all the
    ''' work.
    ''' </summary>
    Public Sub ShowEncryptionDialog(ByVal Filepath As String)
        Try
            Dim frm As New frmEncryption
            frm.Filepath = Filepath
            frm.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Properties"

    ''' <summary>
    ''' An empty argument means the current FilePath, which is not checked here and may be Nothing.
    ''' An explicit path must exist, otherwise a message is shown and no form opens.
    ''' </summary>
    Public Sub ShowPropertiesDialog(Optional ByVal File As String = "")
        Try
            If File.Length > 0 Then
                If Not My.Computer.FileSystem.FileExists(File) Then
                    MsgBox("The specified file does not exist.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Else
                File = FilePath
            End If
            Dim frm As New frmProperties
            frm.File = File
            frm.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub MsgFileNotFound(Optional ByVal File As String = "")
        If File <> "" Then
            MsgBox(File & " file does not exist.", MsgBoxStyle.Exclamation)
        Else
            MsgBox("The specified file does not exist.", MsgBoxStyle.Exclamation)
        End If
    End Sub

#End Region

#Region "Use Keys"
    ''' <summary>
    ''' Key presses that are only Ctrl, Alt (Keys.Menu) or Shift return at once, so no lookup runs
    ''' until a real key arrives with its modifiers. For example, Ctrl+Shift+S builds "Ctrl + Shift
    ''' + S", which the default list maps to SaveAs.
    ''' </summary>
    Public Sub GetKeyAct(ByVal KeyValue As Keys, ByVal Ctrl As Boolean, ByVal Alt As Boolean, ByVal Shift As Boolean)
        Try
            Dim Key As String
            Dim KeyConverter As New KeysConverter
            Dim v_Alt As String
            Dim v_Shift As String
            Dim v_Ctrl As String
            Key = ""
            Dim KeyString As String = ""

            If KeyValue = Keys.ControlKey Or KeyValue = Keys.Menu Or KeyValue = Keys.ShiftKey Then Exit Sub

            Key = KeyConverter.ConvertToString(KeyValue)

            If Ctrl Then
                v_Ctrl = "Ctrl + "
            Else
                v_Ctrl = ""
            End If

            If Alt Then
                v_Alt = "Alt + "
            Else
                v_Alt = ""
            End If

            If Shift Then
                v_Shift = "Shift + "
            Else
                v_Shift = ""
            End If

            KeyString = v_Ctrl + v_Alt + v_Shift + Key

            ConvertKeyStringToFunction(KeyString)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The key list is reloaded from disk on every call. Each line is split at "=" and both halves
    ''' are trimmed. A line without "=", such as the empty entry after a final CrLf, raises an error
    ''' that is skipped; that slot keeps the unsplit line and matches no built key text. Matching is
    ''' exact and case-sensitive, and each matching line runs, so one key bound to two actions runs
    ''' both.
    ''' </summary>
    Public Sub ConvertKeyStringToFunction(ByVal KeyString As String)
        On Error Resume Next
        GetKeysList()
        ' The clones only provide arrays of the right length; every slot is overwritten in the
        ' loop below.
        Dim Keys1() As String = KeysList.Clone
        Dim Keys2() As String = KeysList.Clone

        For x As Integer = 0 To KeysList.Length - 1
            Keys1.SetValue(Trim(Split(KeysList(x), "=")(0)), x)
            Keys2.SetValue(Trim(Split(KeysList(x), "=")(1)), x)

        Next

        For i As Integer = 0 To Keys2.Count - 1
            If Keys2(i) = KeyString Then

                Select Case Keys1(i)

                    Case "OpenText"
                        OpenTextWithDialog()

                    Case "SaveText"
                        ' Saves straight to the current path when there is one; untitled text goes
                        ' through the save dialog instead.
                        If FilePath <> Nothing Then
                            SaveText(FilePath)
                        Else
                            SaveTextWithDialog()
                        End If

                    Case "SaveAs"
                        SaveTextWithDialog()

                    Case "SaveAsPlain"
                        SaveTextWithDialog(2)

                    Case "SaveAsRtf"
                        SaveTextWithDialog(1)

                    Case "SaveAsWeb"
                        SaveTextWithDialog(4)

                    Case "SaveAsXml"
                        SaveTextWithDialog(3)

                    Case "NewText"
                        NewText()

                    Case "NewWindow"
                        Process.Start(My.Computer.FileSystem.CombinePath(My.Application.Info.DirectoryPath, My.Application.Info.AssemblyName & ".exe"))

                    Case "Print"
                        ' Printing uses the dialog and document objects on frmFile.
                        If frmFile.PrintDialogV.ShowDialog = Windows.Forms.DialogResult.OK Then
                            frmFile.PrintDocumentV.Print()
                        End If

                    Case "PrintNow"
                        frmFile.PrintDocumentV.Print()

                    Case "Encryption"
                        ' Encryption works on a file on disk, so untitled text is saved through
                        ' the dialog first; if the dialog is cancelled, the file check fails again
                        ' and nothing opens.
                        If My.Computer.FileSystem.FileExists(FilePath) Then
                            ShowEncryptionDialog(FilePath)
                        Else
                            SaveTextWithDialog()
                            If My.Computer.FileSystem.FileExists(FilePath) Then
                                ShowEncryptionDialog(FilePath)
                            End If
                        End If

                    Case "RightToLeft"
                        ' Flips the direction between Yes and No. An Inherit value counts as not
                        ' Yes, so it becomes Yes.
                        If main.VTxt.RightToLeft = Windows.Forms.RightToLeft.Yes Then
                            main.VTxt.RightToLeft = Windows.Forms.RightToLeft.No
                        Else
                            main.VTxt.RightToLeft = Windows.Forms.RightToLeft.Yes
                        End If

                    Case "WordWrap"
                        main.VTxt.Box.WordWrap = Not main.VTxt.Box.WordWrap

                    Case "ZoomBigger"
                        main.BiggerToolStripMenuItem.PerformClick()

                    Case "ZoomSmaller"
                        main.SmallerToolStripMenuItem.PerformClick()

                    Case "ZoomDefault"
                        main.DefaultSizeToolStripMenuItem.PerformClick()

                    Case "Find"
                        main.FindToolStripMenuItem2.PerformClick()

                    Case "Replace"
                        main.ReplaceToolStripMenuItem1.PerformClick()

                    Case "FindInFiles"
                        main.FindInFilesToolStripMenuItem.PerformClick()

                    Case "GoToChar"
                        main.GoToCharToolStripMenuItem.PerformClick()

                    Case "SelectText"
                        main.SelectTextToolStripMenuItem.PerformClick()

                    Case "InsertSymbol"
                        main.SymbolToolStripMenuItem.PerformClick()

                    Case "InsertTextFromFile"
                        main.TextFromFileToolStripMenuItem.PerformClick()

                    Case "InsertDate"
                        main.DateToolStripMenuItem.PerformClick()

                    Case "InsertImage"
                        main.ImageToolStripMenuItem.PerformClick()

                    Case "InsertClipart"
                        main.ClipartToolStripMenuItem.PerformClick()

                    Case "Font"
                        main.FontToolStripMenuItem.PerformClick()

                    Case "Color"
                        main.ColorToolStripMenuItem.PerformClick()

                    Case "BackColor"
                        main.BackColorToolStripMenuItem.PerformClick()

                    Case "WebPageBrowser"
                        main.WebPageBrowserToolStripMenuItem.PerformClick()

                    Case "DocumentBrowser"
                        main.DocumentBrowserToolStripMenuItem.PerformClick()

                    Case "Customize"
                        main.CustomizeToolStripMenuItem.PerformClick()

                    Case "Options"
                        main.OptionsToolStripMenuItem.PerformClick()

                    Case "HelpContent"
                        main.ContentToolStripMenuItem.PerformClick()

                    Case "HelpAbout"
                        main.AboutToolStripMenuItem.PerformClick()

                    Case "CheckForUpdates"
                        main.CheckForUpdatesToolStripMenuItem.PerformClick()

                    Case "SystemInformation"
                        main.SystemInformationToolStripMenuItem.PerformClick()

                    Case "Bold"
                        main.TextStyleChangerMain.DoBold()

                    Case "Italic"
                        main.TextStyleChangerMain.DoItalic()

                    Case "Underline"
                        main.TextStyleChangerMain.DoUnderline()

                    Case "Strikeout"
                        main.TextStyleChangerMain.DoStrikeout()

                    Case "Cut"
                        main.VTxt.Box.Cut()

                    Case "Copy"
                        main.VTxt.Box.Copy()

                    Case "Paste"
                        main.VTxt.Box.Paste()

                    Case "Clean"
                        main.EraseSelected = Not main.EraseSelected

                    Case "AllignLeft"
                        main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Left

                    Case "AllignCenter"
                        main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Center

                    Case "AllignRight"
                        main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Right

                    Case "Undo"
                        main.VTxt.Box.Undo()

                    Case "Redo"
                        main.VTxt.Box.Redo()

                    Case "Properties"
                        ShowPropertiesDialog()

                End Select

            End If

        Next

    End Sub

    ''' <summary>
    ''' Splits keys.ini on CrLf only, so a file saved with bare LF line endings comes back as a
    ''' single entry. When the file is missing, the defaults are written with a CrLf after each line
    ''' and then read back through the same split, which leaves an empty final entry.
    ''' </summary>
    Public Sub GetKeysList()
        Try
            If My.Computer.FileSystem.FileExists(KeysPath) Then
                KeysList = Split(My.Computer.FileSystem.ReadAllText(KeysPath), vbCrLf)
            Else
                Dim Txt As String = Nothing

                For i = 0 To DefaultKeysList.Count - 1
                    If i < DefaultKeysList.Count - 1 Then
                        Txt = Txt & DefaultKeysList(i) & vbCrLf
                    Else
                        Txt = Txt & DefaultKeysList(i) & vbCrLf
                    End If
                Next

                My.Computer.FileSystem.WriteAllText(KeysPath, Txt, False)
                KeysList = Split(My.Computer.FileSystem.ReadAllText(KeysPath), vbCrLf)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "System Information"
    ''' <summary>
    ''' Starts the work on a separate thread, so the registry read, the process start and any error
    ''' message do not block the caller.
    ''' </summary>
    Public Sub SystemInfo()
        Dim ForSysInfo As New Threading.Thread(AddressOf GetSysInfo)
        ForSysInfo.Start()
    End Sub

    Private Sub GetSysInfo()

        Try
            ' The msinfo Path value is read from the local machine hive. A missing key or value
            ' gives Nothing or "", Process.Start then throws, and the message is shown.
            Process.Start(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\software\microsoft\shared tools\msinfo", "Path", ""))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' StreamReader detects a byte order mark only when it first reads, which is why Peek comes
    ''' before CurrentEncoding is read. A file without a mark reports the reader's default, UTF-8.
    ''' </summary>
    Public Function GetFileEncoding(ByVal Filepath As String) As System.Text.Encoding
        Dim Reader As New StreamReader(Filepath)
        Reader.Peek()
        GetFileEncoding = Reader.CurrentEncoding
        Reader.Close()
    End Function


End Module
