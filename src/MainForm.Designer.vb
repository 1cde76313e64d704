<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.tmrContext = New System.Windows.Forms.Timer(Me.components)
        Me.textContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrAutosave = New System.Windows.Forms.Timer(Me.components)
        Me.CenterPanel = New System.Windows.Forms.Panel()
        Me.MainMenu = New System.Windows.Forms.Panel()
        Me.btnHelpAbout = New System.Windows.Forms.PictureBox()
        Me.lblQuote = New System.Windows.Forms.Label()
        Me.btnRedo = New System.Windows.Forms.PictureBox()
        Me.btnUndo = New System.Windows.Forms.PictureBox()
        Me.pct_sep_2 = New System.Windows.Forms.PictureBox()
        Me.btnPrint = New System.Windows.Forms.PictureBox()
        Me.btnSave = New System.Windows.Forms.PictureBox()
        Me.btnNewDocument = New System.Windows.Forms.PictureBox()
        Me.pct_sep1 = New System.Windows.Forms.PictureBox()
        Me.btnFile = New System.Windows.Forms.PictureBox()
        Me.pnlToolBox = New System.Windows.Forms.Panel()
        Me.cmbFont = New System.Windows.Forms.ComboBox()
        Me.cmbFontSize = New System.Windows.Forms.ComboBox()
        Me.MenuStripMain = New System.Windows.Forms.MenuStrip()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToLeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WordWrapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BiggerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmallerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.RulerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReadModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.CaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UPPERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UPPERALLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.LowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowerAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilePathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullFIleNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplaceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindInFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.GoToCharToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SymbolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.DateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClipartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.IndexedLinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomFontToolStripComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.BulletToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XmlReaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebPageBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.SystemInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrAero = New System.Windows.Forms.Timer(Me.components)
        Me.VTxt = New Texter.vText()
        Me.ToolboxMain = New Texter.Toolbox()
        Me.TextClipboardEditMain = New Texter.TextClipboardEdit()
        Me.TextAlignChangerMain = New Texter.TextAlignChanger()
        Me.TextStyleChangerMain = New Texter.TextStyleChanger()
        Me.LabelTimerMain = New Texter.LabelTimer()
        Me.textContext.SuspendLayout()
        Me.CenterPanel.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        CType(Me.btnHelpAbout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnRedo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnUndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_sep_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnNewDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_sep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlToolBox.SuspendLayout()
        Me.MenuStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tmrContext
        '
        Me.tmrContext.Enabled = True
        Me.tmrContext.Interval = 1
        '
        'textContext
        '
        Me.textContext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.textContext.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.textContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator1, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.ToolStripSeparator2, Me.FindToolStripMenuItem, Me.ReplaceToolStripMenuItem, Me.ToolStripSeparator6, Me.SelectAllToolStripMenuItem})
        Me.textContext.Name = "textContext"
        Me.textContext.Size = New System.Drawing.Size(121, 220)
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(117, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = My.Resources.Resources.toolboxCut
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.toolboxCopy
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.toolboxPaste
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(117, 6)
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Image = My.Resources.Resources.toolboxZoom
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.FindToolStripMenuItem.Text = "Find"
        '
        'ReplaceToolStripMenuItem
        '
        Me.ReplaceToolStripMenuItem.Name = "ReplaceToolStripMenuItem"
        Me.ReplaceToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ReplaceToolStripMenuItem.Text = "Replace"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(117, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'CenterPanel
        '
        Me.CenterPanel.Controls.Add(Me.VTxt)
        Me.CenterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CenterPanel.Location = New System.Drawing.Point(0, 80)
        Me.CenterPanel.Name = "CenterPanel"
        Me.CenterPanel.Size = New System.Drawing.Size(592, 286)
        Me.CenterPanel.TabIndex = 3
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.Color.Transparent
        Me.MainMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainMenu.Controls.Add(Me.btnHelpAbout)
        Me.MainMenu.Controls.Add(Me.LabelTimerMain)
        Me.MainMenu.Controls.Add(Me.lblQuote)
        Me.MainMenu.Controls.Add(Me.btnRedo)
        Me.MainMenu.Controls.Add(Me.btnUndo)
        Me.MainMenu.Controls.Add(Me.pct_sep_2)
        Me.MainMenu.Controls.Add(Me.btnPrint)
        Me.MainMenu.Controls.Add(Me.btnSave)
        Me.MainMenu.Controls.Add(Me.btnNewDocument)
        Me.MainMenu.Controls.Add(Me.pct_sep1)
        Me.MainMenu.Controls.Add(Me.btnFile)
        Me.MainMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(592, 26)
        Me.MainMenu.TabIndex = 0
        '
        'btnHelpAbout
        '
        Me.btnHelpAbout.BackColor = System.Drawing.Color.Transparent
        Me.btnHelpAbout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnHelpAbout.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnHelpAbout.Image = My.Resources.Resources.help16
        Me.btnHelpAbout.Location = New System.Drawing.Point(566, 0)
        Me.btnHelpAbout.Name = "btnHelpAbout"
        Me.btnHelpAbout.Size = New System.Drawing.Size(26, 26)
        Me.btnHelpAbout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnHelpAbout.TabIndex = 9
        Me.btnHelpAbout.TabStop = False
        '
        'lblQuote
        '
        Me.lblQuote.AutoSize = True
        Me.lblQuote.BackColor = System.Drawing.Color.Transparent
        Me.lblQuote.Location = New System.Drawing.Point(581, 0)
        Me.lblQuote.Name = "lblQuote"
        Me.lblQuote.Size = New System.Drawing.Size(11, 13)
        Me.lblQuote.TabIndex = 7
        Me.lblQuote.Text = """"
        Me.lblQuote.Visible = False
        '
        'btnRedo
        '
        Me.btnRedo.BackColor = System.Drawing.Color.Transparent
        Me.btnRedo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRedo.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRedo.Image = My.Resources.Resources.redo16
        Me.btnRedo.Location = New System.Drawing.Point(180, 0)
        Me.btnRedo.Name = "btnRedo"
        Me.btnRedo.Size = New System.Drawing.Size(26, 26)
        Me.btnRedo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnRedo.TabIndex = 6
        Me.btnRedo.TabStop = False
        '
        'btnUndo
        '
        Me.btnUndo.BackColor = System.Drawing.Color.Transparent
        Me.btnUndo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUndo.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnUndo.Image = My.Resources.Resources.undo16
        Me.btnUndo.Location = New System.Drawing.Point(154, 0)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(26, 26)
        Me.btnUndo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnUndo.TabIndex = 5
        Me.btnUndo.TabStop = False
        '
        'pct_sep_2
        '
        Me.pct_sep_2.BackColor = System.Drawing.Color.Transparent
        Me.pct_sep_2.Dock = System.Windows.Forms.DockStyle.Left
        Me.pct_sep_2.Image = My.Resources.Resources.seperator
        Me.pct_sep_2.Location = New System.Drawing.Point(151, 0)
        Me.pct_sep_2.Name = "pct_sep_2"
        Me.pct_sep_2.Size = New System.Drawing.Size(3, 26)
        Me.pct_sep_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pct_sep_2.TabIndex = 7
        Me.pct_sep_2.TabStop = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPrint.Image = My.Resources.Resources.documents16
        Me.btnPrint.Location = New System.Drawing.Point(125, 0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(26, 26)
        Me.btnPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSave.Image = My.Resources.Resources.save16
        Me.btnSave.Location = New System.Drawing.Point(99, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(26, 26)
        Me.btnSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnSave.TabIndex = 4
        Me.btnSave.TabStop = False
        '
        'btnNewDocument
        '
        Me.btnNewDocument.BackColor = System.Drawing.Color.Transparent
        Me.btnNewDocument.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnNewDocument.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnNewDocument.Image = My.Resources.Resources.file16
        Me.btnNewDocument.Location = New System.Drawing.Point(73, 0)
        Me.btnNewDocument.Name = "btnNewDocument"
        Me.btnNewDocument.Size = New System.Drawing.Size(26, 26)
        Me.btnNewDocument.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnNewDocument.TabIndex = 3
        Me.btnNewDocument.TabStop = False
        '
        'pct_sep1
        '
        Me.pct_sep1.BackColor = System.Drawing.Color.Transparent
        Me.pct_sep1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pct_sep1.Image = My.Resources.Resources.seperator
        Me.pct_sep1.Location = New System.Drawing.Point(70, 0)
        Me.pct_sep1.Name = "pct_sep1"
        Me.pct_sep1.Size = New System.Drawing.Size(3, 26)
        Me.pct_sep1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pct_sep1.TabIndex = 2
        Me.pct_sep1.TabStop = False
        '
        'btnFile
        '
        Me.btnFile.BackColor = System.Drawing.Color.Transparent
        Me.btnFile.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnFile.Image = My.Resources.Resources.MainFormMenuFile
        Me.btnFile.Location = New System.Drawing.Point(0, 0)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(70, 26)
        Me.btnFile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnFile.TabIndex = 1
        Me.btnFile.TabStop = False
        '
        'pnlToolBox
        '
        Me.pnlToolBox.BackColor = System.Drawing.Color.Transparent
        Me.pnlToolBox.BackgroundImage = My.Resources.Resources.MainToolBoxBack
        Me.pnlToolBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlToolBox.Controls.Add(Me.cmbFont)
        Me.pnlToolBox.Controls.Add(Me.ToolboxMain)
        Me.pnlToolBox.Controls.Add(Me.TextClipboardEditMain)
        Me.pnlToolBox.Controls.Add(Me.TextAlignChangerMain)
        Me.pnlToolBox.Controls.Add(Me.TextStyleChangerMain)
        Me.pnlToolBox.Controls.Add(Me.cmbFontSize)
        Me.pnlToolBox.Controls.Add(Me.MenuStripMain)
        Me.pnlToolBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlToolBox.Location = New System.Drawing.Point(0, 26)
        Me.pnlToolBox.Name = "pnlToolBox"
        Me.pnlToolBox.Size = New System.Drawing.Size(592, 54)
        Me.pnlToolBox.TabIndex = 2
        '
        'cmbFont
        '
        Me.cmbFont.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbFont.BackColor = System.Drawing.Color.White
        Me.cmbFont.DropDownHeight = 400
        Me.cmbFont.DropDownWidth = 250
        Me.cmbFont.FormattingEnabled = True
        Me.cmbFont.IntegralHeight = False
        Me.cmbFont.Location = New System.Drawing.Point(7, 28)
        Me.cmbFont.Name = "cmbFont"
        Me.cmbFont.Size = New System.Drawing.Size(98, 21)
        Me.cmbFont.TabIndex = 1
        '
        'cmbFontSize
        '
        Me.cmbFontSize.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbFontSize.DropDownHeight = 300
        Me.cmbFontSize.FormattingEnabled = True
        Me.cmbFontSize.IntegralHeight = False
        Me.cmbFontSize.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.cmbFontSize.Location = New System.Drawing.Point(104, 28)
        Me.cmbFontSize.Name = "cmbFontSize"
        Me.cmbFontSize.Size = New System.Drawing.Size(43, 21)
        Me.cmbFontSize.TabIndex = 2
        '
        'MenuStripMain
        '
        Me.MenuStripMain.BackColor = System.Drawing.Color.Transparent
        Me.MenuStripMain.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.EditToolStripMenuItem, Me.FindToolStripMenuItem1, Me.InsertToolStripMenuItem, Me.FormatToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripMain.Name = "MenuStripMain"
        Me.MenuStripMain.Size = New System.Drawing.Size(592, 24)
        Me.MenuStripMain.TabIndex = 0
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightToLeftToolStripMenuItem, Me.LeftToRightToolStripMenuItem, Me.WordWrapToolStripMenuItem, Me.ToolStripSeparator4, Me.BiggerToolStripMenuItem, Me.SmallerToolStripMenuItem, Me.DefaultSizeToolStripMenuItem, Me.ToolStripSeparator15, Me.RulerToolStripMenuItem, Me.ToolStripSeparator21, Me.ReadModeToolStripMenuItem})
        Me.ViewToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'RightToLeftToolStripMenuItem
        '
        Me.RightToLeftToolStripMenuItem.Name = "RightToLeftToolStripMenuItem"
        Me.RightToLeftToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.RightToLeftToolStripMenuItem.Text = "Right to Left"
        '
        'LeftToRightToolStripMenuItem
        '
        Me.LeftToRightToolStripMenuItem.Name = "LeftToRightToolStripMenuItem"
        Me.LeftToRightToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.LeftToRightToolStripMenuItem.Text = "Left to Right"
        '
        'WordWrapToolStripMenuItem
        '
        Me.WordWrapToolStripMenuItem.Name = "WordWrapToolStripMenuItem"
        Me.WordWrapToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.WordWrapToolStripMenuItem.Text = "Word Wrap"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(135, 6)
        '
        'BiggerToolStripMenuItem
        '
        Me.BiggerToolStripMenuItem.Name = "BiggerToolStripMenuItem"
        Me.BiggerToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.BiggerToolStripMenuItem.Text = "Bigger"
        '
        'SmallerToolStripMenuItem
        '
        Me.SmallerToolStripMenuItem.Name = "SmallerToolStripMenuItem"
        Me.SmallerToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SmallerToolStripMenuItem.Text = "Smaller"
        '
        'DefaultSizeToolStripMenuItem
        '
        Me.DefaultSizeToolStripMenuItem.Name = "DefaultSizeToolStripMenuItem"
        Me.DefaultSizeToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.DefaultSizeToolStripMenuItem.Text = "Default Size"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(135, 6)
        '
        'RulerToolStripMenuItem
        '
        Me.RulerToolStripMenuItem.Name = "RulerToolStripMenuItem"
        Me.RulerToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.RulerToolStripMenuItem.Text = "Ruler"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(135, 6)
        '
        'ReadModeToolStripMenuItem
        '
        Me.ReadModeToolStripMenuItem.Name = "ReadModeToolStripMenuItem"
        Me.ReadModeToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ReadModeToolStripMenuItem.Text = "Read Mode"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem2, Me.CopyAllToolStripMenuItem, Me.PasteToolStripMenuItem1, Me.DeleteToolStripMenuItem1, Me.SelectAllToolStripMenuItem1, Me.ToolStripSeparator17, Me.CaseToolStripMenuItem, Me.ToolStripSeparator20, Me.ClipboardToolStripMenuItem})
        Me.EditToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem2
        '
        Me.CopyToolStripMenuItem2.Name = "CopyToolStripMenuItem2"
        Me.CopyToolStripMenuItem2.Size = New System.Drawing.Size(125, 22)
        Me.CopyToolStripMenuItem2.Text = "Copy"
        '
        'CopyAllToolStripMenuItem
        '
        Me.CopyAllToolStripMenuItem.Name = "CopyAllToolStripMenuItem"
        Me.CopyAllToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.CopyAllToolStripMenuItem.Text = "Copy All"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'DeleteToolStripMenuItem1
        '
        Me.DeleteToolStripMenuItem1.Name = "DeleteToolStripMenuItem1"
        Me.DeleteToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.DeleteToolStripMenuItem1.Text = "Delete"
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(122, 6)
        '
        'CaseToolStripMenuItem
        '
        Me.CaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UPPERToolStripMenuItem, Me.UPPERALLToolStripMenuItem, Me.ToolStripSeparator16, Me.LowerToolStripMenuItem, Me.LowerAllToolStripMenuItem})
        Me.CaseToolStripMenuItem.Name = "CaseToolStripMenuItem"
        Me.CaseToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.CaseToolStripMenuItem.Text = "Case"
        '
        'UPPERToolStripMenuItem
        '
        Me.UPPERToolStripMenuItem.Name = "UPPERToolStripMenuItem"
        Me.UPPERToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.UPPERToolStripMenuItem.Text = "UPPER"
        '
        'UPPERALLToolStripMenuItem
        '
        Me.UPPERALLToolStripMenuItem.Name = "UPPERALLToolStripMenuItem"
        Me.UPPERALLToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.UPPERALLToolStripMenuItem.Text = "UPPER ALL"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(124, 6)
        '
        'LowerToolStripMenuItem
        '
        Me.LowerToolStripMenuItem.Name = "LowerToolStripMenuItem"
        Me.LowerToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.LowerToolStripMenuItem.Text = "lower"
        '
        'LowerAllToolStripMenuItem
        '
        Me.LowerAllToolStripMenuItem.Name = "LowerAllToolStripMenuItem"
        Me.LowerAllToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.LowerAllToolStripMenuItem.Text = "lower all"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(122, 6)
        Me.ToolStripSeparator20.Visible = False
        '
        'ClipboardToolStripMenuItem
        '
        Me.ClipboardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem1, Me.ToolStripSeparator14, Me.ClearToolStripMenuItem})
        Me.ClipboardToolStripMenuItem.Name = "ClipboardToolStripMenuItem"
        Me.ClipboardToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.ClipboardToolStripMenuItem.Text = "Clipboard"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileNameToolStripMenuItem, Me.FilePathToolStripMenuItem, Me.FullFIleNameToolStripMenuItem, Me.ToolStripSeparator22, Me.FileToolStripMenuItem})
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(100, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'FileNameToolStripMenuItem
        '
        Me.FileNameToolStripMenuItem.Name = "FileNameToolStripMenuItem"
        Me.FileNameToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FileNameToolStripMenuItem.Text = "File Name"
        '
        'FilePathToolStripMenuItem
        '
        Me.FilePathToolStripMenuItem.Name = "FilePathToolStripMenuItem"
        Me.FilePathToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FilePathToolStripMenuItem.Text = "File Path"
        '
        'FullFIleNameToolStripMenuItem
        '
        Me.FullFIleNameToolStripMenuItem.Name = "FullFIleNameToolStripMenuItem"
        Me.FullFIleNameToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FullFIleNameToolStripMenuItem.Text = "Full File Name"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(143, 6)
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(97, 6)
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.ClearToolStripMenuItem.Text = "Clear"
        '
        'FindToolStripMenuItem1
        '
        Me.FindToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindToolStripMenuItem2, Me.ReplaceToolStripMenuItem1, Me.ToolStripSeparator9, Me.FindInFilesToolStripMenuItem, Me.ToolStripSeparator7, Me.GoToCharToolStripMenuItem, Me.SelectTextToolStripMenuItem})
        Me.FindToolStripMenuItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.FindToolStripMenuItem1.Name = "FindToolStripMenuItem1"
        Me.FindToolStripMenuItem1.Size = New System.Drawing.Size(42, 20)
        Me.FindToolStripMenuItem1.Text = "&Find"
        '
        'FindToolStripMenuItem2
        '
        Me.FindToolStripMenuItem2.Name = "FindToolStripMenuItem2"
        Me.FindToolStripMenuItem2.Size = New System.Drawing.Size(136, 22)
        Me.FindToolStripMenuItem2.Text = "Find"
        '
        'ReplaceToolStripMenuItem1
        '
        Me.ReplaceToolStripMenuItem1.Name = "ReplaceToolStripMenuItem1"
        Me.ReplaceToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.ReplaceToolStripMenuItem1.Text = "Replace"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(133, 6)
        '
        'FindInFilesToolStripMenuItem
        '
        Me.FindInFilesToolStripMenuItem.Name = "FindInFilesToolStripMenuItem"
        Me.FindInFilesToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.FindInFilesToolStripMenuItem.Text = "Find in Files"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(133, 6)
        '
        'GoToCharToolStripMenuItem
        '
        Me.GoToCharToolStripMenuItem.Name = "GoToCharToolStripMenuItem"
        Me.GoToCharToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.GoToCharToolStripMenuItem.Text = "Go to Char"
        '
        'SelectTextToolStripMenuItem
        '
        Me.SelectTextToolStripMenuItem.Name = "SelectTextToolStripMenuItem"
        Me.SelectTextToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.SelectTextToolStripMenuItem.Text = "Select Text"
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SymbolToolStripMenuItem, Me.TextFromFileToolStripMenuItem, Me.ToolStripSeparator11, Me.DateToolStripMenuItem, Me.ToolStripSeparator12, Me.ImageToolStripMenuItem, Me.ClipartToolStripMenuItem, Me.ToolStripSeparator13, Me.IndexedLinesToolStripMenuItem})
        Me.InsertToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.InsertToolStripMenuItem.Text = "&Insert"
        '
        'SymbolToolStripMenuItem
        '
        Me.SymbolToolStripMenuItem.Name = "SymbolToolStripMenuItem"
        Me.SymbolToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SymbolToolStripMenuItem.Text = "Symbol"
        '
        'TextFromFileToolStripMenuItem
        '
        Me.TextFromFileToolStripMenuItem.Name = "TextFromFileToolStripMenuItem"
        Me.TextFromFileToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.TextFromFileToolStripMenuItem.Text = "Text from File"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(141, 6)
        '
        'DateToolStripMenuItem
        '
        Me.DateToolStripMenuItem.Name = "DateToolStripMenuItem"
        Me.DateToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.DateToolStripMenuItem.Text = "Date"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(141, 6)
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        Me.ImageToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ImageToolStripMenuItem.Text = "Image"
        '
        'ClipartToolStripMenuItem
        '
        Me.ClipartToolStripMenuItem.Name = "ClipartToolStripMenuItem"
        Me.ClipartToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ClipartToolStripMenuItem.Text = "Clipart"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(141, 6)
        '
        'IndexedLinesToolStripMenuItem
        '
        Me.IndexedLinesToolStripMenuItem.Name = "IndexedLinesToolStripMenuItem"
        Me.IndexedLinesToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.IndexedLinesToolStripMenuItem.Text = "Indexed Lines"
        '
        'FormatToolStripMenuItem
        '
        Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.CustomFontToolStripComboBox, Me.ToolStripSeparator8, Me.ColorToolStripMenuItem, Me.BackColorToolStripMenuItem, Me.ToolStripSeparator18, Me.BulletToolStripMenuItem, Me.AllignToolStripMenuItem})
        Me.FormatToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
        Me.FormatToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.FormatToolStripMenuItem.Text = "&Format"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'CustomFontToolStripComboBox
        '
        Me.CustomFontToolStripComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CustomFontToolStripComboBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CustomFontToolStripComboBox.Name = "CustomFontToolStripComboBox"
        Me.CustomFontToolStripComboBox.Size = New System.Drawing.Size(121, 23)
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(178, 6)
        '
        'ColorToolStripMenuItem
        '
        Me.ColorToolStripMenuItem.Name = "ColorToolStripMenuItem"
        Me.ColorToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ColorToolStripMenuItem.Text = "Color"
        '
        'BackColorToolStripMenuItem
        '
        Me.BackColorToolStripMenuItem.Name = "BackColorToolStripMenuItem"
        Me.BackColorToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.BackColorToolStripMenuItem.Text = "Back Color"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(178, 6)
        '
        'BulletToolStripMenuItem
        '
        Me.BulletToolStripMenuItem.Name = "BulletToolStripMenuItem"
        Me.BulletToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.BulletToolStripMenuItem.Text = "Bullet"
        '
        'AllignToolStripMenuItem
        '
        Me.AllignToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem, Me.CenterToolStripMenuItem, Me.RightToolStripMenuItem})
        Me.AllignToolStripMenuItem.Name = "AllignToolStripMenuItem"
        Me.AllignToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AllignToolStripMenuItem.Text = "Allign"
        Me.AllignToolStripMenuItem.Visible = False
        '
        'LeftToolStripMenuItem
        '
        Me.LeftToolStripMenuItem.Name = "LeftToolStripMenuItem"
        Me.LeftToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.LeftToolStripMenuItem.Text = "Left"
        '
        'CenterToolStripMenuItem
        '
        Me.CenterToolStripMenuItem.Name = "CenterToolStripMenuItem"
        Me.CenterToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.CenterToolStripMenuItem.Text = "Center"
        '
        'RightToolStripMenuItem
        '
        Me.RightToolStripMenuItem.Name = "RightToolStripMenuItem"
        Me.RightToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.RightToolStripMenuItem.Text = "Right"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XmlReaderToolStripMenuItem, Me.WebPageBrowserToolStripMenuItem, Me.DocumentBrowserToolStripMenuItem, Me.ToolStripSeparator5, Me.CustomizeToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'XmlReaderToolStripMenuItem
        '
        Me.XmlReaderToolStripMenuItem.Name = "XmlReaderToolStripMenuItem"
        Me.XmlReaderToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.XmlReaderToolStripMenuItem.Text = "XML Reader"
        '
        'WebPageBrowserToolStripMenuItem
        '
        Me.WebPageBrowserToolStripMenuItem.Name = "WebPageBrowserToolStripMenuItem"
        Me.WebPageBrowserToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.WebPageBrowserToolStripMenuItem.Text = "Web Page Browser"
        '
        'DocumentBrowserToolStripMenuItem
        '
        Me.DocumentBrowserToolStripMenuItem.Name = "DocumentBrowserToolStripMenuItem"
        Me.DocumentBrowserToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.DocumentBrowserToolStripMenuItem.Text = "Document Browser"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(169, 6)
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CustomizeToolStripMenuItem.Text = "Customize"
        Me.CustomizeToolStripMenuItem.Visible = False
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ToolStripSeparator3, Me.ReportABugToolStripMenuItem, Me.ToolStripSeparator19, Me.CheckForUpdatesToolStripMenuItem, Me.ToolStripSeparator10, Me.SystemInformationToolStripMenuItem})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentToolStripMenuItem
        '
        Me.ContentToolStripMenuItem.Name = "ContentToolStripMenuItem"
        Me.ContentToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ContentToolStripMenuItem.Text = "Content"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(170, 6)
        '
        'ReportABugToolStripMenuItem
        '
        Me.ReportABugToolStripMenuItem.Name = "ReportABugToolStripMenuItem"
        Me.ReportABugToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ReportABugToolStripMenuItem.Text = "Report a Bug"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(170, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(170, 6)
        '
        'SystemInformationToolStripMenuItem
        '
        Me.SystemInformationToolStripMenuItem.Name = "SystemInformationToolStripMenuItem"
        Me.SystemInformationToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SystemInformationToolStripMenuItem.Text = "System Information"
        '
        'tmrAero
        '
        Me.tmrAero.Enabled = True
        Me.tmrAero.Interval = 1
        '
        'VTxt
        '
        Me.VTxt.AllowDrop = True
        Me.VTxt.BackColor = System.Drawing.Color.Transparent
        Me.VTxt.ContextMenuStrip = Me.textContext
        Me.VTxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VTxt.Location = New System.Drawing.Point(0, 0)
        Me.VTxt.Name = "VTxt"
        Me.VTxt.Size = New System.Drawing.Size(592, 286)
        Me.VTxt.TabIndex = 1
        '
        'ToolboxMain
        '
        Me.ToolboxMain.AutoSize = True
        Me.ToolboxMain.BackColor = System.Drawing.Color.Transparent
        Me.ToolboxMain.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolboxMain.Location = New System.Drawing.Point(460, 28)
        Me.ToolboxMain.MinimumSize = New System.Drawing.Size(0, 21)
        Me.ToolboxMain.Name = "ToolboxMain"
        Me.ToolboxMain.Size = New System.Drawing.Size(457, 21)
        Me.ToolboxMain.TabIndex = 6
        Me.ToolboxMain.Visible = False
        '
        'TextClipboardEditMain
        '
        Me.TextClipboardEditMain.AutoSize = True
        Me.TextClipboardEditMain.BackColor = System.Drawing.Color.Transparent
        Me.TextClipboardEditMain.Location = New System.Drawing.Point(263, 26)
        Me.TextClipboardEditMain.Name = "TextClipboardEditMain"
        Me.TextClipboardEditMain.Size = New System.Drawing.Size(104, 24)
        Me.TextClipboardEditMain.TabIndex = 5
        Me.TextClipboardEditMain.Visible = False
        '
        'TextAlignChangerMain
        '
        Me.TextAlignChangerMain.AutoSize = True
        Me.TextAlignChangerMain.BackColor = System.Drawing.Color.Transparent
        Me.TextAlignChangerMain.Location = New System.Drawing.Point(373, 26)
        Me.TextAlignChangerMain.Name = "TextAlignChangerMain"
        Me.TextAlignChangerMain.Size = New System.Drawing.Size(78, 24)
        Me.TextAlignChangerMain.TabIndex = 4
        Me.TextAlignChangerMain.Visible = False
        '
        'TextStyleChangerMain
        '
        Me.TextStyleChangerMain.AutoSize = True
        Me.TextStyleChangerMain.BackColor = System.Drawing.Color.Transparent
        Me.TextStyleChangerMain.Location = New System.Drawing.Point(153, 26)
        Me.TextStyleChangerMain.Name = "TextStyleChangerMain"
        Me.TextStyleChangerMain.Size = New System.Drawing.Size(104, 24)
        Me.TextStyleChangerMain.TabIndex = 3
        Me.TextStyleChangerMain.Visible = False
        '
        'LabelTimerMain
        '
        Me.LabelTimerMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTimerMain.AutoSize = True
        Me.LabelTimerMain.BackColor = System.Drawing.Color.Transparent
        Me.LabelTimerMain.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelTimerMain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.LabelTimerMain.Location = New System.Drawing.Point(432, 0)
        Me.LabelTimerMain.Name = "LabelTimerMain"
        Me.LabelTimerMain.Size = New System.Drawing.Size(158, 24)
        Me.LabelTimerMain.TabIndex = 8
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.CenterPanel)
        Me.Controls.Add(Me.pnlToolBox)
        Me.Controls.Add(Me.MainMenu)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStripMain
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Texter"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.textContext.ResumeLayout(False)
        Me.CenterPanel.ResumeLayout(False)
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        CType(Me.btnHelpAbout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnRedo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnUndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_sep_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnNewDocument, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_sep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlToolBox.ResumeLayout(False)
        Me.pnlToolBox.PerformLayout()
        Me.MenuStripMain.ResumeLayout(False)
        Me.MenuStripMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VTxt As Texter.vText
    Friend WithEvents pnlToolBox As System.Windows.Forms.Panel
    Friend WithEvents btnFile As System.Windows.Forms.PictureBox
    Friend WithEvents pct_sep1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrint As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu As System.Windows.Forms.Panel
    Friend WithEvents MenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnNewDocument As System.Windows.Forms.PictureBox
    Friend WithEvents ContentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents textContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrContext As System.Windows.Forms.Timer
    Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WordWrapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbFont As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFontSize As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SymbolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextStyleChangerMain As Texter.TextStyleChanger
    Friend WithEvents ClipartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextAlignChangerMain As Texter.TextAlignChanger
    Friend WithEvents TextClipboardEditMain As Texter.TextClipboardEdit
    Friend WithEvents btnSave As System.Windows.Forms.PictureBox
    Friend WithEvents btnRedo As System.Windows.Forms.PictureBox
    Friend WithEvents btnUndo As System.Windows.Forms.PictureBox
    Friend WithEvents pct_sep_2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolboxMain As Texter.Toolbox
    Friend WithEvents RightToLeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToRightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BiggerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmallerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplaceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToCharToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextFromFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WebPageBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindInFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SystemInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IndexedLinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblQuote As System.Windows.Forms.Label
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilePathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullFIleNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPPERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UPPERALLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowerAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AllignToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents XmlReaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrAutosave As System.Windows.Forms.Timer
    Friend WithEvents BulletToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CenterPanel As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RulerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomFontToolStripComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents LabelTimerMain As Texter.LabelTimer
    Friend WithEvents CopyAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReadModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnHelpAbout As System.Windows.Forms.PictureBox
    Friend WithEvents tmrAero As System.Windows.Forms.Timer

End Class
