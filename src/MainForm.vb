''' <summary>
''' Texter main form.
''' </summary>
Partial Public Class main
#Region "Definitions"
    ''' <summary>
    ''' Declares the Desktop Window Manager call that widens the glass frame into the client area.
    ''' The margins go ByRef, so they are marshalled as a pointer, and the returned HRESULT is not
    ''' checked anywhere in this class.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("dwmapi.dll")> _
    Public Shared Function DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, ByRef pMarinset As Side) As Integer
    End Function
    ''' <summary>
    ''' Margin block for the frame extension, with fields in the Win32 order left, right, top,
    ''' bottom. Each value is the number of pixels of glass reaching inward from that edge.
    ''' </summary>
    Public Structure Side
        Public Left As Integer
        Public Right As Integer
        Public Top As Integer
        Public Bottom As Integer
    End Structure
    ''' <summary>
    ''' Reports through its ByRef argument whether desktop composition is on, and returns an HRESULT
    ''' that the caller ignores.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("dwmapi.dll")> _
    Private Shared Function DwmIsCompositionEnabled(ByRef Enabled As Boolean) As Integer
    End Function
    ''' <summary>
    ''' Returns True only when the Desktop Window Manager says composition is on. Windows versions
    ''' with a major number of 5 or lower have no dwmapi.dll, so the call is skipped there. If the
    ''' call fails on a later version, On Error Resume Next leaves Enabled at its default of False.
    ''' </summary>
    Private Function AeroEnabled() As Boolean
        On Error Resume Next
        Dim Enabled As Boolean
        If System.Environment.OSVersion.Version.Major > 5 Then
            DwmIsCompositionEnabled(Enabled)
        Else
            Enabled = False
        End If
        Return Enabled
    End Function
#End Region
#Region "Form's Link & Initialization & Loading"
    ''' <summary>
    ''' Initializes this form.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>Admits AeroGlass.</summary>
    Dim MeAero As Boolean
    ''' <summary>Switches to/from AeroGlass.</summary>
    Public Sub SwitchAero()
        ' With composition on, the form turns black because glass shows through black client
        ' pixels, and the frame is extended down by the menu strip height so only the strip sits
        ' on glass. MeAero records which of the two looks is now applied, so tmrAero can spot a
        ' change.
        If AeroEnabled() Then
            Me.BackColor = Drawing.Color.Black
            Dim m As New Side
            m.Left = 0
            m.Right = 0
            ' Left, right and bottom stay 0, so glass reaches only the top band. A menu strip 30
            ' pixels high gives a 30 pixel glass band.
            m.Top = Me.MainMenu.Height
            m.Bottom = 0
            DwmExtendFrameIntoClientArea(Me.Handle, m)
            Me.MainMenu.BackgroundImage = My.Resources.MainFormMenu7
            MeAero = True
        Else
            ' Without glass the form falls back to a solid light blue-grey and the menu image made
            ' for that background.
            Me.BackColor = Drawing.Color.FromArgb(218, 225, 235)
            Me.MainMenu.BackgroundImage = My.Resources.MainFormMenu
            MeAero = False
        End If
    End Sub
    ''' <summary>
    ''' Begins loading in this form.
    ''' </summary>
    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors in any step are skipped so the form still opens; a failing step leaves its own
        ' work undone but does not stop the later ones.
        On Error Resume Next
        SwitchAero()
        frmFile.InitializeLifetimeService()
        Me.MainMenuStrip.Renderer = New clsMenuRenderer
        GetAllFonts()
        GetKeysList()
        ' On first run the defaults are written before LoadOptions reads them. Both branches end
        ' by loading options, so the file from the command line opens with them in force.
        If IsFirstRun() Then
            SaveDefaultOptions()
            LoadOptions()
        Else
            LoadOptions()
        End If
        ReadFromCommandLine()
        ' Set after ReadFromCommandLine, so any text it loads is already in the box when the flag
        ' goes on; what the flag does is decided inside VTxt.
        Me.VTxt.EnableTextChangeBoolean = True
        ' Gives the box keyboard focus so typing can start at once.
        Me.VTxt.Box.Select()
        ' The three tool panels are made visible only at the end of loading, after options and the
        ' command-line file are in force.
        Me.TextStyleChangerMain.Visible = True
        Me.TextClipboardEditMain.Visible = True
        Me.TextAlignChangerMain.Visible = True
    End Sub
#End Region
#Region "File Button Actions"
    '
    ' File Button Actions
    '
    Private Sub btnFile_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFile.MouseDown
        ' The File button swaps among three images: pressed on mouse down, hover on each mouse
        ' move, and plain on leave. Because MouseMove fires repeatedly, moving the pointer while
        ' the button is pressed brings the hover image back.
        Me.btnFile.Image = My.Resources.MainFormMenuFileDown
    End Sub
    Private Sub btnFile_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.MouseLeave
        Me.btnFile.Image = My.Resources.MainFormMenuFile
    End Sub
    Private Sub btnFile_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnFile.MouseMove
        Me.btnFile.Image = My.Resources.MainFormMenuFileMove
    End Sub
    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        On Error Resume Next
        ' Modal, so the main form waits until the File window closes; errors opening it are
        ' ignored.
        frmFile.ShowDialog()
    End Sub
#End Region
#Region "Edit"
    '
    'Edit
    '
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        VTxt.Box.Undo()
    End Sub
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        VTxt.Box.Redo()
    End Sub
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        VTxt.Box.Cut()
    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        VTxt.Box.Copy()
    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        VTxt.Box.Paste()
    End Sub
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' Assigning Nothing to SelectedText removes the selected text; with an empty selection the
        ' text is unchanged.
        VTxt.Box.SelectedText = Nothing
    End Sub
    ''' <summary>
    ''' Polls the box on each tick and keeps the Undo and Redo menu items in step with it, instead
    ''' of reacting to each edit.
    ''' </summary>
    Private Sub tmrContext_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrContext.Tick
        On Error Resume Next
        If VTxt.Box.CanUndo Then
            ' The item shows the box's name for the pending action, so a pending typing step reads
            ' as "Undo Typing".
            UndoToolStripMenuItem.Text = "Undo " + VTxt.Box.UndoActionName
            UndoToolStripMenuItem.Enabled = True
        Else
            UndoToolStripMenuItem.Text = "Undo"
            UndoToolStripMenuItem.Enabled = False
        End If
        If VTxt.Box.CanRedo Then
            RedoToolStripMenuItem.Text = "Redo " + Me.VTxt.Box.RedoActionName
            RedoToolStripMenuItem.Enabled = True
        Else
            RedoToolStripMenuItem.Text = "Redo"
            RedoToolStripMenuItem.Enabled = False
        End If
    End Sub
#End Region
#Region "MenuPicButtons"
    '
    'Menu PictureBox Buttons
    '
    Private Sub btnNewDocument_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnNewDocument.MouseClick
        ' Only the left button creates a new text, through TexterM.NewText; other buttons are
        ' ignored.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then TexterM.NewText()
    End Sub
#End Region
#Region "MainForm Events"
    '
    'Main Form Events
    '
    Private Sub main_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        If TexterM.TextChanged Then
            ' Starts as DialogResult.None, which matches neither Case below.
            Dim msReturn As Windows.Forms.DialogResult = Nothing
            ' A saved or opened file is named in the prompt; an untitled text gets the generic
            ' question.
            If FilePath <> Nothing Then
                ' lblQuote holds a single double-quote character, so the short path appears in
                ' quotes. For example: Do you want to save "a.txt" before closing?
                msReturn = MsgBox("Do you want to save " + Me.lblQuote.Text + " " + GetShortPath(FilePath) + Me.lblQuote.Text + " before closing?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation)
            Else
                msReturn = MsgBox("Do you want to save before closing?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Exclamation)
            End If
            ' Yes saves first and then lets the form close, unless the save failed or was
            ' cancelled. No falls through and closes without saving. Cancel sets e.Cancel to keep
            ' the form open.
            Select Case msReturn
                Case Windows.Forms.DialogResult.Yes
                    If FilePath <> Nothing Then
                        SaveText(FilePath)
                    Else
                        SaveTextWithDialog(0)
                    End If
                    e.Cancel = TexterM.TextChanged
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub
    Private Sub main_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        ' Each key press on the form goes to TexterM.GetKeyAct with the key code and the state of
        ' Ctrl, Alt and Shift, and any error there is swallowed.
        TexterM.GetKeyAct(e.KeyCode, e.Control, e.Alt, e.Shift)
    End Sub
#End Region
#Region "Find & Replace"
    '
    'Find & Replace
    '
    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        On Error Resume Next
        ' Find set to True opens the shared frmFind in find mode; the Replace items set it to
        ' False for replace mode. Show is modeless, so editing can go on while it is open.
        frmFind.Find = True
        frmFind.Show()
    End Sub
#End Region
#Region "Options"
    '
    'Options
    '
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        On Error Resume Next
        ' Modal, so the main form waits until the options window closes.
        frmOptions.ShowDialog()
    End Sub
    Private Sub CustomizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomizeToolStripMenuItem.Click
        On Error Resume Next
        ' Customizing opens the options on their tool box page.
        frmOptions.tcOptions.SelectedIndex = 2
        frmOptions.ShowDialog()
    End Sub
#End Region
#Region "Help Buttons"
    ''' <summary>
    ''' When one of the buttons from Help menu is clicked.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        On Error Resume Next
        frmAbout.ShowDialog()
    End Sub
#End Region
#Region "Font"
    ''' <summary>
    ''' When the Set as Font button is clicked, call the Set font method.
    ''' </summary>
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        On Error Resume Next
        TexterM.ShowFontDialog()
    End Sub
