<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LabelTimer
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
        Me.tmrLabel = New System.Windows.Forms.Timer(Me.components)
        Me.lblLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'tmrLabel
        '
        Me.tmrLabel.Enabled = True
        Me.tmrLabel.Interval = 5000
        '
        'lblLabel
        '
        Me.lblLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(122, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.lblLabel.Location = New System.Drawing.Point(0, 0)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.Size = New System.Drawing.Size(84, 19)
        Me.lblLabel.TabIndex = 0
        Me.lblLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTimer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblLabel)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name = "LabelTimer"
        Me.Size = New System.Drawing.Size(84, 19)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrLabel As System.Windows.Forms.Timer
    Public WithEvents lblLabel As System.Windows.Forms.Label

End Class
