<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReader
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReader))
        Me.ReaderRTF = New System.Windows.Forms.RichTextBox()
        Me.tmrScroll = New System.Windows.Forms.Timer(Me.components)
        Me.pctline1 = New System.Windows.Forms.PictureBox()
        Me.pnlMainUp = New System.Windows.Forms.Panel()
        Me.ZoomPanel = New System.Windows.Forms.Panel()
        Me.pctZoomPlus = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.pctZoomMinus = New System.Windows.Forms.PictureBox()
        Me.pct_sep_2 = New System.Windows.Forms.PictureBox()
        Me.btnTextColor = New System.Windows.Forms.Button()
        Me.btnBackColor = New System.Windows.Forms.Button()
        Me.pct_sep1 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.pnlFontColor = New System.Windows.Forms.Panel()
        Me.lnkFont = New System.Windows.Forms.LinkLabel()
        CType(Me.pctline1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMainUp.SuspendLayout()
        Me.ZoomPanel.SuspendLayout()
        CType(Me.pctZoomPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctZoomMinus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_sep_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_sep1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFontColor.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReaderRTF
        '
        Me.ReaderRTF.AcceptsTab = True
        Me.ReaderRTF.AutoWordSelection = True
        Me.ReaderRTF.BackColor = System.Drawing.Color.FromArgb(CType(CType(131, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.ReaderRTF.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ReaderRTF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReaderRTF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReaderRTF.Location = New System.Drawing.Point(0, 22)
        Me.ReaderRTF.Name = "ReaderRTF"
        Me.ReaderRTF.ReadOnly = True
        Me.ReaderRTF.Size = New System.Drawing.Size(600, 378)
        Me.ReaderRTF.TabIndex = 1
        Me.ReaderRTF.Text = ""
        '
        'tmrScroll
        '
        Me.tmrScroll.Enabled = True
        Me.tmrScroll.Interval = 1
        '
        'pctline1
        '
        Me.pctline1.BackColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.pctline1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctline1.Location = New System.Drawing.Point(0, 21)
        Me.pctline1.Name = "pctline1"
        Me.pctline1.Size = New System.Drawing.Size(600, 1)
        Me.pctline1.TabIndex = 2
        Me.pctline1.TabStop = False
        '
        'pnlMainUp
        '
        Me.pnlMainUp.BackgroundImage = My.Resources.Resources.RaederToolBoxBack
        Me.pnlMainUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlMainUp.Controls.Add(Me.ZoomPanel)
        Me.pnlMainUp.Controls.Add(Me.pct_sep_2)
        Me.pnlMainUp.Controls.Add(Me.btnTextColor)
        Me.pnlMainUp.Controls.Add(Me.btnBackColor)
        Me.pnlMainUp.Controls.Add(Me.pct_sep1)
        Me.pnlMainUp.Controls.Add(Me.btnClose)
        Me.pnlMainUp.Controls.Add(Me.pnlFontColor)
        Me.pnlMainUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMainUp.Location = New System.Drawing.Point(0, 0)
        Me.pnlMainUp.Name = "pnlMainUp"
        Me.pnlMainUp.Size = New System.Drawing.Size(600, 21)
        Me.pnlMainUp.TabIndex = 0
        '
        'ZoomPanel
        '
        Me.ZoomPanel.AutoSize = True
        Me.ZoomPanel.BackColor = System.Drawing.Color.Transparent
        Me.ZoomPanel.Controls.Add(Me.pctZoomPlus)
        Me.ZoomPanel.Controls.Add(Me.LinkLabel1)
        Me.ZoomPanel.Controls.Add(Me.pctZoomMinus)
        Me.ZoomPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ZoomPanel.Location = New System.Drawing.Point(210, 0)
        Me.ZoomPanel.Name = "ZoomPanel"
        Me.ZoomPanel.Size = New System.Drawing.Size(82, 21)
        Me.ZoomPanel.TabIndex = 23
        '
        'pctZoomPlus
        '
        Me.pctZoomPlus.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctZoomPlus.Image = My.Resources.Resources.btnPlus
        Me.pctZoomPlus.Location = New System.Drawing.Point(60, 0)
        Me.pctZoomPlus.Name = "pctZoomPlus"
        Me.pctZoomPlus.Size = New System.Drawing.Size(22, 21)
        Me.pctZoomPlus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctZoomPlus.TabIndex = 11
        Me.pctZoomPlus.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.LinkLabel1.AutoEllipsis = True
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(22, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.LinkLabel1.Size = New System.Drawing.Size(38, 18)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "100%"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pctZoomMinus
        '
        Me.pctZoomMinus.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctZoomMinus.Image = My.Resources.Resources.btnMinus
        Me.pctZoomMinus.Location = New System.Drawing.Point(0, 0)
        Me.pctZoomMinus.Name = "pctZoomMinus"
        Me.pctZoomMinus.Size = New System.Drawing.Size(22, 21)
        Me.pctZoomMinus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctZoomMinus.TabIndex = 12
        Me.pctZoomMinus.TabStop = False
        '
        'pct_sep_2
        '
        Me.pct_sep_2.BackColor = System.Drawing.Color.Transparent
        Me.pct_sep_2.Dock = System.Windows.Forms.DockStyle.Left
        Me.pct_sep_2.Image = My.Resources.Resources.seperator
        Me.pct_sep_2.Location = New System.Drawing.Point(207, 0)
        Me.pct_sep_2.Name = "pct_sep_2"
        Me.pct_sep_2.Size = New System.Drawing.Size(3, 21)
        Me.pct_sep_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pct_sep_2.TabIndex = 25
        Me.pct_sep_2.TabStop = False
        '
        'btnTextColor
        '
        Me.btnTextColor.AutoSize = True
        Me.btnTextColor.BackColor = System.Drawing.Color.Transparent
        Me.btnTextColor.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnTextColor.FlatAppearance.BorderSize = 0
        Me.btnTextColor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTextColor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.btnTextColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTextColor.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnTextColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnTextColor.Image = My.Resources.Resources.rdrFontColor
        Me.btnTextColor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTextColor.Location = New System.Drawing.Point(180, 0)
        Me.btnTextColor.Name = "btnTextColor"
        Me.btnTextColor.Size = New System.Drawing.Size(27, 21)
        Me.btnTextColor.TabIndex = 22
        Me.btnTextColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTextColor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTextColor.UseVisualStyleBackColor = False
        '
        'btnBackColor
        '
        Me.btnBackColor.AutoSize = True
        Me.btnBackColor.BackColor = System.Drawing.Color.Transparent
        Me.btnBackColor.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnBackColor.FlatAppearance.BorderSize = 0
        Me.btnBackColor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnBackColor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.btnBackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackColor.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBackColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.btnBackColor.Image = My.Resources.Resources.rdrTextBack
        Me.btnBackColor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBackColor.Location = New System.Drawing.Point(153, 0)
        Me.btnBackColor.Name = "btnBackColor"
        Me.btnBackColor.Size = New System.Drawing.Size(27, 21)
        Me.btnBackColor.TabIndex = 21
        Me.btnBackColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBackColor.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnBackColor.UseVisualStyleBackColor = False
        '
        'pct_sep1
        '
        Me.pct_sep1.BackColor = System.Drawing.Color.Transparent
        Me.pct_sep1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pct_sep1.Image = My.Resources.Resources.seperator
        Me.pct_sep1.Location = New System.Drawing.Point(150, 0)
        Me.pct_sep1.Name = "pct_sep1"
        Me.pct_sep1.Size = New System.Drawing.Size(3, 21)
        Me.pct_sep1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pct_sep1.TabIndex = 24
        Me.pct_sep1.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Image = My.Resources.Resources.closeTexter
        Me.btnClose.Location = New System.Drawing.Point(540, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(60, 21)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'pnlFontColor
        '
        Me.pnlFontColor.AutoSize = True
        Me.pnlFontColor.BackColor = System.Drawing.Color.Transparent
        Me.pnlFontColor.Controls.Add(Me.lnkFont)
        Me.pnlFontColor.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlFontColor.Location = New System.Drawing.Point(0, 0)
        Me.pnlFontColor.Name = "pnlFontColor"
        Me.pnlFontColor.Size = New System.Drawing.Size(150, 21)
        Me.pnlFontColor.TabIndex = 3
        '
        'lnkFont
        '
        Me.lnkFont.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lnkFont.AutoEllipsis = True
        Me.lnkFont.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkFont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lnkFont.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkFont.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkFont.Location = New System.Drawing.Point(0, 0)
        Me.lnkFont.Name = "lnkFont"
        Me.lnkFont.Padding = New System.Windows.Forms.Padding(5, 2, 0, 0)
        Me.lnkFont.Size = New System.Drawing.Size(150, 21)
        Me.lnkFont.TabIndex = 0
        Me.lnkFont.TabStop = True
        Me.lnkFont.Text = "Font"
        Me.lnkFont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmReader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.ReaderRTF)
        Me.Controls.Add(Me.pctline1)
        Me.Controls.Add(Me.pnlMainUp)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReader"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Texter [Read Mode]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pctline1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMainUp.ResumeLayout(False)
        Me.pnlMainUp.PerformLayout()
        Me.ZoomPanel.ResumeLayout(False)
        Me.ZoomPanel.PerformLayout()
        CType(Me.pctZoomPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctZoomMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_sep_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_sep1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFontColor.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMainUp As System.Windows.Forms.Panel
    Friend WithEvents ReaderRTF As System.Windows.Forms.RichTextBox
    Friend WithEvents tmrScroll As System.Windows.Forms.Timer
    Friend WithEvents pnlFontColor As System.Windows.Forms.Panel
    Friend WithEvents lnkFont As System.Windows.Forms.LinkLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnBackColor As System.Windows.Forms.Button
    Friend WithEvents btnTextColor As System.Windows.Forms.Button
    Friend WithEvents pctline1 As System.Windows.Forms.PictureBox
    Friend WithEvents ZoomPanel As System.Windows.Forms.Panel
    Friend WithEvents pctZoomMinus As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents pctZoomPlus As System.Windows.Forms.PictureBox
    Friend WithEvents pct_sep_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pct_sep1 As System.Windows.Forms.PictureBox
End Class