#End Region
#Region "Insert"
    ''' <summary>
    ''' Inserts date in the text.
    ''' </summary>
    Private Sub DateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateToolStripMenuItem.Click
        On Error Resume Next
        ' Choosing the page by its key before Show makes the Insert window open on the date page;
        ' if the window is already open, only the page changes. The image, symbol and clip art
        ' items use the same pattern with their own page keys.
        frmInsert.tcInsert.SelectedTab = frmInsert.tcInsert.TabPages("tpInsDate")
        frmInsert.Show()
    End Sub
#End Region
#Region "fileButtonPaint"
    ''' <summary>
    ''' Paints the "File" text on Create Button.
    ''' </summary>
    Private Sub btnFile_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles btnFile.Paint
        On Error Resume Next
        ' A new bold 12 point Segoe UI font is built on each paint and disposed by Using when
        ' painting ends. The text is drawn 18 pixels from the left and 3 from the top of the
        ' button, with a light brush and a dark brush passed to DrawCustomText.
        Using TextFont As New Font("Segoe UI", 12, FontStyle.Bold)
            DrawCustomText("File", e.Graphics, New Point(18, 3), TextFont, System.Drawing.Brushes.WhiteSmoke, System.Drawing.Brushes.DarkSlateGray)
        End Using
    End Sub
