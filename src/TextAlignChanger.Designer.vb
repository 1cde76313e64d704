<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextAlignChanger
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
        Me.pctRight = New System.Windows.Forms.PictureBox()
        Me.pctCenter = New System.Windows.Forms.PictureBox()
        Me.pctLeft = New System.Windows.Forms.PictureBox()
        CType(Me.pctRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctRight
        '
        Me.pctRight.BackColor = System.Drawing.Color.Transparent
        Me.pctRight.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctRight.Image = My.Resources.Resources.toolboxRight
        Me.pctRight.Location = New System.Drawing.Point(52, 0)
        Me.pctRight.Name = "pctRight"
        Me.pctRight.Size = New System.Drawing.Size(26, 24)
        Me.pctRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctRight.TabIndex = 14
        Me.pctRight.TabStop = False
        '
        'pctCenter
        '
        Me.pctCenter.BackColor = System.Drawing.Color.Transparent
        Me.pctCenter.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctCenter.Image = My.Resources.Resources.toolboxCenter
        Me.pctCenter.Location = New System.Drawing.Point(26, 0)
        Me.pctCenter.Name = "pctCenter"
        Me.pctCenter.Size = New System.Drawing.Size(26, 24)
        Me.pctCenter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctCenter.TabIndex = 12
        Me.pctCenter.TabStop = False
        '
        'pctLeft
        '
        Me.pctLeft.BackColor = System.Drawing.Color.Transparent
        Me.pctLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pctLeft.Image = My.Resources.Resources.toolboxLeft
        Me.pctLeft.Location = New System.Drawing.Point(0, 0)
        Me.pctLeft.Name = "pctLeft"
        Me.pctLeft.Size = New System.Drawing.Size(26, 24)
        Me.pctLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctLeft.TabIndex = 11
        Me.pctLeft.TabStop = False
        '
        'TextAlignChanger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.pctRight)
        Me.Controls.Add(Me.pctCenter)
        Me.Controls.Add(Me.pctLeft)
        Me.Name = "TextAlignChanger"
        Me.Size = New System.Drawing.Size(78, 24)
        CType(Me.pctRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctRight As System.Windows.Forms.PictureBox
    Friend WithEvents pctCenter As System.Windows.Forms.PictureBox
    Friend WithEvents pctLeft As System.Windows.Forms.PictureBox

End Class
