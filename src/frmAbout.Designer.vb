<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lstAllinfo = New System.Windows.Forms.ListBox()
        Me.tmrMemory = New System.Windows.Forms.Timer(Me.components)
        Me.pnlAbout = New System.Windows.Forms.Panel()
        Me.pnlDown = New System.Windows.Forms.Panel()
        Me.pctLine1 = New System.Windows.Forms.PictureBox()
        Me.pctUp = New System.Windows.Forms.PictureBox()
        Me.tmrAero = New System.Windows.Forms.Timer(Me.components)
        Me.pnlAbout.SuspendLayout()
        Me.pnlDown.SuspendLayout()
        CType(Me.pctLine1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(424, 15)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lstAllinfo
        '
        Me.lstAllinfo.BackColor = System.Drawing.Color.White
        Me.lstAllinfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstAllinfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstAllinfo.FormattingEnabled = True
        Me.lstAllinfo.IntegralHeight = False
        Me.lstAllinfo.Location = New System.Drawing.Point(0, 0)
        Me.lstAllinfo.Name = "lstAllinfo"
        Me.lstAllinfo.Size = New System.Drawing.Size(511, 185)
        Me.lstAllinfo.TabIndex = 2
        '
        'tmrMemory
        '
        Me.tmrMemory.Enabled = True
        '
        'pnlAbout
        '
        Me.pnlAbout.BackColor = System.Drawing.Color.White
        Me.pnlAbout.Controls.Add(Me.lstAllinfo)
        Me.pnlAbout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAbout.Location = New System.Drawing.Point(0, 50)
        Me.pnlAbout.Name = "pnlAbout"
        Me.pnlAbout.Size = New System.Drawing.Size(511, 185)
        Me.pnlAbout.TabIndex = 3
        '
        'pnlDown
        '
        Me.pnlDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.pnlDown.Controls.Add(Me.pctLine1)
        Me.pnlDown.Controls.Add(Me.btnClose)
        Me.pnlDown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDown.Location = New System.Drawing.Point(0, 235)
        Me.pnlDown.Name = "pnlDown"
        Me.pnlDown.Size = New System.Drawing.Size(511, 50)
        Me.pnlDown.TabIndex = 4
        '
        'pctLine1
        '
        Me.pctLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.pctLine1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctLine1.Location = New System.Drawing.Point(0, 0)
        Me.pctLine1.Name = "pctLine1"
        Me.pctLine1.Size = New System.Drawing.Size(511, 1)
        Me.pctLine1.TabIndex = 2
        Me.pctLine1.TabStop = False
        '
        'pctUp
        '
        Me.pctUp.BackColor = System.Drawing.Color.Transparent
        Me.pctUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctUp.Image = My.Resources.Resources.aboutTexter
        Me.pctUp.Location = New System.Drawing.Point(0, 0)
        Me.pctUp.Name = "pctUp"
        Me.pctUp.Size = New System.Drawing.Size(511, 50)
        Me.pctUp.TabIndex = 0
        Me.pctUp.TabStop = False
        '
        'tmrAero
        '
        Me.tmrAero.Enabled = True
        Me.tmrAero.Interval = 1
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(511, 285)
        Me.Controls.Add(Me.pnlAbout)
        Me.Controls.Add(Me.pnlDown)
        Me.Controls.Add(Me.pctUp)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.pnlAbout.ResumeLayout(False)
        Me.pnlDown.ResumeLayout(False)
        CType(Me.pctLine1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctUp As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lstAllinfo As System.Windows.Forms.ListBox
    Friend WithEvents tmrMemory As System.Windows.Forms.Timer
    Friend WithEvents pnlAbout As System.Windows.Forms.Panel
    Friend WithEvents pnlDown As System.Windows.Forms.Panel
    Friend WithEvents pctLine1 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrAero As System.Windows.Forms.Timer
End Class