#End Region
#Region "Image"
    ''' <summary>
    ''' Inserts image in the text.
    ''' </summary>
    Private Sub ImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageToolStripMenuItem.Click
        On Error Resume Next
        frmInsert.tcInsert.SelectedTab = frmInsert.tcInsert.TabPages("tpInsImage")
        frmInsert.Show()
    End Sub
#End Region
#Region "Symbol"
    ''' <summary>
    ''' Inserts symbol in the text.
    ''' </summary>
    Private Sub SymbolToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SymbolToolStripMenuItem.Click
        frmInsert.tcInsert.SelectedTab = frmInsert.tcInsert.TabPages("tpInsSymbol")
        frmInsert.Show()
    End Sub
#End Region
    Private Sub ClipartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClipartToolStripMenuItem.Click
        frmInsert.tcInsert.SelectedTab = frmInsert.tcInsert.TabPages("tpInsClipart")
        frmInsert.Show()
    End Sub
#Region "Other Variables"
    '
    'Other Variables
    '
    Public Sub EraseSel()
        ' Only a non-empty selection is replaced with an empty string; with just the caret,
        ' nothing is deleted.
        If VTxt.Box.SelectionLength > 0 Then VTxt.Box.SelectedText = ""
    End Sub
    Public EraseSelected As Boolean = False
    Private Sub ReplaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceToolStripMenuItem.Click
        frmFind.Find = False
        frmFind.Show()
    End Sub
