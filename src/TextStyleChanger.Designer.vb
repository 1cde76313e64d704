<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextStyleChanger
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
        Me.pctStrikeout = New System.Windows.Forms.PictureBox()
        Me.pctUnderline = New System.Windows.Forms.PictureBox()
        Me.pctItalic = New System.Windows.Forms.PictureBox()
        Me.pctBold = New System.Windows.Forms.PictureBox()
        CType(Me.pctStrikeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctUnderline, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctItalic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctBold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctStrikeout
        '
        Me.pctStrikeout.BackColor = System.Drawing.Color.Transparent
        Me.pctStrikeout.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctStrikeout.Image = Global.Texter.My.Resources.Resources.toolboxRight
        Me.pctStrikeout.Location = New System.Drawing.Point(78, 0)
        Me.pctStrikeout.Name = "pctStrikeout"
        Me.pctStrikeout.Size = New System.Drawing.Size(26, 24)
        Me.pctStrikeout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctStrikeout.TabIndex = 10
        Me.pctStrikeout.TabStop = False
        '
        'pctUnderline
        '
        Me.pctUnderline.BackColor = System.Drawing.Color.Transparent
        Me.pctUnderline.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctUnderline.Image = Global.Texter.My.Resources.Resources.toolboxCenter
        Me.pctUnderline.Location = New System.Drawing.Point(52, 0)
        Me.pctUnderline.Name = "pctUnderline"
        Me.pctUnderline.Size = New System.Drawing.Size(26, 24)
        Me.pctUnderline.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctUnderline.TabIndex = 9
        Me.pctUnderline.TabStop = False
        '
        'pctItalic
        '
        Me.pctItalic.BackColor = System.Drawing.Color.Transparent
        Me.pctItalic.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctItalic.Image = Global.Texter.My.Resources.Resources.toolboxCenter
        Me.pctItalic.Location = New System.Drawing.Point(26, 0)
        Me.pctItalic.Name = "pctItalic"
        Me.pctItalic.Size = New System.Drawing.Size(26, 24)
        Me.pctItalic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctItalic.TabIndex = 8
        Me.pctItalic.TabStop = False
        '
        'pctBold
        '
        Me.pctBold.BackColor = System.Drawing.Color.Transparent
        Me.pctBold.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctBold.Image = Global.Texter.My.Resources.Resources.toolboxLeft
        Me.pctBold.Location = New System.Drawing.Point(0, 0)
        Me.pctBold.Name = "pctBold"
        Me.pctBold.Size = New System.Drawing.Size(26, 24)
        Me.pctBold.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctBold.TabIndex = 7
        Me.pctBold.TabStop = False
        '
        'TextStyleChanger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.pctStrikeout)
        Me.Controls.Add(Me.pctUnderline)
        Me.Controls.Add(Me.pctItalic)
        Me.Controls.Add(Me.pctBold)
        Me.Name = "TextStyleChanger"
        Me.Size = New System.Drawing.Size(104, 24)
        CType(Me.pctStrikeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctUnderline, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctItalic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctBold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctStrikeout As System.Windows.Forms.PictureBox
    Friend WithEvents pctUnderline As System.Windows.Forms.PictureBox
    Friend WithEvents pctItalic As System.Windows.Forms.PictureBox
    Friend WithEvents pctBold As System.Windows.Forms.PictureBox

End Class
