<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Toolbox
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lnkBullet = New System.Windows.Forms.LinkLabel()
        Me.lnkRuler = New System.Windows.Forms.LinkLabel()
        Me.lnkWordWrap = New System.Windows.Forms.LinkLabel()
        Me.lnkPrint = New System.Windows.Forms.LinkLabel()
        Me.lnkSelectAll = New System.Windows.Forms.LinkLabel()
        Me.lnkColor = New System.Windows.Forms.LinkLabel()
        Me.lnkSymbol = New System.Windows.Forms.LinkLabel()
        Me.lnkImage = New System.Windows.Forms.LinkLabel()
        Me.lnkDate = New System.Windows.Forms.LinkLabel()
        Me.lnkReplace = New System.Windows.Forms.LinkLabel()
        Me.lnkFind = New System.Windows.Forms.LinkLabel()
        Me.rightpct = New System.Windows.Forms.PictureBox()
        Me.leftpct = New System.Windows.Forms.PictureBox()
        Me.pnlMain.SuspendLayout()
        CType(Me.rightpct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leftpct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.AutoSize = True
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BackgroundImage = My.Resources.Resources.cToolboxCenter
        Me.pnlMain.Controls.Add(Me.lnkBullet)
        Me.pnlMain.Controls.Add(Me.lnkRuler)
        Me.pnlMain.Controls.Add(Me.lnkWordWrap)
        Me.pnlMain.Controls.Add(Me.lnkPrint)
        Me.pnlMain.Controls.Add(Me.lnkSelectAll)
        Me.pnlMain.Controls.Add(Me.lnkColor)
        Me.pnlMain.Controls.Add(Me.lnkSymbol)
        Me.pnlMain.Controls.Add(Me.lnkImage)
        Me.pnlMain.Controls.Add(Me.lnkDate)
        Me.pnlMain.Controls.Add(Me.lnkReplace)
        Me.pnlMain.Controls.Add(Me.lnkFind)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(5, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(447, 21)
        Me.pnlMain.TabIndex = 2
        '
        'lnkBullet
        '
        Me.lnkBullet.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkBullet.AutoSize = True
        Me.lnkBullet.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkBullet.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkBullet.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkBullet.Location = New System.Drawing.Point(410, 0)
        Me.lnkBullet.Name = "lnkBullet"
        Me.lnkBullet.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkBullet.Size = New System.Drawing.Size(37, 17)
        Me.lnkBullet.TabIndex = 10
        Me.lnkBullet.TabStop = True
        Me.lnkBullet.Text = "Bullet"
        Me.lnkBullet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkBullet.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkRuler
        '
        Me.lnkRuler.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkRuler.AutoSize = True
        Me.lnkRuler.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkRuler.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkRuler.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkRuler.Location = New System.Drawing.Point(376, 0)
        Me.lnkRuler.Name = "lnkRuler"
        Me.lnkRuler.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkRuler.Size = New System.Drawing.Size(34, 17)
        Me.lnkRuler.TabIndex = 2
        Me.lnkRuler.TabStop = True
        Me.lnkRuler.Text = "Ruler"
        Me.lnkRuler.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkRuler.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkWordWrap
        '
        Me.lnkWordWrap.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkWordWrap.AutoSize = True
        Me.lnkWordWrap.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkWordWrap.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkWordWrap.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkWordWrap.Location = New System.Drawing.Point(309, 0)
        Me.lnkWordWrap.Name = "lnkWordWrap"
        Me.lnkWordWrap.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkWordWrap.Size = New System.Drawing.Size(67, 17)
        Me.lnkWordWrap.TabIndex = 4
        Me.lnkWordWrap.TabStop = True
        Me.lnkWordWrap.Text = "Word Wrap"
        Me.lnkWordWrap.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkWordWrap.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkPrint
        '
        Me.lnkPrint.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkPrint.AutoSize = True
        Me.lnkPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkPrint.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkPrint.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkPrint.Location = New System.Drawing.Point(278, 0)
        Me.lnkPrint.Name = "lnkPrint"
        Me.lnkPrint.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkPrint.Size = New System.Drawing.Size(31, 17)
        Me.lnkPrint.TabIndex = 7
        Me.lnkPrint.TabStop = True
        Me.lnkPrint.Text = "Print"
        Me.lnkPrint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkPrint.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkSelectAll
        '
        Me.lnkSelectAll.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkSelectAll.AutoSize = True
        Me.lnkSelectAll.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkSelectAll.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkSelectAll.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkSelectAll.Location = New System.Drawing.Point(225, 0)
        Me.lnkSelectAll.Name = "lnkSelectAll"
        Me.lnkSelectAll.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkSelectAll.Size = New System.Drawing.Size(53, 17)
        Me.lnkSelectAll.TabIndex = 8
        Me.lnkSelectAll.TabStop = True
        Me.lnkSelectAll.Text = "Select All"
        Me.lnkSelectAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkSelectAll.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkColor
        '
        Me.lnkColor.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkColor.AutoSize = True
        Me.lnkColor.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkColor.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkColor.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkColor.Location = New System.Drawing.Point(190, 0)
        Me.lnkColor.Name = "lnkColor"
        Me.lnkColor.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkColor.Size = New System.Drawing.Size(35, 17)
        Me.lnkColor.TabIndex = 6
        Me.lnkColor.TabStop = True
        Me.lnkColor.Text = "Color"
        Me.lnkColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkColor.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkSymbol
        '
        Me.lnkSymbol.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkSymbol.AutoSize = True
        Me.lnkSymbol.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkSymbol.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkSymbol.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkSymbol.Location = New System.Drawing.Point(146, 0)
        Me.lnkSymbol.Name = "lnkSymbol"
        Me.lnkSymbol.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkSymbol.Size = New System.Drawing.Size(44, 17)
        Me.lnkSymbol.TabIndex = 9
        Me.lnkSymbol.TabStop = True
        Me.lnkSymbol.Text = "Symbol"
        Me.lnkSymbol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkSymbol.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkImage
        '
        Me.lnkImage.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkImage.AutoSize = True
        Me.lnkImage.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkImage.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkImage.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkImage.Location = New System.Drawing.Point(108, 0)
        Me.lnkImage.Name = "lnkImage"
        Me.lnkImage.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkImage.Size = New System.Drawing.Size(38, 17)
        Me.lnkImage.TabIndex = 5
        Me.lnkImage.TabStop = True
        Me.lnkImage.Text = "Image"
        Me.lnkImage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkImage.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkDate
        '
        Me.lnkDate.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkDate.AutoSize = True
        Me.lnkDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkDate.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDate.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkDate.Location = New System.Drawing.Point(77, 0)
        Me.lnkDate.Name = "lnkDate"
        Me.lnkDate.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkDate.Size = New System.Drawing.Size(31, 17)
        Me.lnkDate.TabIndex = 1
        Me.lnkDate.TabStop = True
        Me.lnkDate.Text = "Date"
        Me.lnkDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkDate.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkReplace
        '
        Me.lnkReplace.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkReplace.AutoSize = True
        Me.lnkReplace.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkReplace.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkReplace.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkReplace.Location = New System.Drawing.Point(30, 0)
        Me.lnkReplace.Name = "lnkReplace"
        Me.lnkReplace.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkReplace.Size = New System.Drawing.Size(47, 17)
        Me.lnkReplace.TabIndex = 3
        Me.lnkReplace.TabStop = True
        Me.lnkReplace.Text = "Replace"
        Me.lnkReplace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkReplace.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'lnkFind
        '
        Me.lnkFind.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.lnkFind.AutoSize = True
        Me.lnkFind.Dock = System.Windows.Forms.DockStyle.Left
        Me.lnkFind.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkFind.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkFind.Location = New System.Drawing.Point(0, 0)
        Me.lnkFind.Name = "lnkFind"
        Me.lnkFind.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lnkFind.Size = New System.Drawing.Size(30, 17)
        Me.lnkFind.TabIndex = 0
        Me.lnkFind.TabStop = True
        Me.lnkFind.Text = "Find"
        Me.lnkFind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkFind.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        '
        'rightpct
        '
        Me.rightpct.BackColor = System.Drawing.Color.Transparent
        Me.rightpct.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightpct.Image = My.Resources.Resources.cToolboxRight
        Me.rightpct.Location = New System.Drawing.Point(452, 0)
        Me.rightpct.Name = "rightpct"
        Me.rightpct.Size = New System.Drawing.Size(5, 21)
        Me.rightpct.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.rightpct.TabIndex = 1
        Me.rightpct.TabStop = False
        '
        'leftpct
        '
        Me.leftpct.BackColor = System.Drawing.Color.Transparent
        Me.leftpct.Dock = System.Windows.Forms.DockStyle.Left
        Me.leftpct.Image = My.Resources.Resources.cToolboxleft
        Me.leftpct.Location = New System.Drawing.Point(0, 0)
        Me.leftpct.Name = "leftpct"
        Me.leftpct.Size = New System.Drawing.Size(5, 21)
        Me.leftpct.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.leftpct.TabIndex = 0
        Me.leftpct.TabStop = False
        '
        'Toolbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.rightpct)
        Me.Controls.Add(Me.leftpct)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(0, 21)
        Me.Name = "Toolbox"
        Me.Size = New System.Drawing.Size(457, 21)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.rightpct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftpct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents leftpct As System.Windows.Forms.PictureBox
    Friend WithEvents rightpct As System.Windows.Forms.PictureBox
    Public WithEvents lnkFind As System.Windows.Forms.LinkLabel
    Public WithEvents lnkDate As System.Windows.Forms.LinkLabel
    Public WithEvents lnkRuler As System.Windows.Forms.LinkLabel
    Public WithEvents lnkReplace As System.Windows.Forms.LinkLabel
    Public WithEvents lnkWordWrap As System.Windows.Forms.LinkLabel
    Public WithEvents lnkImage As System.Windows.Forms.LinkLabel
    Public WithEvents lnkColor As System.Windows.Forms.LinkLabel
    Public WithEvents lnkPrint As System.Windows.Forms.LinkLabel
    Public WithEvents lnkSelectAll As System.Windows.Forms.LinkLabel
    Public WithEvents lnkSymbol As System.Windows.Forms.LinkLabel
    Public WithEvents pnlMain As System.Windows.Forms.Panel
    Public WithEvents lnkBullet As System.Windows.Forms.LinkLabel

End Class