#End Region
#Region "MenuButtons and leave-enter events"
    ''' <summary>
    ''' A left click saves to the current path when one exists, and otherwise asks for one through
    ''' SaveTextWithDialog, the same choice the closing prompt makes.
    ''' </summary>
    Private Sub btnSave_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If FilePath <> Nothing Then
                SaveText(FilePath)
            Else
                SaveTextWithDialog(0)
            End If
        End If
    End Sub
    Private Sub btnPrint_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrint.MouseClick
        ' A left click prints frmFile's PrintDocumentV at once; no print dialog is shown from
        ' here.
        If e.Button = Windows.Forms.MouseButtons.Left Then frmFile.PrintDocumentV.Print()
    End Sub
    Private Sub btnUndo_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnUndo.MouseClick
        ' CanUndo is checked first, so a click with nothing to undo does nothing; the redo button
        ' below follows the same rule.
        If e.Button = Windows.Forms.MouseButtons.Left Then If VTxt.Box.CanUndo Then VTxt.Box.Undo()
    End Sub
    Private Sub btnRedo_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRedo.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then If VTxt.Box.CanRedo Then VTxt.Box.Redo()
    End Sub
    Private Sub cmbFontSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFontSize.TextChanged
        ' TextChanged fires on each keystroke in the box, so typing 12 calls SetFontSize twice,
        ' first while the text is 1 and then when it is 12.
        SetFontSize()
    End Sub
    Private Sub btnNewDocument_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnNewDocument.MouseMove
        ' Each toolbar picture button shows the selector image behind it while the pointer moves
        ' over it and clears it on leave, which gives the hover highlight.
        btnNewDocument.BackgroundImage = My.Resources.MainFormMenuSelector
    End Sub
    Private Sub btnNewDocument_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewDocument.MouseLeave
        btnNewDocument.BackgroundImage = Nothing
    End Sub
    Private Sub btnSave_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.MouseLeave
        btnSave.BackgroundImage = Nothing
    End Sub
    Private Sub btnSave_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseMove
        btnSave.BackgroundImage = My.Resources.MainFormMenuSelector
    End Sub
    Private Sub btnPrint_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrint.MouseMove
        btnPrint.BackgroundImage = My.Resources.MainFormMenuSelector
    End Sub
    Private Sub btnPrint_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.MouseLeave
        btnPrint.BackgroundImage = Nothing
    End Sub
    Private Sub btnUndo_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.MouseLeave
        btnUndo.BackgroundImage = Nothing
    End Sub
    Private Sub btnUndo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnUndo.MouseMove
        btnUndo.BackgroundImage = My.Resources.MainFormMenuSelector
    End Sub
    Private Sub btnRedo_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedo.MouseLeave
        btnRedo.BackgroundImage = Nothing
    End Sub
    Private Sub btnRedo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRedo.MouseMove
        btnRedo.BackgroundImage = My.Resources.MainFormMenuSelector
    End Sub
#End Region
#Region "View"
    '
    'View
    '
    Private Sub RightToLeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightToLeftToolStripMenuItem.Click
        On Error Resume Next
        ' Sets the reading order for the whole box, not only the selection; the next item sets it
        ' back to left to right.
        VTxt.Box.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    End Sub
    Private Sub LeftToRightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftToRightToolStripMenuItem.Click
        On Error Resume Next
        VTxt.Box.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
    Private Sub DefaultSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultSizeToolStripMenuItem.Click
        ' A ZoomFactor of 1 is normal size; the Bigger and Smaller items step it by 0.5 from
        ' there.
        VTxt.Box.ZoomFactor = 1
    End Sub
    Private Sub BiggerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiggerToolStripMenuItem.Click
        On Error Resume Next
        ' From 1, clicks give 1.5, then 2, and so on. The box accepts only factors above 1/64 and
        ' below 64, so a step that leaves that range raises an error, which is skipped and leaves
        ' the zoom as it was.
        VTxt.Box.ZoomFactor += 0.5
    End Sub
