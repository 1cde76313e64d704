<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vText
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
        Me.components = New System.ComponentModel.Container()
        Me.pnlDown = New System.Windows.Forms.Panel()
        Me.pnlStatus = New System.Windows.Forms.Panel()
        Me.lblKeyboard = New System.Windows.Forms.Label()
        Me.pctZoomMinus = New System.Windows.Forms.PictureBox()
        Me.lnkZoom100Percent = New System.Windows.Forms.LinkLabel()
        Me.pctZoomPlus = New System.Windows.Forms.PictureBox()
        Me.btnReadMode = New System.Windows.Forms.Button()
        Me.btnTextInfo = New System.Windows.Forms.Button()
        Me.lblCharInfo = New System.Windows.Forms.Label()
        Me.pctDown = New System.Windows.Forms.PictureBox()
        Me.pnlRuler = New System.Windows.Forms.Panel()
        Me.pctLineLine = New System.Windows.Forms.PictureBox()
        Me.btnSelectSize = New System.Windows.Forms.Button()
        Me.pctRulerUp = New System.Windows.Forms.PictureBox()
        Me.pctRulerBack = New System.Windows.Forms.PictureBox()
        Me.pctIndent = New System.Windows.Forms.PictureBox()
        Me.tmrKeyboardCheck = New System.Windows.Forms.Timer(Me.components)
        Me.pnlLineLeft = New System.Windows.Forms.Panel()
        Me.pctLineLeft2 = New System.Windows.Forms.PictureBox()
        Me.pctLeftLine = New System.Windows.Forms.PictureBox()
        Me.pctLeftUp = New System.Windows.Forms.PictureBox()
        Me.tmrLine = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTipmain = New System.Windows.Forms.ToolTip(Me.components)
        Me.pctLine = New System.Windows.Forms.PictureBox()
        Me.Box = New Texter.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.pnlDown.SuspendLayout()
        Me.pnlStatus.SuspendLayout()
        CType(Me.pctZoomMinus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctZoomPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRuler.SuspendLayout()
        CType(Me.pctLineLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctRulerUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctRulerBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctIndent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLineLeft.SuspendLayout()
        CType(Me.pctLineLeft2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLeftLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLeftUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlDown
        '
        Me.pnlDown.BackColor = System.Drawing.Color.Transparent
        Me.pnlDown.Controls.Add(Me.pnlStatus)
        Me.pnlDown.Controls.Add(Me.pctDown)
        Me.pnlDown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDown.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pnlDown.Location = New System.Drawing.Point(0, 277)
        Me.pnlDown.Name = "pnlDown"
        Me.pnlDown.Size = New System.Drawing.Size(500, 23)
        Me.pnlDown.TabIndex = 6
        '
        'pnlStatus
        '
        Me.pnlStatus.BackColor = System.Drawing.Color.White
        Me.pnlStatus.Controls.Add(Me.lblKeyboard)
        Me.pnlStatus.Controls.Add(Me.pctZoomMinus)
        Me.pnlStatus.Controls.Add(Me.lnkZoom100Percent)
        Me.pnlStatus.Controls.Add(Me.pctZoomPlus)
        Me.pnlStatus.Controls.Add(Me.btnReadMode)
        Me.pnlStatus.Controls.Add(Me.btnTextInfo)
        Me.pnlStatus.Controls.Add(Me.lblCharInfo)
        Me.pnlStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlStatus.Location = New System.Drawing.Point(0, 0)
        Me.pnlStatus.Name = "pnlStatus"
        Me.pnlStatus.Size = New System.Drawing.Size(500, 22)
        Me.pnlStatus.TabIndex = 14
        '
        'lblKeyboard
        '
        Me.lblKeyboard.AutoSize = True
        Me.lblKeyboard.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblKeyboard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lblKeyboard.Location = New System.Drawing.Point(129, 0)
        Me.lblKeyboard.Name = "lblKeyboard"
        Me.lblKeyboard.Padding = New System.Windows.Forms.Padding(30, 4, 0, 0)
        Me.lblKeyboard.Size = New System.Drawing.Size(86, 17)
        Me.lblKeyboard.TabIndex = 6
        Me.lblKeyboard.Text = "NUM CAP"
        '
        'pctZoomMinus
        '
        Me.pctZoomMinus.Dock = System.Windows.Forms.DockStyle.Right
        Me.pctZoomMinus.Image = Global.Texter.My.Resources.Resources.btnMinus
        Me.pctZoomMinus.Location = New System.Drawing.Point(394, 0)
        Me.pctZoomMinus.Name = "pctZoomMinus"
        Me.pctZoomMinus.Size = New System.Drawing.Size(22, 22)
        Me.pctZoomMinus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctZoomMinus.TabIndex = 9
        Me.pctZoomMinus.TabStop = False
        '
        'lnkZoom100Percent
        '
        Me.lnkZoom100Percent.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.lnkZoom100Percent.AutoEllipsis = True
        Me.lnkZoom100Percent.AutoSize = True
        Me.lnkZoom100Percent.BackColor = System.Drawing.Color.Transparent
        Me.lnkZoom100Percent.Dock = System.Windows.Forms.DockStyle.Right
        Me.lnkZoom100Percent.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lnkZoom100Percent.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkZoom100Percent.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkZoom100Percent.Location = New System.Drawing.Point(416, 0)
        Me.lnkZoom100Percent.Name = "lnkZoom100Percent"
        Me.lnkZoom100Percent.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lnkZoom100Percent.Size = New System.Drawing.Size(38, 18)
        Me.lnkZoom100Percent.TabIndex = 10
        Me.lnkZoom100Percent.TabStop = True
        Me.lnkZoom100Percent.Text = "100%"
        Me.lnkZoom100Percent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pctZoomPlus
        '
        Me.pctZoomPlus.Dock = System.Windows.Forms.DockStyle.Right
        Me.pctZoomPlus.Image = Global.Texter.My.Resources.Resources.btnPlus
        Me.pctZoomPlus.Location = New System.Drawing.Point(454, 0)
        Me.pctZoomPlus.Name = "pctZoomPlus"
        Me.pctZoomPlus.Size = New System.Drawing.Size(22, 22)
        Me.pctZoomPlus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctZoomPlus.TabIndex = 8
        Me.pctZoomPlus.TabStop = False
        '
        'btnReadMode
        '
        Me.btnReadMode.AutoSize = True
        Me.btnReadMode.BackColor = System.Drawing.Color.Transparent
        Me.btnReadMode.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnReadMode.FlatAppearance.BorderSize = 0
        Me.btnReadMode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnReadMode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.btnReadMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReadMode.Image = Global.Texter.My.Resources.Resources.ReadMode
        Me.btnReadMode.Location = New System.Drawing.Point(476, 0)
        Me.btnReadMode.Name = "btnReadMode"
        Me.btnReadMode.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.btnReadMode.Size = New System.Drawing.Size(24, 22)
        Me.btnReadMode.TabIndex = 11
        Me.ToolTipmain.SetToolTip(Me.btnReadMode, "Swich to read mode.")
        Me.btnReadMode.UseVisualStyleBackColor = False
        '
        'btnTextInfo
        '
        Me.btnTextInfo.AutoSize = True
        Me.btnTextInfo.BackColor = System.Drawing.Color.Transparent
        Me.btnTextInfo.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnTextInfo.FlatAppearance.BorderSize = 0
        Me.btnTextInfo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTextInfo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.btnTextInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTextInfo.Image = Global.Texter.My.Resources.Resources.Information
        Me.btnTextInfo.Location = New System.Drawing.Point(105, 0)
        Me.btnTextInfo.Name = "btnTextInfo"
        Me.btnTextInfo.Padding = New System.Windows.Forms.Padding(0, 0, 2, 1)
        Me.btnTextInfo.Size = New System.Drawing.Size(24, 22)
        Me.btnTextInfo.TabIndex = 12
        Me.ToolTipmain.SetToolTip(Me.btnTextInfo, "Click for more info.")
        Me.btnTextInfo.UseVisualStyleBackColor = False
        '
        'lblCharInfo
        '
        Me.lblCharInfo.AutoSize = True
        Me.lblCharInfo.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblCharInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lblCharInfo.Location = New System.Drawing.Point(0, 0)
        Me.lblCharInfo.Name = "lblCharInfo"
        Me.lblCharInfo.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lblCharInfo.Size = New System.Drawing.Size(105, 17)
        Me.lblCharInfo.TabIndex = 4
        Me.lblCharInfo.Text = "Ln 0     Ch 0     Sel 0"
        '
        'pctDown
        '
        Me.pctDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pctDown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pctDown.Location = New System.Drawing.Point(0, 22)
        Me.pctDown.Name = "pctDown"
        Me.pctDown.Size = New System.Drawing.Size(500, 1)
        Me.pctDown.TabIndex = 11
        Me.pctDown.TabStop = False
        '
        'pnlRuler
        '
        Me.pnlRuler.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.pnlRuler.Controls.Add(Me.pctLineLine)
        Me.pnlRuler.Controls.Add(Me.btnSelectSize)
        Me.pnlRuler.Controls.Add(Me.pctRulerUp)
        Me.pnlRuler.Controls.Add(Me.pctRulerBack)
        Me.pnlRuler.Controls.Add(Me.pctIndent)
        Me.pnlRuler.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRuler.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pnlRuler.Location = New System.Drawing.Point(0, 0)
        Me.pnlRuler.Name = "pnlRuler"
        Me.pnlRuler.Size = New System.Drawing.Size(500, 16)
        Me.pnlRuler.TabIndex = 9
        '
        'pctLineLine
        '
        Me.pctLineLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.pctLineLine.Dock = System.Windows.Forms.DockStyle.Right
        Me.pctLineLine.Location = New System.Drawing.Point(485, 1)
        Me.pctLineLine.Name = "pctLineLine"
        Me.pctLineLine.Size = New System.Drawing.Size(1, 14)
        Me.pctLineLine.TabIndex = 4
        Me.pctLineLine.TabStop = False
        '
        'btnSelectSize
        '
        Me.btnSelectSize.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectSize.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSelectSize.FlatAppearance.BorderSize = 0
        Me.btnSelectSize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.btnSelectSize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSelectSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectSize.Image = Global.Texter.My.Resources.Resources.ChangeSize
        Me.btnSelectSize.Location = New System.Drawing.Point(486, 1)
        Me.btnSelectSize.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSelectSize.Name = "btnSelectSize"
        Me.btnSelectSize.Padding = New System.Windows.Forms.Padding(0, 0, 2, 2)
        Me.btnSelectSize.Size = New System.Drawing.Size(14, 14)
        Me.btnSelectSize.TabIndex = 3
        Me.btnSelectSize.UseVisualStyleBackColor = False
        '
        'pctRulerUp
        '
        Me.pctRulerUp.BackColor = System.Drawing.Color.White
        Me.pctRulerUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctRulerUp.Location = New System.Drawing.Point(0, 0)
        Me.pctRulerUp.Name = "pctRulerUp"
        Me.pctRulerUp.Size = New System.Drawing.Size(500, 1)
        Me.pctRulerUp.TabIndex = 2
        Me.pctRulerUp.TabStop = False
        '
        'pctRulerBack
        '
        Me.pctRulerBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pctRulerBack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pctRulerBack.Location = New System.Drawing.Point(0, 15)
        Me.pctRulerBack.Name = "pctRulerBack"
        Me.pctRulerBack.Size = New System.Drawing.Size(500, 1)
        Me.pctRulerBack.TabIndex = 1
        Me.pctRulerBack.TabStop = False
        '
        'pctIndent
        '
        Me.pctIndent.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.pctIndent.Image = Global.Texter.My.Resources.Resources.RulerIntend
        Me.pctIndent.Location = New System.Drawing.Point(0, 0)
        Me.pctIndent.Name = "pctIndent"
        Me.pctIndent.Size = New System.Drawing.Size(9, 15)
        Me.pctIndent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pctIndent.TabIndex = 0
        Me.pctIndent.TabStop = False
        '
        'tmrKeyboardCheck
        '
        Me.tmrKeyboardCheck.Enabled = True
        Me.tmrKeyboardCheck.Interval = 1
        '
        'pnlLineLeft
        '
        Me.pnlLineLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlLineLeft.Controls.Add(Me.pctLineLeft2)
        Me.pnlLineLeft.Controls.Add(Me.pctLeftLine)
        Me.pnlLineLeft.Controls.Add(Me.pctLeftUp)
        Me.pnlLineLeft.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pnlLineLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLineLeft.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlLineLeft.Location = New System.Drawing.Point(0, 16)
        Me.pnlLineLeft.Name = "pnlLineLeft"
        Me.pnlLineLeft.Size = New System.Drawing.Size(16, 260)
        Me.pnlLineLeft.TabIndex = 10
        '
        'pctLineLeft2
        '
        Me.pctLineLeft2.BackColor = System.Drawing.Color.White
        Me.pctLineLeft2.Dock = System.Windows.Forms.DockStyle.Right
        Me.pctLineLeft2.Location = New System.Drawing.Point(14, 1)
        Me.pctLineLeft2.Name = "pctLineLeft2"
        Me.pctLineLeft2.Size = New System.Drawing.Size(1, 259)
        Me.pctLineLeft2.TabIndex = 5
        Me.pctLineLeft2.TabStop = False
        '
        'pctLeftLine
        '
        Me.pctLeftLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pctLeftLine.Dock = System.Windows.Forms.DockStyle.Right
        Me.pctLeftLine.Location = New System.Drawing.Point(15, 1)
        Me.pctLeftLine.Name = "pctLeftLine"
        Me.pctLeftLine.Size = New System.Drawing.Size(1, 259)
        Me.pctLeftLine.TabIndex = 4
        Me.pctLeftLine.TabStop = False
        '
        'pctLeftUp
        '
        Me.pctLeftUp.BackColor = System.Drawing.Color.White
        Me.pctLeftUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctLeftUp.Location = New System.Drawing.Point(0, 0)
        Me.pctLeftUp.Name = "pctLeftUp"
        Me.pctLeftUp.Size = New System.Drawing.Size(16, 1)
        Me.pctLeftUp.TabIndex = 3
        Me.pctLeftUp.TabStop = False
        '
        'tmrLine
        '
        Me.tmrLine.Enabled = True
        Me.tmrLine.Interval = 1
        '
        'pctLine
        '
        Me.pctLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.pctLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pctLine.Location = New System.Drawing.Point(0, 276)
        Me.pctLine.Name = "pctLine"
        Me.pctLine.Size = New System.Drawing.Size(500, 1)
        Me.pctLine.TabIndex = 7
        Me.pctLine.TabStop = False
        '
        'Box
        '
        Me.Box.AcceptsTab = True
        Me.Box.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Box.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Box.EnableAutoDragDrop = True
        Me.Box.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Box.HideSelection = False
        Me.Box.Location = New System.Drawing.Point(16, 16)
        Me.Box.Name = "Box"
        Me.Box.Size = New System.Drawing.Size(484, 260)
        Me.Box.TabIndex = 8
        Me.Box.Text = ""
        '
        'vText
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Box)
        Me.Controls.Add(Me.pnlLineLeft)
        Me.Controls.Add(Me.pctLine)
        Me.Controls.Add(Me.pnlDown)
        Me.Controls.Add(Me.pnlRuler)
        Me.Name = "vText"
        Me.Size = New System.Drawing.Size(500, 300)
        Me.pnlDown.ResumeLayout(False)
        Me.pnlStatus.ResumeLayout(False)
        Me.pnlStatus.PerformLayout()
        CType(Me.pctZoomMinus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctZoomPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRuler.ResumeLayout(False)
        Me.pnlRuler.PerformLayout()
        CType(Me.pctLineLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctRulerUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctRulerBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctIndent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLineLeft.ResumeLayout(False)
        CType(Me.pctLineLeft2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLeftLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLeftUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlDown As System.Windows.Forms.Panel
    Friend WithEvents pctDown As System.Windows.Forms.PictureBox
    Friend WithEvents pnlStatus As System.Windows.Forms.Panel
    Friend WithEvents lblCharInfo As System.Windows.Forms.Label
    Friend WithEvents pctLine As System.Windows.Forms.PictureBox
    Public WithEvents Box As Texter.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents pctIndent As System.Windows.Forms.PictureBox
    Public WithEvents pnlRuler As System.Windows.Forms.Panel
    Friend WithEvents tmrKeyboardCheck As System.Windows.Forms.Timer
    Friend WithEvents lblKeyboard As System.Windows.Forms.Label
    Friend WithEvents pctZoomMinus As System.Windows.Forms.PictureBox
    Friend WithEvents pctZoomPlus As System.Windows.Forms.PictureBox
    Friend WithEvents lnkZoom100Percent As System.Windows.Forms.LinkLabel
    Friend WithEvents pctRulerBack As System.Windows.Forms.PictureBox
    Friend WithEvents pctRulerUp As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLineLeft As System.Windows.Forms.Panel
    Friend WithEvents pctLeftUp As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeftLine As System.Windows.Forms.PictureBox
    Friend WithEvents pctLineLeft2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSelectSize As System.Windows.Forms.Button
    Friend WithEvents tmrLine As System.Windows.Forms.Timer
    Friend WithEvents pctLineLine As System.Windows.Forms.PictureBox
    Friend WithEvents btnReadMode As System.Windows.Forms.Button
    Friend WithEvents ToolTipmain As System.Windows.Forms.ToolTip
    Friend WithEvents btnTextInfo As System.Windows.Forms.Button

End Class
