<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndexLines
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIndexLines))
        Me.btnInsert = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblStart = New System.Windows.Forms.Label
        Me.lblLenght = New System.Windows.Forms.Label
        Me.txtStart = New System.Windows.Forms.TextBox
        Me.txtLenght = New System.Windows.Forms.TextBox
        Me.txtCustomChar = New System.Windows.Forms.TextBox
        Me.lblCustomChar = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Enabled = False
        Me.btnInsert.Location = New System.Drawing.Point(76, 113)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 0
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(157, 113)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblStart
        '
        Me.lblStart.AutoSize = True
        Me.lblStart.Location = New System.Drawing.Point(12, 15)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(78, 13)
        Me.lblStart.TabIndex = 2
        Me.lblStart.Text = "Start Number:"
        '
        'lblLenght
        '
        Me.lblLenght.AutoSize = True
        Me.lblLenght.Location = New System.Drawing.Point(12, 43)
        Me.lblLenght.Name = "lblLenght"
        Me.lblLenght.Size = New System.Drawing.Size(46, 13)
        Me.lblLenght.TabIndex = 3
        Me.lblLenght.Text = "Lenght:"
        '
        'txtStart
        '
        Me.txtStart.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStart.Location = New System.Drawing.Point(96, 12)
        Me.txtStart.MaxLength = 6
        Me.txtStart.Name = "txtStart"
        Me.txtStart.Size = New System.Drawing.Size(136, 22)
        Me.txtStart.TabIndex = 4
        '
        'txtLenght
        '
        Me.txtLenght.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLenght.Location = New System.Drawing.Point(96, 40)
        Me.txtLenght.MaxLength = 6
        Me.txtLenght.Name = "txtLenght"
        Me.txtLenght.Size = New System.Drawing.Size(136, 22)
        Me.txtLenght.TabIndex = 5
        '
        'txtCustomChar
        '
        Me.txtCustomChar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCustomChar.Location = New System.Drawing.Point(96, 68)
        Me.txtCustomChar.MaxLength = 6
        Me.txtCustomChar.Name = "txtCustomChar"
        Me.txtCustomChar.Size = New System.Drawing.Size(136, 22)
        Me.txtCustomChar.TabIndex = 7
        '
        'lblCustomChar
        '
        Me.lblCustomChar.AutoSize = True
        Me.lblCustomChar.Location = New System.Drawing.Point(12, 71)
        Me.lblCustomChar.Name = "lblCustomChar"
        Me.lblCustomChar.Size = New System.Drawing.Size(76, 13)
        Me.lblCustomChar.TabIndex = 6
        Me.lblCustomChar.Text = "Custom Char:"
        '
        'frmIndexLines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 148)
        Me.Controls.Add(Me.txtCustomChar)
        Me.Controls.Add(Me.lblCustomChar)
        Me.Controls.Add(Me.txtLenght)
        Me.Controls.Add(Me.txtStart)
        Me.Controls.Add(Me.lblLenght)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnInsert)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIndexLines"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Insert Indexed Lines"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents lblLenght As System.Windows.Forms.Label
    Friend WithEvents txtStart As System.Windows.Forms.TextBox
    Friend WithEvents txtLenght As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomChar As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomChar As System.Windows.Forms.Label
End Class