#End Region
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        VTxt.Box.SelectAll()
    End Sub
    Private Sub SmallerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmallerToolStripMenuItem.Click
        On Error Resume Next
        ' From 1, a click gives 0.5. The next step would give 0, below the box's lowest factor, so
        ' the error is skipped and the zoom stays at 0.5.
        VTxt.Box.ZoomFactor -= 0.5
    End Sub
    Private Sub FindToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem2.Click
        frmFind.Find = True
        frmFind.Show()
    End Sub
    Private Sub ReplaceToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmFind.Find = False
        frmFind.Show()
    End Sub
    Private Sub GoToCharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToCharToolStripMenuItem.Click
        On Error Resume Next
        Dim CharNumber As Integer = 0
        ' The number is 1-based and Select takes a 0-based index. Typing 1 puts the caret before
        ' the first character; typing the text length puts it before the last one. Input that is
        ' not a number fails to convert, which leaves CharNumber at 0 and exits.
        CharNumber = InputBox("Type the character number to go to. Maximum is " + VTxt.Box.Text.Length.ToString + ".")
        If CharNumber > 0 And CharNumber <= VTxt.Box.Text.Length Then
            VTxt.Box.Select(CharNumber - 1, 0)
        Else
            Exit Sub
        End If
    End Sub
    Private Sub SelectTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectTextToolStripMenuItem.Click
        On Error Resume Next
        Dim CharNumber As Integer = 0
        Dim CharCount As Integer = 0
        ' Same 1-based rule as the Go to item: a start outside 1 to the text length, or input that
        ' is not a number, exits before the count is asked for.
        CharNumber = InputBox("Type the first character number. Maximum is " + VTxt.Box.Text.Length.ToString + ".")
        If CharNumber > 0 And CharNumber <= VTxt.Box.Text.Length Then
            ' A count that is not a number fails to convert and leaves CharCount at 0, which only
            ' moves the caret.
            CharCount = InputBox("Type the amount of characters to select.")
        Else
            Exit Sub
        End If
        ' A start of 3 and a count of 4 become Select(2, 4), which selects the third through sixth
        ' characters.
        VTxt.Box.Select(CharNumber - 1, CharCount)
    End Sub
    Private Sub TextFromFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextFromFileToolStripMenuItem.Click
        Try
            Dim dio As New OpenFileDialog
            Dim FileText As String
            dio.Filter = "All Files |*.*"
            ' The file's whole text is read and inserted at the caret, replacing any selection.
            ' Read errors, such as a missing file or denied access, are shown in a message box
            ' instead of ending the program.
            If dio.ShowDialog = Windows.Forms.DialogResult.OK Then
                FileText = My.Computer.FileSystem.ReadAllText(dio.FileName)
                VTxt.Box.SelectedText = FileText
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub WordWrapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordWrapToolStripMenuItem.Click
        ' Toggles wrapping; with wrapping off, long lines run past the right edge and scroll
        ' horizontally.
        VTxt.Box.WordWrap = Not VTxt.Box.WordWrap
    End Sub
    Private Sub DocumentBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentBrowserToolStripMenuItem.Click
        DocEx.ShowHideDocEx()
    End Sub
    Private Sub WebPageBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebPageBrowserToolStripMenuItem.Click
        Dim BrowserForm As New Form
        BrowserForm.Icon = Me.Icon
        BrowserForm.Text = "Browser"
        BrowserForm.Size = New System.Drawing.Size(600, 400)
        BrowserForm.StartPosition = FormStartPosition.CenterParent
        Dim Browser As New WebBrowser
        ' A new window is built on each click. The box's plain text is given to the browser as an
        ' HTML document string, so markup in the text is rendered rather than shown as written.
        Browser.DocumentText = VTxt.Box.Text
        Browser.Dock = DockStyle.Fill
        BrowserForm.Controls.Add(Browser)
        BrowserForm.Show()
    End Sub
    Private Sub FindInFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindInFilesToolStripMenuItem.Click
        On Error Resume Next
        frmFindInFiles.Show()
    End Sub
    Private Sub ColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorToolStripMenuItem.Click
        Dim clrPop As New ColorDialog
        clrPop.AllowFullOpen = True
        clrPop.AnyColor = True
        clrPop.FullOpen = False
        ' The dialog starts on the current selection color, and the result applies only to the
        ' selection; Cancel leaves it unchanged. FullOpen False opens the basic palette, and
        ' AllowFullOpen lets the user expand it to custom colors.
        clrPop.Color = VTxt.Box.SelectionColor
        If clrPop.ShowDialog = Windows.Forms.DialogResult.OK Then
            VTxt.Box.SelectionColor = clrPop.Color
        End If
    End Sub
    Private Sub BackColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackColorToolStripMenuItem.Click
        Dim clrPop As New ColorDialog
        clrPop.AllowFullOpen = True
        clrPop.AnyColor = True
        clrPop.FullOpen = False
        ' Same dialog setup as the text color item, but for the highlight behind the selected
        ' text.
        clrPop.Color = VTxt.Box.SelectionBackColor
        If clrPop.ShowDialog = Windows.Forms.DialogResult.OK Then
            VTxt.Box.SelectionBackColor = clrPop.Color
        End If
    End Sub
    Private Sub SystemInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemInformationToolStripMenuItem.Click
        SystemInfo()
    End Sub
    Private Sub ReplaceToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplaceToolStripMenuItem1.Click
        frmFind.Find = False
        frmFind.Show()
    End Sub
    Private Sub IndexedLinesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexedLinesToolStripMenuItem.Click
        ' Modal, so the main form waits until the indexed lines window closes.
        frmIndexLines.ShowDialog()
    End Sub
    Private Sub cmbFont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFont.SelectedIndexChanged
        SetFont()
    End Sub

    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        VTxt.Box.Cut()
    End Sub
    Private Sub CopyToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem2.Click
        VTxt.Box.Copy()
    End Sub
    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        VTxt.Box.Paste()
    End Sub
    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem1.Click
        VTxt.Box.SelectedText = Nothing
    End Sub
    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        VTxt.Box.SelectAll()
    End Sub
    Private Sub UPPERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UPPERToolStripMenuItem.Click
        ' Changes the case of the selected text only; the all-text items below convert everything
        ' by replacing the box's Text.
        VTxt.Box.SelectedText = StrConv(VTxt.Box.SelectedText, VbStrConv.Uppercase)
    End Sub
    Private Sub UPPERALLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UPPERALLToolStripMenuItem.Click
        VTxt.Box.Text = StrConv(VTxt.Box.Text, VbStrConv.Uppercase)
    End Sub
    Private Sub LowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerToolStripMenuItem.Click
        VTxt.Box.SelectedText = StrConv(VTxt.Box.SelectedText, VbStrConv.Lowercase)
    End Sub
    Private Sub LowerAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerAllToolStripMenuItem.Click
        VTxt.Box.Text = StrConv(VTxt.Box.Text, VbStrConv.Lowercase)
    End Sub
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        On Error Resume Next
        ' The clipboard can be held by another program, in which case Clear raises an error that
        ' is skipped here.
        Clipboard.Clear()
    End Sub
    Private Sub FileNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileNameToolStripMenuItem.Click
        On Error Resume Next
        ' For the path C:\Docs\a.txt this copies a.txt; the next item copies C:\Docs, and the one
        ' after copies the whole path. With no file path, none of them touches the clipboard.
        If FilePath <> Nothing Then Clipboard.SetText(My.Computer.FileSystem.GetName(FilePath))
    End Sub
    Private Sub FilePathToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilePathToolStripMenuItem.Click
        On Error Resume Next
        If FilePath <> Nothing Then Clipboard.SetText(My.Computer.FileSystem.GetParentPath(FilePath))
    End Sub
    Private Sub FullFIleNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullFIleNameToolStripMenuItem.Click
        On Error Resume Next
        If FilePath <> Nothing Then Clipboard.SetText(FilePath)
    End Sub
    Private Sub CloneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim Caret As Integer = VTxt.Box.GetLineFromCharIndex(VTxt.Box.SelectionStart)
        VTxt.Box.Lines(Caret) = VTxt.Box.Lines(Caret) + vbCrLf + VTxt.Box.Lines(Caret)
    End Sub
    Private Sub XmlReaderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmlReaderToolStripMenuItem.Click
        ' With no current path, frmXml keeps whatever XMLFilePath it already had.
        If FilePath <> Nothing Then frmXml.XMLFilePath = FilePath
        frmXml.Show()
    End Sub
    ''' <summary>
    ''' Saves only when TexterM reports unsaved changes. Text tied to an open file is saved in
    ''' place, and untitled text goes to a new file in the autosave folder chosen in the options.
    ''' </summary>
    Private Sub tmrAutosave_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAutosave.Tick
        On Error Resume Next
        If TexterM.TextChanged Then
            If IsOpen() Then
                SaveText(FilePath)
            Else
                Dim DefaultDirectory As String = ""
                Dim FileName As String = ""
                Select Case DefaultAutosaveDirectory
                    Case Enums.AutoSaveDirectory.MyDocuments
                        DefaultDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                    Case Enums.AutoSaveDirectory.Desktop
                        DefaultDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                    Case Enums.AutoSaveDirectory.ProgramFiles
                        DefaultDirectory = My.Computer.FileSystem.SpecialDirectories.ProgramFiles
                    Case Enums.AutoSaveDirectory.Programs
                        DefaultDirectory = My.Computer.FileSystem.SpecialDirectories.Programs
                    Case Enums.AutoSaveDirectory.Temp
                        DefaultDirectory = My.Computer.FileSystem.SpecialDirectories.Temp
                    Case Enums.AutoSaveDirectory.AppDataRoaming
                        DefaultDirectory = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
                    Case Enums.AutoSaveDirectory.Custom
                        ' A custom folder that no longer exists resets the setting to My
                        ' Documents, so later ticks use My Documents without checking the custom
                        ' folder again.
                        If My.Computer.FileSystem.DirectoryExists(CustomAutosaveDirectory) Then
                            DefaultDirectory = CustomAutosaveDirectory
                        Else
                            DefaultAutosaveDirectory = Enums.AutoSaveDirectory.MyDocuments
                            DefaultDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                        End If
                End Select
                ' The folder is checked again, and if it is missing nothing is saved on this tick.
                If My.Computer.FileSystem.DirectoryExists(DefaultDirectory) Then
                    Dim explicitExtension As String
                    If RtfMode Then explicitExtension = ".rtf" Else explicitExtension = ".txt"
                    ' The name joins day, month, year, hour, minute, second and millisecond with
                    ' no separators or padding. It then adds .rtf in rich text mode or .txt
                    ' otherwise.
                    FileName = DefaultDirectory + "\Document_" + System.DateTime.Now.Day.ToString + System.DateTime.Now.Month.ToString + System.DateTime.Now.Year.ToString + System.DateTime.Now.Hour.ToString + System.DateTime.Now.Minute.ToString + System.DateTime.Now.Second.ToString + System.DateTime.Now.Millisecond.ToString + explicitExtension
                    SaveText(FileName)
                End If
            End If
        End If
    End Sub
    Private Sub ContentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentToolStripMenuItem.Click
        Try
            ' Opens the help page with the program registered for .htm files. If the page is
            ' missing, a message says so, and a failure to start it is shown as its error text.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\Help\index.htm") Then
                Process.Start(My.Application.Info.DirectoryPath + "\Help\index.htm")
            Else
                MsgBox("The help content is not installed.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub LeftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftToolStripMenuItem.Click
        ' The alignment applies to every paragraph the selection touches; the center and right
        ' items work the same way.
        VTxt.Box.SelectionAlignment = HorizontalAlignment.Left
    End Sub
    Private Sub CenterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CenterToolStripMenuItem.Click
        VTxt.Box.SelectionAlignment = HorizontalAlignment.Center
    End Sub
    Private Sub RightToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightToolStripMenuItem.Click
        VTxt.Box.SelectionAlignment = HorizontalAlignment.Right
    End Sub
    Private Sub BulletToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BulletToolStripMenuItem.Click
        On Error Resume Next
        ' Toggles bullets on the selection's paragraphs; errors are ignored.
        VTxt.Box.SelectionBullet = Not VTxt.Box.SelectionBullet
    End Sub
    Private Sub RulerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RulerToolStripMenuItem.Click
        ' Shows or hides the ruler panel inside VTxt.
        VTxt.pnlRuler.Visible = Not VTxt.pnlRuler.Visible
    End Sub
    Private Sub CustomFontToolStripComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomFontToolStripComboBox.SelectedIndexChanged
        On Error Resume Next
        If CustomFontToolStripComboBox.Text.Length > 0 Then
            ' The chosen font name is applied at the selection's current size. When the selection
            ' mixes fonts, SelectionFont is Nothing and the size lookup fails; the error is
            ' skipped, so nothing changes. Focus then goes back to the box.
            VTxt.Box.SelectionFont = New System.Drawing.Font(CustomFontToolStripComboBox.Text, VTxt.Box.SelectionFont.Size)
            VTxt.Box.Focus()
        End If
    End Sub
    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        On Error Resume Next
        ' Opens the WebSite value with the system's default handler; errors are ignored.
        Process.Start(WebSite)
    End Sub
    Private Sub CopyAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAllToolStripMenuItem.Click
        On Error Resume Next
        ' Selects all before copying, so the whole text ends up selected in the box as well as on
        ' the clipboard.
        VTxt.Box.SelectAll()
        VTxt.Box.Copy()
    End Sub
    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        On Error Resume Next
        frmMail.ShowDialog()
    End Sub
    ''' <summary>
    ''' Copies the current file into a folder the user picks. Picking the file's own folder shows a
    ''' message and jumps back to StartCopy to ask again, and Cancel ends the copy.
    ''' </summary>
    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click
        On Error Resume Next
StartCopy:
        If FilePath <> Nothing Then
            Dim fbrBrowser As New FolderBrowserDialog
            fbrBrowser.ShowNewFolderButton = True
            If fbrBrowser.ShowDialog = Windows.Forms.DialogResult.OK Then
                If My.Computer.FileSystem.GetParentPath(FilePath) = fbrBrowser.SelectedPath Then
                    MsgBox("Please select another folder.", MsgBoxStyle.Information)
                    GoTo StartCopy
                End If
                ' The destination keeps the file name, so C:\Docs\a.txt copied to D:\Backup
                ' becomes D:\Backup\a.txt. An existing file there is overwritten only after the
                ' user answers Yes.
                If My.Computer.FileSystem.FileExists(fbrBrowser.SelectedPath + "\" + My.Computer.FileSystem.GetName(FilePath)) Then
                    If MsgBox("A file with the same name already exists." + vbNewLine + "Do you want to replace it?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        My.Computer.FileSystem.CopyFile(FilePath, fbrBrowser.SelectedPath + "\" + My.Computer.FileSystem.GetName(FilePath), True)
                    End If
                Else
                    My.Computer.FileSystem.CopyFile(FilePath, fbrBrowser.SelectedPath + "\" + My.Computer.FileSystem.GetName(FilePath), True)
                End If
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
    End Sub
    Private Sub ReadModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadModeToolStripMenuItem.Click
        On Error Resume Next
        frmReader.Show()
    End Sub
    Private Sub btnHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpAbout.Click

    End Sub
    ''' <summary>
    ''' Any mouse button opens About here, unlike the toolbar buttons, which react only to the left
    ''' button.
    ''' </summary>
    Private Sub btnHelpAbout_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnHelpAbout.MouseClick
        frmAbout.ShowDialog()
    End Sub
    Private Sub btnHelpAbout_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpAbout.MouseLeave
        btnHelpAbout.BackgroundImage = Nothing
    End Sub
    Private Sub btnHelpAbout_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnHelpAbout.MouseMove
        btnHelpAbout.BackgroundImage = My.Resources.MainFormMenuSelector
    End Sub
    Private Sub tmrAero_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAero.Tick
        ' Polls composition so that turning glass on or off while the program runs re-skins the
        ' form. MeAero is then refreshed from a new query.
        If MeAero <> AeroEnabled() Then
            SwitchAero()
            MeAero = AeroEnabled()
        End If
    End Sub
End Class
