<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.btnMainOptions = New System.Windows.Forms.Button
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.btnKeys = New System.Windows.Forms.Button
        Me.btnOtherParams = New System.Windows.Forms.Button
        Me.btnExtensions = New System.Windows.Forms.Button
        Me.btnToolboxParams = New System.Windows.Forms.Button
        Me.btnSaveParams = New System.Windows.Forms.Button
        Me.pctRightSide = New System.Windows.Forms.PictureBox
        Me.tcOptions = New System.Windows.Forms.TabControl
        Me.tpMain = New System.Windows.Forms.TabPage
        Me.lblDefDocFormat = New System.Windows.Forms.Label
        Me.cmbDefDocFormat = New System.Windows.Forms.ComboBox
        Me.lblRecentCount = New System.Windows.Forms.Label
        Me.cmbRecCount = New System.Windows.Forms.ComboBox
        Me.lnkDefPad = New System.Windows.Forms.LinkLabel
        Me.cboxShowdocsfromCurFolder = New System.Windows.Forms.CheckBox
        Me.cboxAutoSelWord = New System.Windows.Forms.CheckBox
        Me.cboxAutoDetUrl = New System.Windows.Forms.CheckBox
        Me.pnlMainOpt = New System.Windows.Forms.Panel
        Me.tpSave = New System.Windows.Forms.TabPage
        Me.pnlSaveOther = New System.Windows.Forms.Panel
        Me.lblLineEnding = New System.Windows.Forms.Label
        Me.cmbLineEnding = New System.Windows.Forms.ComboBox
        Me.pnlAutosave = New System.Windows.Forms.Panel
        Me.lblAutosaveTime = New System.Windows.Forms.Label
        Me.pnlAutosaveDir = New System.Windows.Forms.Panel
        Me.lblCustomAutosaveDirectory = New System.Windows.Forms.Label
        Me.btnVBrowseAutosaveDir = New System.Windows.Forms.Button
        Me.txtCustomAutosaveDir = New System.Windows.Forms.TextBox
        Me.lblDefAutosaveDirectory = New System.Windows.Forms.Label
        Me.cmbDefAutosaveDir = New System.Windows.Forms.ComboBox
        Me.txtAutosaveTime = New System.Windows.Forms.TextBox
        Me.cboxAutosave = New System.Windows.Forms.CheckBox
        Me.pnlSaveOpt = New System.Windows.Forms.Panel
        Me.tpToolbox = New System.Windows.Forms.TabPage
        Me.grpToolboxItems = New System.Windows.Forms.GroupBox
        Me.btnSetAll = New System.Windows.Forms.Button
        Me.btnGetAll = New System.Windows.Forms.Button
        Me.btnGet = New System.Windows.Forms.Button
        Me.btnSet = New System.Windows.Forms.Button
        Me.lstToolsEnabled = New System.Windows.Forms.ListBox
        Me.lstToolsAvailable = New System.Windows.Forms.ListBox
        Me.cboxToolbox = New System.Windows.Forms.CheckBox
        Me.pnlToolboxOpt = New System.Windows.Forms.Panel
        Me.tpExtensions = New System.Windows.Forms.TabPage
        Me.lstExtensions = New System.Windows.Forms.ListBox
        Me.pnlExtensions = New System.Windows.Forms.Panel
        Me.lblExtName = New System.Windows.Forms.Label
        Me.txtExtension = New System.Windows.Forms.TextBox
        Me.btnRemove = New System.Windows.Forms.Button
        Me.lblExtension = New System.Windows.Forms.Label
        Me.btnAdd = New System.Windows.Forms.Button
        Me.txtExtName = New System.Windows.Forms.TextBox
        Me.pnlExtensionsOpt = New System.Windows.Forms.Panel
        Me.tpFonts = New System.Windows.Forms.TabPage
        Me.cmbFontAdd = New System.Windows.Forms.ComboBox
        Me.btnRemoveFont = New System.Windows.Forms.Button
        Me.btnAddFont = New System.Windows.Forms.Button
        Me.lstCustomFonts = New System.Windows.Forms.ListBox
        Me.lblCustomFontList = New System.Windows.Forms.Label
        Me.lblDefFont = New System.Windows.Forms.Label
        Me.cmbDefaultFont = New System.Windows.Forms.ComboBox
        Me.pnlOtherOpt = New System.Windows.Forms.Panel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnDefaultOptions = New System.Windows.Forms.Button
        Me.pctCover1 = New System.Windows.Forms.PictureBox
        Me.pctUp = New System.Windows.Forms.PictureBox
        Me.lblAvailableItems = New System.Windows.Forms.Label
        Me.lblEnableditems = New System.Windows.Forms.Label
        Me.pnlLeft.SuspendLayout()
        CType(Me.pctRightSide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcOptions.SuspendLayout()
        Me.tpMain.SuspendLayout()
        Me.tpSave.SuspendLayout()
        Me.pnlAutosave.SuspendLayout()
        Me.pnlAutosaveDir.SuspendLayout()
        Me.tpToolbox.SuspendLayout()
        Me.grpToolboxItems.SuspendLayout()
        Me.tpExtensions.SuspendLayout()
        Me.pnlExtensions.SuspendLayout()
        Me.tpFonts.SuspendLayout()
        CType(Me.pctCover1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMainOptions
        '
        Me.btnMainOptions.BackColor = System.Drawing.Color.Transparent
        Me.btnMainOptions.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnMainOptions.FlatAppearance.BorderSize = 0
        Me.btnMainOptions.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMainOptions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnMainOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMainOptions.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnMainOptions.Location = New System.Drawing.Point(0, 0)
        Me.btnMainOptions.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.btnMainOptions.Name = "btnMainOptions"
        Me.btnMainOptions.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.btnMainOptions.Size = New System.Drawing.Size(149, 25)
        Me.btnMainOptions.TabIndex = 2
        Me.btnMainOptions.Text = "Main"
        Me.btnMainOptions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMainOptions.UseVisualStyleBackColor = False
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.btnKeys)
        Me.pnlLeft.Controls.Add(Me.btnOtherParams)
        Me.pnlLeft.Controls.Add(Me.btnExtensions)
        Me.pnlLeft.Controls.Add(Me.btnToolboxParams)
        Me.pnlLeft.Controls.Add(Me.btnSaveParams)
        Me.pnlLeft.Controls.Add(Me.btnMainOptions)
        Me.pnlLeft.Controls.Add(Me.pctRightSide)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Location = New System.Drawing.Point(0, 50)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(150, 318)
        Me.pnlLeft.TabIndex = 3
        '
        'btnKeys
        '
        Me.btnKeys.BackColor = System.Drawing.Color.Transparent
        Me.btnKeys.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnKeys.FlatAppearance.BorderSize = 0
        Me.btnKeys.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnKeys.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnKeys.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeys.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnKeys.Location = New System.Drawing.Point(0, 125)
        Me.btnKeys.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.btnKeys.Name = "btnKeys"
        Me.btnKeys.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.btnKeys.Size = New System.Drawing.Size(149, 25)
        Me.btnKeys.TabIndex = 8
        Me.btnKeys.Text = "Shortcut Keys"
        Me.btnKeys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeys.UseVisualStyleBackColor = False
        '
        'btnOtherParams
        '
        Me.btnOtherParams.BackColor = System.Drawing.Color.Transparent
        Me.btnOtherParams.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOtherParams.FlatAppearance.BorderSize = 0
        Me.btnOtherParams.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnOtherParams.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnOtherParams.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOtherParams.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOtherParams.Location = New System.Drawing.Point(0, 100)
        Me.btnOtherParams.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.btnOtherParams.Name = "btnOtherParams"
        Me.btnOtherParams.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.btnOtherParams.Size = New System.Drawing.Size(149, 25)
        Me.btnOtherParams.TabIndex = 4
        Me.btnOtherParams.Text = "Fonts"
        Me.btnOtherParams.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOtherParams.UseVisualStyleBackColor = False
        '
        'btnExtensions
        '
        Me.btnExtensions.BackColor = System.Drawing.Color.Transparent
        Me.btnExtensions.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnExtensions.FlatAppearance.BorderSize = 0
        Me.btnExtensions.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExtensions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnExtensions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExtensions.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnExtensions.Location = New System.Drawing.Point(0, 75)
        Me.btnExtensions.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.btnExtensions.Name = "btnExtensions"
        Me.btnExtensions.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.btnExtensions.Size = New System.Drawing.Size(149, 25)
        Me.btnExtensions.TabIndex = 6
        Me.btnExtensions.Text = "Extensions"
        Me.btnExtensions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExtensions.UseVisualStyleBackColor = False
        '
        'btnToolboxParams
        '
        Me.btnToolboxParams.BackColor = System.Drawing.Color.Transparent
        Me.btnToolboxParams.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnToolboxParams.FlatAppearance.BorderSize = 0
        Me.btnToolboxParams.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnToolboxParams.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnToolboxParams.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToolboxParams.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnToolboxParams.Location = New System.Drawing.Point(0, 50)
        Me.btnToolboxParams.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.btnToolboxParams.Name = "btnToolboxParams"
        Me.btnToolboxParams.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.btnToolboxParams.Size = New System.Drawing.Size(149, 25)
        Me.btnToolboxParams.TabIndex = 5
        Me.btnToolboxParams.Text = "Toolbox"
        Me.btnToolboxParams.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnToolboxParams.UseVisualStyleBackColor = False
        '
        'btnSaveParams
        '
        Me.btnSaveParams.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveParams.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSaveParams.FlatAppearance.BorderSize = 0
        Me.btnSaveParams.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveParams.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnSaveParams.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveParams.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSaveParams.Location = New System.Drawing.Point(0, 25)
        Me.btnSaveParams.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.btnSaveParams.Name = "btnSaveParams"
        Me.btnSaveParams.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.btnSaveParams.Size = New System.Drawing.Size(149, 25)
        Me.btnSaveParams.TabIndex = 3
        Me.btnSaveParams.Text = "Save"
        Me.btnSaveParams.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveParams.UseVisualStyleBackColor = False
        '
        'pctRightSide
        '
        Me.pctRightSide.BackColor = System.Drawing.Color.Gray
        Me.pctRightSide.Dock = System.Windows.Forms.DockStyle.Right
        Me.pctRightSide.Location = New System.Drawing.Point(149, 0)
        Me.pctRightSide.Name = "pctRightSide"
        Me.pctRightSide.Size = New System.Drawing.Size(1, 318)
        Me.pctRightSide.TabIndex = 7
        Me.pctRightSide.TabStop = False
        '
        'tcOptions
        '
        Me.tcOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcOptions.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcOptions.Controls.Add(Me.tpMain)
        Me.tcOptions.Controls.Add(Me.tpSave)
        Me.tcOptions.Controls.Add(Me.tpToolbox)
        Me.tcOptions.Controls.Add(Me.tpExtensions)
        Me.tcOptions.Controls.Add(Me.tpFonts)
        Me.tcOptions.Location = New System.Drawing.Point(156, 50)
        Me.tcOptions.Name = "tcOptions"
        Me.tcOptions.SelectedIndex = 0
        Me.tcOptions.Size = New System.Drawing.Size(438, 271)
        Me.tcOptions.TabIndex = 4
        '
        'tpMain
        '
        Me.tpMain.BackColor = System.Drawing.Color.White
        Me.tpMain.Controls.Add(Me.lblDefDocFormat)
        Me.tpMain.Controls.Add(Me.cmbDefDocFormat)
        Me.tpMain.Controls.Add(Me.lblRecentCount)
        Me.tpMain.Controls.Add(Me.cmbRecCount)
        Me.tpMain.Controls.Add(Me.lnkDefPad)
        Me.tpMain.Controls.Add(Me.cboxShowdocsfromCurFolder)
        Me.tpMain.Controls.Add(Me.cboxAutoSelWord)
        Me.tpMain.Controls.Add(Me.cboxAutoDetUrl)
        Me.tpMain.Controls.Add(Me.pnlMainOpt)
        Me.tpMain.Location = New System.Drawing.Point(4, 25)
        Me.tpMain.Name = "tpMain"
        Me.tpMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMain.Size = New System.Drawing.Size(430, 242)
        Me.tpMain.TabIndex = 0
        Me.tpMain.Text = "Main"
        '
        'lblDefDocFormat
        '
        Me.lblDefDocFormat.AutoSize = True
        Me.lblDefDocFormat.Location = New System.Drawing.Point(6, 128)
        Me.lblDefDocFormat.Name = "lblDefDocFormat"
        Me.lblDefDocFormat.Size = New System.Drawing.Size(140, 13)
        Me.lblDefDocFormat.TabIndex = 12
        Me.lblDefDocFormat.Text = "Default document format:"
        '
        'cmbDefDocFormat
        '
        Me.cmbDefDocFormat.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbDefDocFormat.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbDefDocFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefDocFormat.FormattingEnabled = True
        Me.cmbDefDocFormat.Items.AddRange(New Object() {"Rtf", "Plain Text", "XML", "Web"})
        Me.cmbDefDocFormat.Location = New System.Drawing.Point(149, 125)
        Me.cmbDefDocFormat.Name = "cmbDefDocFormat"
        Me.cmbDefDocFormat.Size = New System.Drawing.Size(121, 21)
        Me.cmbDefDocFormat.TabIndex = 11
        '
        'lblRecentCount
        '
        Me.lblRecentCount.AutoSize = True
        Me.lblRecentCount.Location = New System.Drawing.Point(6, 101)
        Me.lblRecentCount.Name = "lblRecentCount"
        Me.lblRecentCount.Size = New System.Drawing.Size(102, 13)
        Me.lblRecentCount.TabIndex = 10
        Me.lblRecentCount.Text = "Recent files count:"
        '
        'cmbRecCount
        '
        Me.cmbRecCount.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbRecCount.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbRecCount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRecCount.FormattingEnabled = True
        Me.cmbRecCount.Items.AddRange(New Object() {"0", "5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "Unlimited"})
        Me.cmbRecCount.Location = New System.Drawing.Point(149, 98)
        Me.cmbRecCount.Name = "cmbRecCount"
        Me.cmbRecCount.Size = New System.Drawing.Size(121, 21)
        Me.cmbRecCount.TabIndex = 9
        '
        'lnkDefPad
        '
        Me.lnkDefPad.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.lnkDefPad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkDefPad.AutoEllipsis = True
        Me.lnkDefPad.AutoSize = True
        Me.lnkDefPad.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lnkDefPad.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkDefPad.LinkColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.lnkDefPad.Location = New System.Drawing.Point(6, 214)
        Me.lnkDefPad.Name = "lnkDefPad"
        Me.lnkDefPad.Size = New System.Drawing.Size(133, 13)
        Me.lnkDefPad.TabIndex = 8
        Me.lnkDefPad.TabStop = True
        Me.lnkDefPad.Text = "Set as default text editor"
        Me.lnkDefPad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboxShowdocsfromCurFolder
        '
        Me.cboxShowdocsfromCurFolder.AutoSize = True
        Me.cboxShowdocsfromCurFolder.Location = New System.Drawing.Point(6, 75)
        Me.cboxShowdocsfromCurFolder.Name = "cboxShowdocsfromCurFolder"
        Me.cboxShowdocsfromCurFolder.Size = New System.Drawing.Size(323, 17)
        Me.cboxShowdocsfromCurFolder.TabIndex = 4
        Me.cboxShowdocsfromCurFolder.Text = "Show files in Document Browser from the open file folder"
        Me.cboxShowdocsfromCurFolder.UseVisualStyleBackColor = True
        '
        'cboxAutoSelWord
        '
        Me.cboxAutoSelWord.AutoSize = True
        Me.cboxAutoSelWord.Location = New System.Drawing.Point(6, 29)
        Me.cboxAutoSelWord.Name = "cboxAutoSelWord"
        Me.cboxAutoSelWord.Size = New System.Drawing.Size(149, 17)
        Me.cboxAutoSelWord.TabIndex = 3
        Me.cboxAutoSelWord.Text = "Auto selection of words"
        Me.cboxAutoSelWord.UseVisualStyleBackColor = True
        '
        'cboxAutoDetUrl
        '
        Me.cboxAutoDetUrl.AutoSize = True
        Me.cboxAutoDetUrl.Location = New System.Drawing.Point(6, 52)
        Me.cboxAutoDetUrl.Name = "cboxAutoDetUrl"
        Me.cboxAutoDetUrl.Size = New System.Drawing.Size(145, 17)
        Me.cboxAutoDetUrl.TabIndex = 2
        Me.cboxAutoDetUrl.Text = "Auto detection of URLs"
        Me.cboxAutoDetUrl.UseVisualStyleBackColor = True
        '
        'pnlMainOpt
        '
        Me.pnlMainOpt.BackgroundImage = My.Resources.Resources.dialogSubTitle
        Me.pnlMainOpt.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMainOpt.Location = New System.Drawing.Point(3, 3)
        Me.pnlMainOpt.Name = "pnlMainOpt"
        Me.pnlMainOpt.Size = New System.Drawing.Size(424, 20)
        Me.pnlMainOpt.TabIndex = 0
        '
        'tpSave
        '
        Me.tpSave.BackColor = System.Drawing.Color.White
        Me.tpSave.Controls.Add(Me.pnlSaveOther)
        Me.tpSave.Controls.Add(Me.lblLineEnding)
        Me.tpSave.Controls.Add(Me.cmbLineEnding)
        Me.tpSave.Controls.Add(Me.pnlAutosave)
        Me.tpSave.Controls.Add(Me.cboxAutosave)
        Me.tpSave.Controls.Add(Me.pnlSaveOpt)
        Me.tpSave.Location = New System.Drawing.Point(4, 25)
        Me.tpSave.Name = "tpSave"
        Me.tpSave.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSave.Size = New System.Drawing.Size(430, 242)
        Me.tpSave.TabIndex = 1
        Me.tpSave.Text = "Save"
        '
        'pnlSaveOther
        '
        Me.pnlSaveOther.BackgroundImage = My.Resources.Resources.dialogSubTitle
        Me.pnlSaveOther.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSaveOther.Location = New System.Drawing.Point(3, 131)
        Me.pnlSaveOther.Name = "pnlSaveOther"
        Me.pnlSaveOther.Size = New System.Drawing.Size(424, 20)
        Me.pnlSaveOther.TabIndex = 15
        '
        'lblLineEnding
        '
        Me.lblLineEnding.AutoSize = True
        Me.lblLineEnding.Location = New System.Drawing.Point(9, 160)
        Me.lblLineEnding.Name = "lblLineEnding"
        Me.lblLineEnding.Size = New System.Drawing.Size(110, 13)
        Me.lblLineEnding.TabIndex = 14
        Me.lblLineEnding.Text = "Default line ending:"
        '
        'cmbLineEnding
        '
        Me.cmbLineEnding.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbLineEnding.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbLineEnding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLineEnding.FormattingEnabled = True
        Me.cmbLineEnding.Items.AddRange(New Object() {"Windows (CR LF)", "Macintosh (CR)", "Unix (LF)"})
        Me.cmbLineEnding.Location = New System.Drawing.Point(160, 157)
        Me.cmbLineEnding.Name = "cmbLineEnding"
        Me.cmbLineEnding.Size = New System.Drawing.Size(121, 21)
        Me.cmbLineEnding.TabIndex = 13
        '
        'pnlAutosave
        '
        Me.pnlAutosave.Controls.Add(Me.lblAutosaveTime)
        Me.pnlAutosave.Controls.Add(Me.pnlAutosaveDir)
        Me.pnlAutosave.Controls.Add(Me.lblDefAutosaveDirectory)
        Me.pnlAutosave.Controls.Add(Me.cmbDefAutosaveDir)
        Me.pnlAutosave.Controls.Add(Me.txtAutosaveTime)
        Me.pnlAutosave.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlAutosave.Location = New System.Drawing.Point(3, 48)
        Me.pnlAutosave.Name = "pnlAutosave"
        Me.pnlAutosave.Size = New System.Drawing.Size(424, 83)
        Me.pnlAutosave.TabIndex = 11
        '
        'lblAutosaveTime
        '
        Me.lblAutosaveTime.AutoSize = True
        Me.lblAutosaveTime.Location = New System.Drawing.Point(6, 3)
        Me.lblAutosaveTime.Name = "lblAutosaveTime"
        Me.lblAutosaveTime.Size = New System.Drawing.Size(132, 13)
        Me.lblAutosaveTime.TabIndex = 3
        Me.lblAutosaveTime.Text = "Autosave time (minutes):"
        '
        'pnlAutosaveDir
        '
        Me.pnlAutosaveDir.AutoSize = True
        Me.pnlAutosaveDir.Controls.Add(Me.lblCustomAutosaveDirectory)
        Me.pnlAutosaveDir.Controls.Add(Me.btnVBrowseAutosaveDir)
        Me.pnlAutosaveDir.Controls.Add(Me.txtCustomAutosaveDir)
        Me.pnlAutosaveDir.Location = New System.Drawing.Point(0, 55)
        Me.pnlAutosaveDir.Name = "pnlAutosaveDir"
        Me.pnlAutosaveDir.Size = New System.Drawing.Size(430, 25)
        Me.pnlAutosaveDir.TabIndex = 10
        Me.pnlAutosaveDir.Visible = False
        '
        'lblCustomAutosaveDirectory
        '
        Me.lblCustomAutosaveDirectory.AutoSize = True
        Me.lblCustomAutosaveDirectory.Location = New System.Drawing.Point(6, 3)
        Me.lblCustomAutosaveDirectory.Name = "lblCustomAutosaveDirectory"
        Me.lblCustomAutosaveDirectory.Size = New System.Drawing.Size(146, 13)
        Me.lblCustomAutosaveDirectory.TabIndex = 7
        Me.lblCustomAutosaveDirectory.Text = "Custom autosave directory:"
        '
        'btnVBrowseAutosaveDir
        '
        Me.btnVBrowseAutosaveDir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVBrowseAutosaveDir.AutoSize = True
        Me.btnVBrowseAutosaveDir.Location = New System.Drawing.Point(395, -1)
        Me.btnVBrowseAutosaveDir.Name = "btnVBrowseAutosaveDir"
        Me.btnVBrowseAutosaveDir.Size = New System.Drawing.Size(29, 23)
        Me.btnVBrowseAutosaveDir.TabIndex = 9
        Me.btnVBrowseAutosaveDir.Text = "..."
        Me.btnVBrowseAutosaveDir.UseVisualStyleBackColor = True
        '
        'txtCustomAutosaveDir
        '
        Me.txtCustomAutosaveDir.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCustomAutosaveDir.Location = New System.Drawing.Point(157, 0)
        Me.txtCustomAutosaveDir.Name = "txtCustomAutosaveDir"
        Me.txtCustomAutosaveDir.Size = New System.Drawing.Size(235, 22)
        Me.txtCustomAutosaveDir.TabIndex = 8
        '
        'lblDefAutosaveDirectory
        '
        Me.lblDefAutosaveDirectory.AutoSize = True
        Me.lblDefAutosaveDirectory.Location = New System.Drawing.Point(6, 31)
        Me.lblDefAutosaveDirectory.Name = "lblDefAutosaveDirectory"
        Me.lblDefAutosaveDirectory.Size = New System.Drawing.Size(145, 13)
        Me.lblDefAutosaveDirectory.TabIndex = 4
        Me.lblDefAutosaveDirectory.Text = "Default autosave directory:"
        '
        'cmbDefAutosaveDir
        '
        Me.cmbDefAutosaveDir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefAutosaveDir.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbDefAutosaveDir.FormattingEnabled = True
        Me.cmbDefAutosaveDir.Items.AddRange(New Object() {"Desktop", "MyDocuments", "Programs", "ProgramFiles", "Temp", "Custom", "AppDataRoaming"})
        Me.cmbDefAutosaveDir.Location = New System.Drawing.Point(157, 28)
        Me.cmbDefAutosaveDir.Name = "cmbDefAutosaveDir"
        Me.cmbDefAutosaveDir.Size = New System.Drawing.Size(121, 21)
        Me.cmbDefAutosaveDir.TabIndex = 6
        '
        'txtAutosaveTime
        '
        Me.txtAutosaveTime.Location = New System.Drawing.Point(157, 0)
        Me.txtAutosaveTime.MaxLength = 3
        Me.txtAutosaveTime.Name = "txtAutosaveTime"
        Me.txtAutosaveTime.Size = New System.Drawing.Size(33, 22)
        Me.txtAutosaveTime.TabIndex = 5
        Me.txtAutosaveTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboxAutosave
        '
        Me.cboxAutosave.AutoSize = True
        Me.cboxAutosave.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboxAutosave.Location = New System.Drawing.Point(3, 23)
        Me.cboxAutosave.Name = "cboxAutosave"
        Me.cboxAutosave.Padding = New System.Windows.Forms.Padding(3, 3, 0, 5)
        Me.cboxAutosave.Size = New System.Drawing.Size(424, 25)
        Me.cboxAutosave.TabIndex = 2
        Me.cboxAutosave.Text = "Autosave"
        Me.cboxAutosave.UseVisualStyleBackColor = True
        '
        'pnlSaveOpt
        '
        Me.pnlSaveOpt.BackgroundImage = My.Resources.Resources.dialogSubTitle
        Me.pnlSaveOpt.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSaveOpt.Location = New System.Drawing.Point(3, 3)
        Me.pnlSaveOpt.Name = "pnlSaveOpt"
        Me.pnlSaveOpt.Size = New System.Drawing.Size(424, 20)
        Me.pnlSaveOpt.TabIndex = 1
        '
        'tpToolbox
        '
        Me.tpToolbox.BackColor = System.Drawing.Color.White
        Me.tpToolbox.Controls.Add(Me.grpToolboxItems)
        Me.tpToolbox.Controls.Add(Me.cboxToolbox)
        Me.tpToolbox.Controls.Add(Me.pnlToolboxOpt)
        Me.tpToolbox.Location = New System.Drawing.Point(4, 25)
        Me.tpToolbox.Name = "tpToolbox"
        Me.tpToolbox.Padding = New System.Windows.Forms.Padding(3)
        Me.tpToolbox.Size = New System.Drawing.Size(430, 242)
        Me.tpToolbox.TabIndex = 2
        Me.tpToolbox.Text = "Toolbox"
        '
        'grpToolboxItems
        '
        Me.grpToolboxItems.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpToolboxItems.Controls.Add(Me.lblAvailableItems)
        Me.grpToolboxItems.Controls.Add(Me.lblEnableditems)
        Me.grpToolboxItems.Controls.Add(Me.btnSetAll)
        Me.grpToolboxItems.Controls.Add(Me.btnGetAll)
        Me.grpToolboxItems.Controls.Add(Me.btnGet)
        Me.grpToolboxItems.Controls.Add(Me.btnSet)
        Me.grpToolboxItems.Controls.Add(Me.lstToolsEnabled)
        Me.grpToolboxItems.Controls.Add(Me.lstToolsAvailable)
        Me.grpToolboxItems.Location = New System.Drawing.Point(6, 52)
        Me.grpToolboxItems.Name = "grpToolboxItems"
        Me.grpToolboxItems.Size = New System.Drawing.Size(416, 184)
        Me.grpToolboxItems.TabIndex = 3
        Me.grpToolboxItems.TabStop = False
        Me.grpToolboxItems.Text = "Toolbox Items"
        '
        'btnSetAll
        '
        Me.btnSetAll.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnSetAll.AutoSize = True
        Me.btnSetAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetAll.Location = New System.Drawing.Point(186, 36)
        Me.btnSetAll.Name = "btnSetAll"
        Me.btnSetAll.Size = New System.Drawing.Size(44, 26)
        Me.btnSetAll.TabIndex = 5
        Me.btnSetAll.Text = ">>"
        Me.btnSetAll.UseVisualStyleBackColor = True
        '
        'btnGetAll
        '
        Me.btnGetAll.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnGetAll.AutoSize = True
        Me.btnGetAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetAll.Location = New System.Drawing.Point(186, 132)
        Me.btnGetAll.Name = "btnGetAll"
        Me.btnGetAll.Size = New System.Drawing.Size(44, 26)
        Me.btnGetAll.TabIndex = 4
        Me.btnGetAll.Text = "<<"
        Me.btnGetAll.UseVisualStyleBackColor = True
        '
        'btnGet
        '
        Me.btnGet.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnGet.AutoSize = True
        Me.btnGet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGet.Location = New System.Drawing.Point(186, 100)
        Me.btnGet.Name = "btnGet"
        Me.btnGet.Size = New System.Drawing.Size(44, 26)
        Me.btnGet.TabIndex = 3
        Me.btnGet.Text = "<"
        Me.btnGet.UseVisualStyleBackColor = True
        '
        'btnSet
        '
        Me.btnSet.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnSet.AutoSize = True
        Me.btnSet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(186, 68)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(44, 26)
        Me.btnSet.TabIndex = 2
        Me.btnSet.Text = ">"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'lstToolsEnabled
        '
        Me.lstToolsEnabled.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstToolsEnabled.FormattingEnabled = True
        Me.lstToolsEnabled.IntegralHeight = False
        Me.lstToolsEnabled.Location = New System.Drawing.Point(236, 30)
        Me.lstToolsEnabled.Name = "lstToolsEnabled"
        Me.lstToolsEnabled.Size = New System.Drawing.Size(174, 148)
        Me.lstToolsEnabled.TabIndex = 1
        '
        'lstToolsAvailable
        '
        Me.lstToolsAvailable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstToolsAvailable.FormattingEnabled = True
        Me.lstToolsAvailable.IntegralHeight = False
        Me.lstToolsAvailable.Location = New System.Drawing.Point(6, 30)
        Me.lstToolsAvailable.Name = "lstToolsAvailable"
        Me.lstToolsAvailable.Size = New System.Drawing.Size(174, 148)
        Me.lstToolsAvailable.TabIndex = 0
        '
        'cboxToolbox
        '
        Me.cboxToolbox.AutoSize = True
        Me.cboxToolbox.Location = New System.Drawing.Point(6, 29)
        Me.cboxToolbox.Name = "cboxToolbox"
        Me.cboxToolbox.Size = New System.Drawing.Size(109, 17)
        Me.cboxToolbox.TabIndex = 2
        Me.cboxToolbox.Text = "Custom Toolbox"
        Me.cboxToolbox.UseVisualStyleBackColor = True
        '
        'pnlToolboxOpt
        '
        Me.pnlToolboxOpt.BackgroundImage = My.Resources.Resources.dialogSubTitle
        Me.pnlToolboxOpt.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlToolboxOpt.Location = New System.Drawing.Point(3, 3)
        Me.pnlToolboxOpt.Name = "pnlToolboxOpt"
        Me.pnlToolboxOpt.Size = New System.Drawing.Size(424, 20)
        Me.pnlToolboxOpt.TabIndex = 1
        '
        'tpExtensions
        '
        Me.tpExtensions.BackColor = System.Drawing.Color.White
        Me.tpExtensions.Controls.Add(Me.lstExtensions)
        Me.tpExtensions.Controls.Add(Me.pnlExtensions)
        Me.tpExtensions.Controls.Add(Me.pnlExtensionsOpt)
        Me.tpExtensions.Location = New System.Drawing.Point(4, 25)
        Me.tpExtensions.Name = "tpExtensions"
        Me.tpExtensions.Padding = New System.Windows.Forms.Padding(3)
        Me.tpExtensions.Size = New System.Drawing.Size(430, 242)
        Me.tpExtensions.TabIndex = 3
        Me.tpExtensions.Text = "Extensions"
        '
        'lstExtensions
        '
        Me.lstExtensions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstExtensions.FormattingEnabled = True
        Me.lstExtensions.IntegralHeight = False
        Me.lstExtensions.Location = New System.Drawing.Point(6, 59)
        Me.lstExtensions.Name = "lstExtensions"
        Me.lstExtensions.Size = New System.Drawing.Size(418, 177)
        Me.lstExtensions.TabIndex = 10
        '
        'pnlExtensions
        '
        Me.pnlExtensions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlExtensions.AutoSize = True
        Me.pnlExtensions.Controls.Add(Me.lblExtName)
        Me.pnlExtensions.Controls.Add(Me.txtExtension)
        Me.pnlExtensions.Controls.Add(Me.btnRemove)
        Me.pnlExtensions.Controls.Add(Me.lblExtension)
        Me.pnlExtensions.Controls.Add(Me.btnAdd)
        Me.pnlExtensions.Controls.Add(Me.txtExtName)
        Me.pnlExtensions.Location = New System.Drawing.Point(9, 27)
        Me.pnlExtensions.Name = "pnlExtensions"
        Me.pnlExtensions.Size = New System.Drawing.Size(541, 29)
        Me.pnlExtensions.TabIndex = 9
        '
        'lblExtName
        '
        Me.lblExtName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblExtName.AutoSize = True
        Me.lblExtName.Location = New System.Drawing.Point(3, 6)
        Me.lblExtName.Name = "lblExtName"
        Me.lblExtName.Size = New System.Drawing.Size(39, 13)
        Me.lblExtName.TabIndex = 7
        Me.lblExtName.Text = "Name:"
        '
        'txtExtension
        '
        Me.txtExtension.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtExtension.Location = New System.Drawing.Point(201, 3)
        Me.txtExtension.MaxLength = 50
        Me.txtExtension.Name = "txtExtension"
        Me.txtExtension.Size = New System.Drawing.Size(100, 22)
        Me.txtExtension.TabIndex = 6
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnRemove.AutoSize = True
        Me.btnRemove.Enabled = False
        Me.btnRemove.Location = New System.Drawing.Point(351, 3)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(57, 23)
        Me.btnRemove.TabIndex = 4
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'lblExtension
        '
        Me.lblExtension.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblExtension.AutoSize = True
        Me.lblExtension.Location = New System.Drawing.Point(170, 6)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(25, 13)
        Me.lblExtension.TabIndex = 8
        Me.lblExtension.Text = "Ext:"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnAdd.AutoSize = True
        Me.btnAdd.Enabled = False
        Me.btnAdd.Location = New System.Drawing.Point(307, 3)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(38, 23)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'txtExtName
        '
        Me.txtExtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExtName.Location = New System.Drawing.Point(48, 3)
        Me.txtExtName.MaxLength = 50
        Me.txtExtName.Name = "txtExtName"
        Me.txtExtName.Size = New System.Drawing.Size(116, 22)
        Me.txtExtName.TabIndex = 5
        '
        'pnlExtensionsOpt
        '
        Me.pnlExtensionsOpt.BackgroundImage = My.Resources.Resources.dialogSubTitle
        Me.pnlExtensionsOpt.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlExtensionsOpt.Location = New System.Drawing.Point(3, 3)
        Me.pnlExtensionsOpt.Name = "pnlExtensionsOpt"
        Me.pnlExtensionsOpt.Size = New System.Drawing.Size(424, 20)
        Me.pnlExtensionsOpt.TabIndex = 1
        '
        'tpFonts
        '
        Me.tpFonts.BackColor = System.Drawing.Color.White
        Me.tpFonts.Controls.Add(Me.cmbFontAdd)
        Me.tpFonts.Controls.Add(Me.btnRemoveFont)
        Me.tpFonts.Controls.Add(Me.btnAddFont)
        Me.tpFonts.Controls.Add(Me.lstCustomFonts)
        Me.tpFonts.Controls.Add(Me.lblCustomFontList)
        Me.tpFonts.Controls.Add(Me.lblDefFont)
        Me.tpFonts.Controls.Add(Me.cmbDefaultFont)
        Me.tpFonts.Controls.Add(Me.pnlOtherOpt)
        Me.tpFonts.Location = New System.Drawing.Point(4, 25)
        Me.tpFonts.Name = "tpFonts"
        Me.tpFonts.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFonts.Size = New System.Drawing.Size(430, 242)
        Me.tpFonts.TabIndex = 4
        Me.tpFonts.Text = "Fonts"
        '
        'cmbFontAdd
        '
        Me.cmbFontAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFontAdd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbFontAdd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbFontAdd.DropDownHeight = 200
        Me.cmbFontAdd.FormattingEnabled = True
        Me.cmbFontAdd.IntegralHeight = False
        Me.cmbFontAdd.Location = New System.Drawing.Point(6, 77)
        Me.cmbFontAdd.Name = "cmbFontAdd"
        Me.cmbFontAdd.Size = New System.Drawing.Size(256, 21)
        Me.cmbFontAdd.TabIndex = 8
        '
        'btnRemoveFont
        '
        Me.btnRemoveFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveFont.Location = New System.Drawing.Point(349, 75)
        Me.btnRemoveFont.Name = "btnRemoveFont"
        Me.btnRemoveFont.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveFont.TabIndex = 7
        Me.btnRemoveFont.Text = "Remove"
        Me.btnRemoveFont.UseVisualStyleBackColor = True
        '
        'btnAddFont
        '
        Me.btnAddFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddFont.Location = New System.Drawing.Point(268, 75)
        Me.btnAddFont.Name = "btnAddFont"
        Me.btnAddFont.Size = New System.Drawing.Size(75, 23)
        Me.btnAddFont.TabIndex = 6
        Me.btnAddFont.Text = "Add"
        Me.btnAddFont.UseVisualStyleBackColor = True
        '
        'lstCustomFonts
        '
        Me.lstCustomFonts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstCustomFonts.FormattingEnabled = True
        Me.lstCustomFonts.IntegralHeight = False
        Me.lstCustomFonts.Location = New System.Drawing.Point(6, 104)
        Me.lstCustomFonts.Name = "lstCustomFonts"
        Me.lstCustomFonts.Size = New System.Drawing.Size(418, 132)
        Me.lstCustomFonts.TabIndex = 5
        '
        'lblCustomFontList
        '
        Me.lblCustomFontList.AutoSize = True
        Me.lblCustomFontList.Location = New System.Drawing.Point(6, 57)
        Me.lblCustomFontList.Name = "lblCustomFontList"
        Me.lblCustomFontList.Size = New System.Drawing.Size(97, 13)
        Me.lblCustomFontList.TabIndex = 4
        Me.lblCustomFontList.Text = "Custom fonts list:"
        '
        'lblDefFont
        '
        Me.lblDefFont.AutoSize = True
        Me.lblDefFont.Location = New System.Drawing.Point(6, 32)
        Me.lblDefFont.Name = "lblDefFont"
        Me.lblDefFont.Size = New System.Drawing.Size(75, 13)
        Me.lblDefFont.TabIndex = 3
        Me.lblDefFont.Text = "Default Font:"
        '
        'cmbDefaultFont
        '
        Me.cmbDefaultFont.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbDefaultFont.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbDefaultFont.DropDownHeight = 200
        Me.cmbDefaultFont.FormattingEnabled = True
        Me.cmbDefaultFont.IntegralHeight = False
        Me.cmbDefaultFont.Location = New System.Drawing.Point(87, 29)
        Me.cmbDefaultFont.Name = "cmbDefaultFont"
        Me.cmbDefaultFont.Size = New System.Drawing.Size(200, 21)
        Me.cmbDefaultFont.TabIndex = 2
        '
        'pnlOtherOpt
        '
        Me.pnlOtherOpt.BackgroundImage = My.Resources.Resources.dialogSubTitle
        Me.pnlOtherOpt.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlOtherOpt.Location = New System.Drawing.Point(3, 3)
        Me.pnlOtherOpt.Name = "pnlOtherOpt"
        Me.pnlOtherOpt.Size = New System.Drawing.Size(424, 20)
        Me.pnlOtherOpt.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(426, 333)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(507, 333)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnDefaultOptions
        '
        Me.btnDefaultOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDefaultOptions.AutoSize = True
        Me.btnDefaultOptions.Location = New System.Drawing.Point(156, 333)
        Me.btnDefaultOptions.Name = "btnDefaultOptions"
        Me.btnDefaultOptions.Size = New System.Drawing.Size(100, 23)
        Me.btnDefaultOptions.TabIndex = 7
        Me.btnDefaultOptions.Text = "Default options"
        Me.btnDefaultOptions.UseVisualStyleBackColor = True
        '
        'pctCover1
        '
        Me.pctCover1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pctCover1.Location = New System.Drawing.Point(150, 320)
        Me.pctCover1.Name = "pctCover1"
        Me.pctCover1.Size = New System.Drawing.Size(445, 8)
        Me.pctCover1.TabIndex = 8
        Me.pctCover1.TabStop = False
        '
        'pctUp
        '
        Me.pctUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctUp.Image = My.Resources.Resources.dialogUp
        Me.pctUp.Location = New System.Drawing.Point(0, 0)
        Me.pctUp.Name = "pctUp"
        Me.pctUp.Size = New System.Drawing.Size(594, 50)
        Me.pctUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctUp.TabIndex = 1
        Me.pctUp.TabStop = False
        '
        'lblAvailableItems
        '
        Me.lblAvailableItems.AutoSize = True
        Me.lblAvailableItems.ForeColor = System.Drawing.Color.DarkGray
        Me.lblAvailableItems.Location = New System.Drawing.Point(9, 14)
        Me.lblAvailableItems.Name = "lblAvailableItems"
        Me.lblAvailableItems.Size = New System.Drawing.Size(53, 13)
        Me.lblAvailableItems.TabIndex = 4
        Me.lblAvailableItems.Text = "Available"
        '
        'lblEnableditems
        '
        Me.lblEnableditems.AutoSize = True
        Me.lblEnableditems.ForeColor = System.Drawing.Color.DarkGray
        Me.lblEnableditems.Location = New System.Drawing.Point(239, 14)
        Me.lblEnableditems.Name = "lblEnableditems"
        Me.lblEnableditems.Size = New System.Drawing.Size(49, 13)
        Me.lblEnableditems.TabIndex = 5
        Me.lblEnableditems.Text = "Enabled"
        '
        'frmOptions
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(594, 368)
        Me.Controls.Add(Me.pctCover1)
        Me.Controls.Add(Me.btnDefaultOptions)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pctUp)
        Me.Controls.Add(Me.tcOptions)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.pctRightSide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcOptions.ResumeLayout(False)
        Me.tpMain.ResumeLayout(False)
        Me.tpMain.PerformLayout()
        Me.tpSave.ResumeLayout(False)
        Me.tpSave.PerformLayout()
        Me.pnlAutosave.ResumeLayout(False)
        Me.pnlAutosave.PerformLayout()
        Me.pnlAutosaveDir.ResumeLayout(False)
        Me.pnlAutosaveDir.PerformLayout()
        Me.tpToolbox.ResumeLayout(False)
        Me.tpToolbox.PerformLayout()
        Me.grpToolboxItems.ResumeLayout(False)
        Me.grpToolboxItems.PerformLayout()
        Me.tpExtensions.ResumeLayout(False)
        Me.tpExtensions.PerformLayout()
        Me.pnlExtensions.ResumeLayout(False)
        Me.pnlExtensions.PerformLayout()
        Me.tpFonts.ResumeLayout(False)
        Me.tpFonts.PerformLayout()
        CType(Me.pctCover1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pctUp As System.Windows.Forms.PictureBox
    Friend WithEvents btnMainOptions As System.Windows.Forms.Button
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents btnToolboxParams As System.Windows.Forms.Button
    Friend WithEvents btnOtherParams As System.Windows.Forms.Button
    Friend WithEvents btnSaveParams As System.Windows.Forms.Button
    Friend WithEvents btnExtensions As System.Windows.Forms.Button
    Friend WithEvents tcOptions As System.Windows.Forms.TabControl
    Friend WithEvents tpMain As System.Windows.Forms.TabPage
    Friend WithEvents tpSave As System.Windows.Forms.TabPage
    Friend WithEvents tpToolbox As System.Windows.Forms.TabPage
    Friend WithEvents tpExtensions As System.Windows.Forms.TabPage
    Friend WithEvents tpFonts As System.Windows.Forms.TabPage
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlMainOpt As System.Windows.Forms.Panel
    Friend WithEvents pnlSaveOpt As System.Windows.Forms.Panel
    Friend WithEvents pnlToolboxOpt As System.Windows.Forms.Panel
    Friend WithEvents pnlExtensionsOpt As System.Windows.Forms.Panel
    Friend WithEvents pnlOtherOpt As System.Windows.Forms.Panel
    Friend WithEvents cboxAutoDetUrl As System.Windows.Forms.CheckBox
    Friend WithEvents cboxAutoSelWord As System.Windows.Forms.CheckBox
    Friend WithEvents cboxShowdocsfromCurFolder As System.Windows.Forms.CheckBox
    Friend WithEvents cboxAutosave As System.Windows.Forms.CheckBox
    Friend WithEvents lblDefAutosaveDirectory As System.Windows.Forms.Label
    Friend WithEvents lblAutosaveTime As System.Windows.Forms.Label
    Friend WithEvents txtAutosaveTime As System.Windows.Forms.TextBox
    Friend WithEvents cmbDefAutosaveDir As System.Windows.Forms.ComboBox
    Friend WithEvents lnkDefPad As System.Windows.Forms.LinkLabel
    Friend WithEvents cmbRecCount As System.Windows.Forms.ComboBox
    Friend WithEvents lblRecentCount As System.Windows.Forms.Label
    Friend WithEvents lblDefDocFormat As System.Windows.Forms.Label
    Friend WithEvents cmbDefDocFormat As System.Windows.Forms.ComboBox
    Friend WithEvents cboxToolbox As System.Windows.Forms.CheckBox
    Friend WithEvents grpToolboxItems As System.Windows.Forms.GroupBox
    Friend WithEvents lstToolsEnabled As System.Windows.Forms.ListBox
    Friend WithEvents lstToolsAvailable As System.Windows.Forms.ListBox
    Friend WithEvents btnSetAll As System.Windows.Forms.Button
    Friend WithEvents btnGetAll As System.Windows.Forms.Button
    Friend WithEvents btnGet As System.Windows.Forms.Button
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtExtension As System.Windows.Forms.TextBox
    Friend WithEvents txtExtName As System.Windows.Forms.TextBox
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents lblExtName As System.Windows.Forms.Label
    Friend WithEvents pnlExtensions As System.Windows.Forms.Panel
    Friend WithEvents lstExtensions As System.Windows.Forms.ListBox
    Friend WithEvents pctRightSide As System.Windows.Forms.PictureBox
    Friend WithEvents btnDefaultOptions As System.Windows.Forms.Button
    Friend WithEvents lblCustomAutosaveDirectory As System.Windows.Forms.Label
    Friend WithEvents btnVBrowseAutosaveDir As System.Windows.Forms.Button
    Friend WithEvents txtCustomAutosaveDir As System.Windows.Forms.TextBox
    Friend WithEvents pnlAutosaveDir As System.Windows.Forms.Panel
    Friend WithEvents pnlAutosave As System.Windows.Forms.Panel
    Friend WithEvents pctCover1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbDefaultFont As System.Windows.Forms.ComboBox
    Friend WithEvents lblDefFont As System.Windows.Forms.Label
    Friend WithEvents lstCustomFonts As System.Windows.Forms.ListBox
    Friend WithEvents lblCustomFontList As System.Windows.Forms.Label
    Friend WithEvents btnRemoveFont As System.Windows.Forms.Button
    Friend WithEvents btnAddFont As System.Windows.Forms.Button
    Friend WithEvents cmbFontAdd As System.Windows.Forms.ComboBox
    Friend WithEvents btnKeys As System.Windows.Forms.Button
    Friend WithEvents lblLineEnding As System.Windows.Forms.Label
    Friend WithEvents cmbLineEnding As System.Windows.Forms.ComboBox
    Friend WithEvents pnlSaveOther As System.Windows.Forms.Panel
    Friend WithEvents lblAvailableItems As System.Windows.Forms.Label
    Friend WithEvents lblEnableditems As System.Windows.Forms.Label
End Class
