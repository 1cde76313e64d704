<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFile
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFile))
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.pnlOther = New System.Windows.Forms.Panel()
        Me.btnProperties = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnRunWith = New System.Windows.Forms.Button()
        Me.btnReopen = New System.Windows.Forms.Button()
        Me.pctSep1 = New System.Windows.Forms.PictureBox()
        Me.btnCloseTexter = New System.Windows.Forms.Button()
        Me.btnEncryption = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSaveAs = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.pctRightr = New System.Windows.Forms.PictureBox()
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.tpRecent = New System.Windows.Forms.TabPage()
        Me.btnClearRecent = New System.Windows.Forms.Button()
        Me.lstRecent = New System.Windows.Forms.ListBox()
        Me.RecentContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenNewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExploreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblRecent = New System.Windows.Forms.Label()
        Me.tpSaveAs = New System.Windows.Forms.TabPage()
        Me.btnSavePdf = New System.Windows.Forms.Button()
        Me.btnSaveHtml = New System.Windows.Forms.Button()
        Me.btnSaveXml = New System.Windows.Forms.Button()
        Me.btnSavePlain = New System.Windows.Forms.Button()
        Me.btnSaveRTF = New System.Windows.Forms.Button()
        Me.tpPrint = New System.Windows.Forms.TabPage()
        Me.btnPageSetup = New System.Windows.Forms.Button()
        Me.btnPrintPreview = New System.Windows.Forms.Button()
        Me.btnPrintT = New System.Windows.Forms.Button()
        Me.btnPrintNow = New System.Windows.Forms.Button()
        Me.PrintDialogV = New System.Windows.Forms.PrintDialog()
        Me.PrintDocumentV = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialogV = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialogV = New System.Windows.Forms.PageSetupDialog()
        Me.PdfSave = New PrintDoc2Pdf.pdfPrinter()
        Me.pctDown = New System.Windows.Forms.PictureBox()
        Me.pct_left = New System.Windows.Forms.PictureBox()
        Me.pctLeft = New System.Windows.Forms.PictureBox()
        Me.FileUp = New System.Windows.Forms.Panel()
        Me.pct_sep1 = New System.Windows.Forms.PictureBox()
        Me.btnFile = New System.Windows.Forms.PictureBox()
        Me.tmrAero = New System.Windows.Forms.Timer(Me.components)
        Me.pnlLeft.SuspendLayout()
        Me.pnlOther.SuspendLayout()
        CType(Me.pctSep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctRightr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcMain.SuspendLayout()
        Me.tpRecent.SuspendLayout()
        Me.RecentContext.SuspendLayout()
        Me.tpSaveAs.SuspendLayout()
        Me.tpPrint.SuspendLayout()
        CType(Me.pctDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FileUp.SuspendLayout()
        CType(Me.pct_sep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.pnlLeft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlLeft.Controls.Add(Me.pnlOther)
        Me.pnlLeft.Controls.Add(Me.btnCloseTexter)
        Me.pnlLeft.Controls.Add(Me.btnEncryption)
        Me.pnlLeft.Controls.Add(Me.btnPrint)
        Me.pnlLeft.Controls.Add(Me.btnSaveAs)
        Me.pnlLeft.Controls.Add(Me.btnSave)
        Me.pnlLeft.Controls.Add(Me.btnOpen)
        Me.pnlLeft.Controls.Add(Me.btnCreate)
        Me.pnlLeft.Controls.Add(Me.pctRightr)
        Me.pnlLeft.Location = New System.Drawing.Point(1, 26)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(150, 373)
        Me.pnlLeft.TabIndex = 1
        '
        'pnlOther
        '
        Me.pnlOther.Controls.Add(Me.btnProperties)
        Me.pnlOther.Controls.Add(Me.btnDelete)
        Me.pnlOther.Controls.Add(Me.btnRunWith)
        Me.pnlOther.Controls.Add(Me.btnReopen)
        Me.pnlOther.Controls.Add(Me.pctSep1)
        Me.pnlOther.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOther.Location = New System.Drawing.Point(0, 240)
        Me.pnlOther.Name = "pnlOther"
        Me.pnlOther.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnlOther.Size = New System.Drawing.Size(149, 106)
        Me.pnlOther.TabIndex = 19
        '
        'btnProperties
        '
        Me.btnProperties.AutoSize = True
        Me.btnProperties.BackColor = System.Drawing.Color.Transparent
        Me.btnProperties.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnProperties.FlatAppearance.BorderSize = 0
        Me.btnProperties.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnProperties.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.btnProperties.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProperties.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnProperties.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnProperties.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProperties.Location = New System.Drawing.Point(0, 75)
        Me.btnProperties.Name = "btnProperties"
        Me.btnProperties.Size = New System.Drawing.Size(149, 23)
        Me.btnProperties.TabIndex = 22
        Me.btnProperties.Text = " Properties"
        Me.btnProperties.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProperties.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnProperties.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.AutoSize = True
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(0, 52)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(149, 23)
        Me.btnDelete.TabIndex = 21
        Me.btnDelete.Text = " Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnRunWith
        '
        Me.btnRunWith.AutoSize = True
        Me.btnRunWith.BackColor = System.Drawing.Color.Transparent
        Me.btnRunWith.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnRunWith.FlatAppearance.BorderSize = 0
        Me.btnRunWith.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnRunWith.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.btnRunWith.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRunWith.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnRunWith.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnRunWith.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRunWith.Location = New System.Drawing.Point(0, 29)
        Me.btnRunWith.Name = "btnRunWith"
        Me.btnRunWith.Size = New System.Drawing.Size(149, 23)
        Me.btnRunWith.TabIndex = 24
        Me.btnRunWith.Text = " Run With"
        Me.btnRunWith.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRunWith.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRunWith.UseVisualStyleBackColor = False
        '
        'btnReopen
        '
        Me.btnReopen.AutoSize = True
        Me.btnReopen.BackColor = System.Drawing.Color.Transparent
        Me.btnReopen.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnReopen.FlatAppearance.BorderSize = 0
        Me.btnReopen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnReopen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.btnReopen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReopen.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnReopen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnReopen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReopen.Location = New System.Drawing.Point(0, 6)
        Me.btnReopen.Name = "btnReopen"
        Me.btnReopen.Size = New System.Drawing.Size(149, 23)
        Me.btnReopen.TabIndex = 20
        Me.btnReopen.Text = " Reopen"
        Me.btnReopen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReopen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReopen.UseVisualStyleBackColor = False
        '
        'pctSep1
        '
        Me.pctSep1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctSep1.Image = My.Resources.Resources.main_seperate
        Me.pctSep1.Location = New System.Drawing.Point(0, 5)
        Me.pctSep1.Name = "pctSep1"
        Me.pctSep1.Size = New System.Drawing.Size(149, 1)
        Me.pctSep1.TabIndex = 23
        Me.pctSep1.TabStop = False
        '
        'btnCloseTexter
        '
        Me.btnCloseTexter.AutoSize = True
        Me.btnCloseTexter.BackColor = System.Drawing.Color.Transparent
        Me.btnCloseTexter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnCloseTexter.FlatAppearance.BorderSize = 0
        Me.btnCloseTexter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCloseTexter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnCloseTexter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseTexter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCloseTexter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnCloseTexter.Image = My.Resources.Resources.closeTexter
        Me.btnCloseTexter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCloseTexter.Location = New System.Drawing.Point(0, 346)
        Me.btnCloseTexter.Name = "btnCloseTexter"
        Me.btnCloseTexter.Size = New System.Drawing.Size(149, 27)
        Me.btnCloseTexter.TabIndex = 18
        Me.btnCloseTexter.Text = " Exit Texter"
        Me.btnCloseTexter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCloseTexter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCloseTexter.UseVisualStyleBackColor = False
        '
        'btnEncryption
        '
        Me.btnEncryption.BackColor = System.Drawing.Color.Transparent
        Me.btnEncryption.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnEncryption.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnEncryption.FlatAppearance.BorderSize = 0
        Me.btnEncryption.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnEncryption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEncryption.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnEncryption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnEncryption.Image = My.Resources.Resources.encryptText
        Me.btnEncryption.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEncryption.Location = New System.Drawing.Point(0, 200)
        Me.btnEncryption.Name = "btnEncryption"
        Me.btnEncryption.Size = New System.Drawing.Size(149, 40)
        Me.btnEncryption.TabIndex = 14
        Me.btnEncryption.Text = " Encryption"
        Me.btnEncryption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEncryption.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEncryption.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnPrint.Image = My.Resources.Resources.printText
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(0, 160)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(149, 40)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.Text = " Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnSaveAs
        '
        Me.btnSaveAs.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveAs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSaveAs.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSaveAs.FlatAppearance.BorderSize = 0
        Me.btnSaveAs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSaveAs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveAs.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSaveAs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnSaveAs.Image = My.Resources.Resources.saveasText
        Me.btnSaveAs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveAs.Location = New System.Drawing.Point(0, 120)
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.Size = New System.Drawing.Size(149, 40)
        Me.btnSaveAs.TabIndex = 12
        Me.btnSaveAs.Text = " Save As..."
        Me.btnSaveAs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveAs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAs.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnSave.Image = My.Resources.Resources.saveText
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(0, 80)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(149, 40)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = " Save"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnOpen
        '
        Me.btnOpen.BackColor = System.Drawing.Color.Transparent
        Me.btnOpen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnOpen.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOpen.FlatAppearance.BorderSize = 0
        Me.btnOpen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnOpen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpen.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOpen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnOpen.Image = My.Resources.Resources.openText
        Me.btnOpen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpen.Location = New System.Drawing.Point(0, 40)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(149, 40)
        Me.btnOpen.TabIndex = 10
        Me.btnOpen.Text = " Open"
        Me.btnOpen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOpen.UseVisualStyleBackColor = False
        '
        'btnCreate
        '
        Me.btnCreate.BackColor = System.Drawing.Color.Transparent
        Me.btnCreate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCreate.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCreate.FlatAppearance.BorderSize = 0
        Me.btnCreate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnCreate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnCreate.Image = My.Resources.Resources.newText
        Me.btnCreate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCreate.Location = New System.Drawing.Point(0, 0)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(149, 40)
        Me.btnCreate.TabIndex = 5
        Me.btnCreate.Text = " Create"
        Me.btnCreate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCreate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'pctRightr
        '
        Me.pctRightr.BackColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pctRightr.Dock = System.Windows.Forms.DockStyle.Right
        Me.pctRightr.Location = New System.Drawing.Point(149, 0)
        Me.pctRightr.Name = "pctRightr"
        Me.pctRightr.Size = New System.Drawing.Size(1, 373)
        Me.pctRightr.TabIndex = 15
        Me.pctRightr.TabStop = False
        '
        'tcMain
        '
        Me.tcMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tcMain.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.tcMain.Controls.Add(Me.tpRecent)
        Me.tcMain.Controls.Add(Me.tpSaveAs)
        Me.tcMain.Controls.Add(Me.tpPrint)
        Me.tcMain.Location = New System.Drawing.Point(146, 0)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(358, 404)
        Me.tcMain.TabIndex = 5
        '
        'tpRecent
        '
        Me.tpRecent.BackColor = System.Drawing.Color.White
        Me.tpRecent.Controls.Add(Me.btnClearRecent)
        Me.tpRecent.Controls.Add(Me.lstRecent)
        Me.tpRecent.Controls.Add(Me.lblRecent)
        Me.tpRecent.Location = New System.Drawing.Point(4, 25)
        Me.tpRecent.Name = "tpRecent"
        Me.tpRecent.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRecent.Size = New System.Drawing.Size(350, 375)
        Me.tpRecent.TabIndex = 0
        Me.tpRecent.Text = "Recent"
        '
        'btnClearRecent
        '
        Me.btnClearRecent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearRecent.BackColor = System.Drawing.Color.Transparent
        Me.btnClearRecent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClearRecent.FlatAppearance.BorderSize = 0
        Me.btnClearRecent.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnClearRecent.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnClearRecent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearRecent.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnClearRecent.ForeColor = System.Drawing.Color.DimGray
        Me.btnClearRecent.Location = New System.Drawing.Point(270, 1)
        Me.btnClearRecent.Name = "btnClearRecent"
        Me.btnClearRecent.Size = New System.Drawing.Size(80, 23)
        Me.btnClearRecent.TabIndex = 6
        Me.btnClearRecent.Text = "Clear"
        Me.btnClearRecent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClearRecent.UseVisualStyleBackColor = False
        '
        'lstRecent
        '
        Me.lstRecent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRecent.ContextMenuStrip = Me.RecentContext
        Me.lstRecent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstRecent.FormattingEnabled = True
        Me.lstRecent.IntegralHeight = False
        Me.lstRecent.Location = New System.Drawing.Point(3, 24)
        Me.lstRecent.Name = "lstRecent"
        Me.lstRecent.Size = New System.Drawing.Size(344, 348)
        Me.lstRecent.TabIndex = 0
        '
        'RecentContext
        '
        Me.RecentContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.OpenNewWindowToolStripMenuItem, Me.ToolStripSeparator2, Me.ExploreToolStripMenuItem, Me.ToolStripSeparator1, Me.PropertiesToolStripMenuItem})
        Me.RecentContext.Name = "RecentContext"
        Me.RecentContext.ShowImageMargin = False
        Me.RecentContext.Size = New System.Drawing.Size(175, 104)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'OpenNewWindowToolStripMenuItem
        '
        Me.OpenNewWindowToolStripMenuItem.Name = "OpenNewWindowToolStripMenuItem"
        Me.OpenNewWindowToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.OpenNewWindowToolStripMenuItem.Text = "Open In a New Window"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'ExploreToolStripMenuItem
        '
        Me.ExploreToolStripMenuItem.Name = "ExploreToolStripMenuItem"
        Me.ExploreToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ExploreToolStripMenuItem.Text = "Explore"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.PropertiesToolStripMenuItem.Text = "Properties"
        '
        'lblRecent
        '
        Me.lblRecent.BackColor = System.Drawing.Color.GhostWhite
        Me.lblRecent.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblRecent.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblRecent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblRecent.Location = New System.Drawing.Point(3, 3)
        Me.lblRecent.Name = "lblRecent"
        Me.lblRecent.Size = New System.Drawing.Size(344, 21)
        Me.lblRecent.TabIndex = 1
        Me.lblRecent.Text = "Recent Files"
        '
        'tpSaveAs
        '
        Me.tpSaveAs.BackColor = System.Drawing.Color.White
        Me.tpSaveAs.Controls.Add(Me.btnSavePdf)
        Me.tpSaveAs.Controls.Add(Me.btnSaveHtml)
        Me.tpSaveAs.Controls.Add(Me.btnSaveXml)
        Me.tpSaveAs.Controls.Add(Me.btnSavePlain)
        Me.tpSaveAs.Controls.Add(Me.btnSaveRTF)
        Me.tpSaveAs.Location = New System.Drawing.Point(4, 25)
        Me.tpSaveAs.Name = "tpSaveAs"
        Me.tpSaveAs.Size = New System.Drawing.Size(350, 375)
        Me.tpSaveAs.TabIndex = 1
        Me.tpSaveAs.Text = "SaveAs"
        '
        'btnSavePdf
        '
        Me.btnSavePdf.BackColor = System.Drawing.Color.Transparent
        Me.btnSavePdf.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSavePdf.FlatAppearance.BorderSize = 0
        Me.btnSavePdf.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSavePdf.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnSavePdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSavePdf.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSavePdf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnSavePdf.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSavePdf.Location = New System.Drawing.Point(0, 120)
        Me.btnSavePdf.Name = "btnSavePdf"
        Me.btnSavePdf.Size = New System.Drawing.Size(350, 30)
        Me.btnSavePdf.TabIndex = 19
        Me.btnSavePdf.Text = " PDF"
        Me.btnSavePdf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSavePdf.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSavePdf.UseVisualStyleBackColor = False
        '
        'btnSaveHtml
        '
        Me.btnSaveHtml.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveHtml.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSaveHtml.FlatAppearance.BorderSize = 0
        Me.btnSaveHtml.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveHtml.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnSaveHtml.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveHtml.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSaveHtml.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnSaveHtml.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveHtml.Location = New System.Drawing.Point(0, 90)
        Me.btnSaveHtml.Name = "btnSaveHtml"
        Me.btnSaveHtml.Size = New System.Drawing.Size(350, 30)
        Me.btnSaveHtml.TabIndex = 17
        Me.btnSaveHtml.Text = " Web Page"
        Me.btnSaveHtml.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveHtml.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveHtml.UseVisualStyleBackColor = False
        '
        'btnSaveXml
        '
        Me.btnSaveXml.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveXml.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSaveXml.FlatAppearance.BorderSize = 0
        Me.btnSaveXml.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveXml.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnSaveXml.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveXml.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSaveXml.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnSaveXml.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveXml.Location = New System.Drawing.Point(0, 60)
        Me.btnSaveXml.Name = "btnSaveXml"
        Me.btnSaveXml.Size = New System.Drawing.Size(350, 30)
        Me.btnSaveXml.TabIndex = 18
        Me.btnSaveXml.Text = " XML"
        Me.btnSaveXml.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveXml.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveXml.UseVisualStyleBackColor = False
        '
        'btnSavePlain
        '
        Me.btnSavePlain.BackColor = System.Drawing.Color.Transparent
        Me.btnSavePlain.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSavePlain.FlatAppearance.BorderSize = 0
        Me.btnSavePlain.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSavePlain.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnSavePlain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSavePlain.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSavePlain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnSavePlain.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSavePlain.Location = New System.Drawing.Point(0, 30)
        Me.btnSavePlain.Name = "btnSavePlain"
        Me.btnSavePlain.Size = New System.Drawing.Size(350, 30)
        Me.btnSavePlain.TabIndex = 15
        Me.btnSavePlain.Text = " Plain Text"
        Me.btnSavePlain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSavePlain.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSavePlain.UseVisualStyleBackColor = False
        '
        'btnSaveRTF
        '
        Me.btnSaveRTF.BackColor = System.Drawing.Color.Transparent
        Me.btnSaveRTF.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnSaveRTF.FlatAppearance.BorderSize = 0
        Me.btnSaveRTF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveRTF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnSaveRTF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveRTF.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSaveRTF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnSaveRTF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveRTF.Location = New System.Drawing.Point(0, 0)
        Me.btnSaveRTF.Name = "btnSaveRTF"
        Me.btnSaveRTF.Size = New System.Drawing.Size(350, 30)
        Me.btnSaveRTF.TabIndex = 16
        Me.btnSaveRTF.Text = " Rich Text Format"
        Me.btnSaveRTF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveRTF.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveRTF.UseVisualStyleBackColor = False
        '
        'tpPrint
        '
        Me.tpPrint.BackColor = System.Drawing.Color.White
        Me.tpPrint.Controls.Add(Me.btnPageSetup)
        Me.tpPrint.Controls.Add(Me.btnPrintPreview)
        Me.tpPrint.Controls.Add(Me.btnPrintT)
        Me.tpPrint.Controls.Add(Me.btnPrintNow)
        Me.tpPrint.Location = New System.Drawing.Point(4, 25)
        Me.tpPrint.Name = "tpPrint"
        Me.tpPrint.Size = New System.Drawing.Size(350, 375)
        Me.tpPrint.TabIndex = 2
        Me.tpPrint.Text = "Print"
        '
        'btnPageSetup
        '
        Me.btnPageSetup.BackColor = System.Drawing.Color.Transparent
        Me.btnPageSetup.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPageSetup.FlatAppearance.BorderSize = 0
        Me.btnPageSetup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPageSetup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnPageSetup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPageSetup.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPageSetup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnPageSetup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPageSetup.Location = New System.Drawing.Point(0, 90)
        Me.btnPageSetup.Name = "btnPageSetup"
        Me.btnPageSetup.Size = New System.Drawing.Size(350, 30)
        Me.btnPageSetup.TabIndex = 17
        Me.btnPageSetup.Text = " Page Setup"
        Me.btnPageSetup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPageSetup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPageSetup.UseVisualStyleBackColor = False
        '
        'btnPrintPreview
        '
        Me.btnPrintPreview.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintPreview.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPrintPreview.FlatAppearance.BorderSize = 0
        Me.btnPrintPreview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPrintPreview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnPrintPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintPreview.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrintPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnPrintPreview.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrintPreview.Location = New System.Drawing.Point(0, 60)
        Me.btnPrintPreview.Name = "btnPrintPreview"
        Me.btnPrintPreview.Size = New System.Drawing.Size(350, 30)
        Me.btnPrintPreview.TabIndex = 16
        Me.btnPrintPreview.Text = " Print Preview"
        Me.btnPrintPreview.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrintPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrintPreview.UseVisualStyleBackColor = False
        '
        'btnPrintT
        '
        Me.btnPrintT.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintT.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPrintT.FlatAppearance.BorderSize = 0
        Me.btnPrintT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPrintT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnPrintT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintT.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrintT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnPrintT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrintT.Location = New System.Drawing.Point(0, 30)
        Me.btnPrintT.Name = "btnPrintT"
        Me.btnPrintT.Size = New System.Drawing.Size(350, 30)
        Me.btnPrintT.TabIndex = 15
        Me.btnPrintT.Text = " Print"
        Me.btnPrintT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrintT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrintT.UseVisualStyleBackColor = False
        '
        'btnPrintNow
        '
        Me.btnPrintNow.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintNow.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnPrintNow.FlatAppearance.BorderSize = 0
        Me.btnPrintNow.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPrintNow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gold
        Me.btnPrintNow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintNow.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPrintNow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnPrintNow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrintNow.Location = New System.Drawing.Point(0, 0)
        Me.btnPrintNow.Name = "btnPrintNow"
        Me.btnPrintNow.Size = New System.Drawing.Size(350, 30)
        Me.btnPrintNow.TabIndex = 14
        Me.btnPrintNow.Text = " Print Now!"
        Me.btnPrintNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrintNow.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPrintNow.UseVisualStyleBackColor = False
        '
        'PrintDialogV
        '
        Me.PrintDialogV.AllowCurrentPage = True
        Me.PrintDialogV.AllowPrintToFile = False
        Me.PrintDialogV.AllowSelection = True
        Me.PrintDialogV.AllowSomePages = True
        Me.PrintDialogV.Document = Me.PrintDocumentV
        Me.PrintDialogV.UseEXDialog = True
        '
        'PrintDocumentV
        '
        '
        'PrintPreviewDialogV
        '
        Me.PrintPreviewDialogV.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogV.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogV.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialogV.Document = Me.PrintDocumentV
        Me.PrintPreviewDialogV.Enabled = True
        Me.PrintPreviewDialogV.Icon = CType(resources.GetObject("PrintPreviewDialogV.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialogV.Name = "PrintPreviewDialogV"
        Me.PrintPreviewDialogV.Visible = False
        '
        'PageSetupDialogV
        '
        Me.PageSetupDialogV.Document = Me.PrintDocumentV
        '
        'PdfSave
        '
        Me.PdfSave.Author = ""
        Me.PdfSave.Document = Nothing
        Me.PdfSave.FileName = "Printed.pdf"
        Me.PdfSave.Title = ""
        '
        'pctDown
        '
        Me.pctDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pctDown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pctDown.Location = New System.Drawing.Point(1, 399)
        Me.pctDown.Name = "pctDown"
        Me.pctDown.Size = New System.Drawing.Size(498, 1)
        Me.pctDown.TabIndex = 11
        Me.pctDown.TabStop = False
        '
        'pct_left
        '
        Me.pct_left.BackColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pct_left.Dock = System.Windows.Forms.DockStyle.Right
        Me.pct_left.Location = New System.Drawing.Point(499, 26)
        Me.pct_left.Name = "pct_left"
        Me.pct_left.Size = New System.Drawing.Size(1, 374)
        Me.pct_left.TabIndex = 12
        Me.pct_left.TabStop = False
        '
        'pctLeft
        '
        Me.pctLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pctLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctLeft.Location = New System.Drawing.Point(0, 26)
        Me.pctLeft.Name = "pctLeft"
        Me.pctLeft.Size = New System.Drawing.Size(1, 374)
        Me.pctLeft.TabIndex = 13
        Me.pctLeft.TabStop = False
        '
        'FileUp
        '
        Me.FileUp.BackColor = System.Drawing.Color.Transparent
        Me.FileUp.Controls.Add(Me.pct_sep1)
        Me.FileUp.Controls.Add(Me.btnFile)
        Me.FileUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.FileUp.Location = New System.Drawing.Point(0, 0)
        Me.FileUp.Name = "FileUp"
        Me.FileUp.Size = New System.Drawing.Size(500, 26)
        Me.FileUp.TabIndex = 4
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
        Me.pct_sep1.TabIndex = 5
        Me.pct_sep1.TabStop = False
        '
        'btnFile
        '
        Me.btnFile.BackColor = System.Drawing.Color.Transparent
        Me.btnFile.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnFile.Image = My.Resources.Resources.MainFormMenuFileDown
        Me.btnFile.Location = New System.Drawing.Point(0, 0)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(70, 26)
        Me.btnFile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.btnFile.TabIndex = 3
        Me.btnFile.TabStop = False
        '
        'tmrAero
        '
        Me.tmrAero.Enabled = True
        Me.tmrAero.Interval = 1
        '
        'frmFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(500, 400)
        Me.Controls.Add(Me.pctDown)
        Me.Controls.Add(Me.pct_left)
        Me.Controls.Add(Me.pctLeft)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.FileUp)
        Me.Controls.Add(Me.tcMain)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFile"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmFile"
        Me.pnlLeft.ResumeLayout(False)
        Me.pnlLeft.PerformLayout()
        Me.pnlOther.ResumeLayout(False)
        Me.pnlOther.PerformLayout()
        CType(Me.pctSep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctRightr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcMain.ResumeLayout(False)
        Me.tpRecent.ResumeLayout(False)
        Me.RecentContext.ResumeLayout(False)
        Me.tpSaveAs.ResumeLayout(False)
        Me.tpPrint.ResumeLayout(False)
        CType(Me.pctDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FileUp.ResumeLayout(False)
        Me.FileUp.PerformLayout()
        CType(Me.pct_sep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents btnFile As System.Windows.Forms.PictureBox
    Friend WithEvents FileUp As System.Windows.Forms.Panel
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents btnEncryption As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSaveAs As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents tcMain As System.Windows.Forms.TabControl
    Friend WithEvents tpRecent As System.Windows.Forms.TabPage
    Friend WithEvents tpSaveAs As System.Windows.Forms.TabPage
    Friend WithEvents tpPrint As System.Windows.Forms.TabPage
    Friend WithEvents PrintDialogV As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialogV As System.Windows.Forms.PageSetupDialog
    Friend WithEvents btnPageSetup As System.Windows.Forms.Button
    Friend WithEvents btnPrintPreview As System.Windows.Forms.Button
    Friend WithEvents btnPrintT As System.Windows.Forms.Button
    Friend WithEvents btnPrintNow As System.Windows.Forms.Button
    Friend WithEvents btnSavePlain As System.Windows.Forms.Button
    Friend WithEvents btnSaveRTF As System.Windows.Forms.Button
    Public WithEvents PrintDocumentV As System.Drawing.Printing.PrintDocument
    Friend WithEvents lstRecent As System.Windows.Forms.ListBox
    Friend WithEvents btnSaveXml As System.Windows.Forms.Button
    Friend WithEvents btnSaveHtml As System.Windows.Forms.Button
    Friend WithEvents pctDown As System.Windows.Forms.PictureBox
    Friend WithEvents pct_left As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pctRightr As System.Windows.Forms.PictureBox
    Public WithEvents PrintPreviewDialogV As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents pct_sep1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblRecent As System.Windows.Forms.Label
    Friend WithEvents btnCloseTexter As System.Windows.Forms.Button
    Friend WithEvents btnClearRecent As System.Windows.Forms.Button
    Friend WithEvents btnSavePdf As System.Windows.Forms.Button
    Friend WithEvents PdfSave As PrintDoc2Pdf.pdfPrinter
    Friend WithEvents RecentContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenNewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExploreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlOther As System.Windows.Forms.Panel
    Friend WithEvents btnReopen As System.Windows.Forms.Button
    Friend WithEvents btnProperties As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents pctSep1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRunWith As System.Windows.Forms.Button
    Friend WithEvents tmrAero As System.Windows.Forms.Timer
End Class
