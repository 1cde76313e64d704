<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextClipboardEdit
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
        Me.pctErase = New System.Windows.Forms.PictureBox()
        Me.pctPaste = New System.Windows.Forms.PictureBox()
        Me.pctCopy = New System.Windows.Forms.PictureBox()
        Me.pctCut = New System.Windows.Forms.PictureBox()
        Me.tmrCheck = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pctErase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPaste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctCut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctErase
        '
        Me.pctErase.BackColor = System.Drawing.Color.Transparent
        Me.pctErase.BackgroundImage = My.Resources.toolboxRight
        Me.pctErase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pctErase.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctErase.Image = My.Resources.toolboxErase
        Me.pctErase.Location = New System.Drawing.Point(78, 0)
        Me.pctErase.Name = "pctErase"
        Me.pctErase.Size = New System.Drawing.Size(26, 24)
        Me.pctErase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctErase.TabIndex = 14
        Me.pctErase.TabStop = False
        '
        'pctPaste
        '
        Me.pctPaste.BackColor = System.Drawing.Color.Transparent
        Me.pctPaste.BackgroundImage = My.Resources.toolboxCenter
        Me.pctPaste.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pctPaste.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctPaste.Image = My.Resources.toolboxPaste
        Me.pctPaste.Location = New System.Drawing.Point(52, 0)
        Me.pctPaste.Name = "pctPaste"
        Me.pctPaste.Size = New System.Drawing.Size(26, 24)
        Me.pctPaste.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctPaste.TabIndex = 13
        Me.pctPaste.TabStop = False
        '
        'pctCopy
        '
        Me.pctCopy.BackColor = System.Drawing.Color.Transparent
        Me.pctCopy.BackgroundImage = My.Resources.toolboxCenter
        Me.pctCopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pctCopy.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctCopy.Image = My.Resources.toolboxCopy
        Me.pctCopy.Location = New System.Drawing.Point(26, 0)
        Me.pctCopy.Name = "pctCopy"
        Me.pctCopy.Size = New System.Drawing.Size(26, 24)
        Me.pctCopy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctCopy.TabIndex = 12
        Me.pctCopy.TabStop = False
        '
        'pctCut
        '
        Me.pctCut.BackColor = System.Drawing.Color.Transparent
        Me.pctCut.BackgroundImage = My.Resources.toolboxLeft
        Me.pctCut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pctCut.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctCut.Image = My.Resources.toolboxCut
        Me.pctCut.Location = New System.Drawing.Point(0, 0)
        Me.pctCut.Name = "pctCut"
        Me.pctCut.Size = New System.Drawing.Size(26, 24)
        Me.pctCut.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctCut.TabIndex = 11
        Me.pctCut.TabStop = False
        '
        'tmrCheck
        '
        Me.tmrCheck.Enabled = True
        Me.tmrCheck.Interval = 1
        '
        'TextClipboardEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.pctErase)
        Me.Controls.Add(Me.pctPaste)
        Me.Controls.Add(Me.pctCopy)
        Me.Controls.Add(Me.pctCut)
        Me.Name = "TextClipboardEdit"
        Me.Size = New System.Drawing.Size(104, 24)
        CType(Me.pctErase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPaste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctCopy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctCut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrCheck As System.Windows.Forms.Timer
    Public WithEvents pctErase As System.Windows.Forms.PictureBox
    Public WithEvents pctPaste As System.Windows.Forms.PictureBox
    Public WithEvents pctCopy As System.Windows.Forms.PictureBox
    Public WithEvents pctCut As System.Windows.Forms.PictureBox
End Class
