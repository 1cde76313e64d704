<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorManager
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
        Me.ColorPallete = New System.Windows.Forms.PictureBox
        Me.Red = New System.Windows.Forms.TextBox
        Me.rbtnRed = New System.Windows.Forms.RadioButton
        Me.rbtnGreen = New System.Windows.Forms.RadioButton
        Me.rbtnBlue = New System.Windows.Forms.RadioButton
        Me.ByColorC = New System.Windows.Forms.PictureBox
        Me.Blue = New System.Windows.Forms.TextBox
        Me.Green = New System.Windows.Forms.TextBox
        CType(Me.ColorPallete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ByColorC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColorPallete
        '
        Me.ColorPallete.BackColor = System.Drawing.Color.White
        Me.ColorPallete.Location = New System.Drawing.Point(3, 3)
        Me.ColorPallete.Name = "ColorPallete"
        Me.ColorPallete.Size = New System.Drawing.Size(256, 256)
        Me.ColorPallete.TabIndex = 0
        Me.ColorPallete.TabStop = False
        '
        'Red
        '
        Me.Red.Location = New System.Drawing.Point(348, 3)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(35, 22)
        Me.Red.TabIndex = 1
        Me.Red.Text = "0"
        '
        'rbtnRed
        '
        Me.rbtnRed.AutoSize = True
        Me.rbtnRed.Checked = True
        Me.rbtnRed.Location = New System.Drawing.Point(310, 4)
        Me.rbtnRed.Name = "rbtnRed"
        Me.rbtnRed.Size = New System.Drawing.Size(35, 17)
        Me.rbtnRed.TabIndex = 2
        Me.rbtnRed.TabStop = True
        Me.rbtnRed.Text = "R:"
        Me.rbtnRed.UseVisualStyleBackColor = True
        '
        'rbtnGreen
        '
        Me.rbtnGreen.AutoSize = True
        Me.rbtnGreen.Location = New System.Drawing.Point(310, 30)
        Me.rbtnGreen.Name = "rbtnGreen"
        Me.rbtnGreen.Size = New System.Drawing.Size(36, 17)
        Me.rbtnGreen.TabIndex = 3
        Me.rbtnGreen.Text = "G:"
        Me.rbtnGreen.UseVisualStyleBackColor = True
        '
        'rbtnBlue
        '
        Me.rbtnBlue.AutoSize = True
        Me.rbtnBlue.Location = New System.Drawing.Point(310, 56)
        Me.rbtnBlue.Name = "rbtnBlue"
        Me.rbtnBlue.Size = New System.Drawing.Size(35, 17)
        Me.rbtnBlue.TabIndex = 4
        Me.rbtnBlue.Text = "B:"
        Me.rbtnBlue.UseVisualStyleBackColor = True
        '
        'ByColorC
        '
        Me.ByColorC.BackColor = System.Drawing.Color.White
        Me.ByColorC.Location = New System.Drawing.Point(265, 3)
        Me.ByColorC.Name = "ByColorC"
        Me.ByColorC.Size = New System.Drawing.Size(40, 256)
        Me.ByColorC.TabIndex = 6
        Me.ByColorC.TabStop = False
        '
        'Blue
        '
        Me.Blue.Location = New System.Drawing.Point(348, 55)
        Me.Blue.Name = "Blue"
        Me.Blue.Size = New System.Drawing.Size(35, 22)
        Me.Blue.TabIndex = 7
        Me.Blue.Text = "0"
        '
        'Green
        '
        Me.Green.Location = New System.Drawing.Point(348, 29)
        Me.Green.Name = "Green"
        Me.Green.Size = New System.Drawing.Size(35, 22)
        Me.Green.TabIndex = 8
        Me.Green.Text = "0"
        '
        'ColorManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Green)
        Me.Controls.Add(Me.Blue)
        Me.Controls.Add(Me.ByColorC)
        Me.Controls.Add(Me.rbtnBlue)
        Me.Controls.Add(Me.rbtnGreen)
        Me.Controls.Add(Me.rbtnRed)
        Me.Controls.Add(Me.Red)
        Me.Controls.Add(Me.ColorPallete)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name = "ColorManager"
        Me.Size = New System.Drawing.Size(386, 262)
        CType(Me.ColorPallete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ByColorC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColorPallete As System.Windows.Forms.PictureBox
    Friend WithEvents Red As System.Windows.Forms.TextBox
    Friend WithEvents rbtnRed As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnGreen As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnBlue As System.Windows.Forms.RadioButton
    Friend WithEvents ByColorC As System.Windows.Forms.PictureBox
    Friend WithEvents Blue As System.Windows.Forms.TextBox
    Friend WithEvents Green As System.Windows.Forms.TextBox

End Class
