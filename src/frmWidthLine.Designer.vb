<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWidthLine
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
        Me.lblPageFormat = New System.Windows.Forms.Label()
        Me.cmbPageFormat = New System.Windows.Forms.ComboBox()
        Me.cboxShowLine = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPageFormat
        '
        Me.lblPageFormat.AutoSize = True
        Me.lblPageFormat.Location = New System.Drawing.Point(12, 15)
        Me.lblPageFormat.Name = "lblPageFormat"
        Me.lblPageFormat.Size = New System.Drawing.Size(74, 13)
        Me.lblPageFormat.TabIndex = 0
        Me.lblPageFormat.Text = "Page format:"
        '
        'cmbPageFormat
        '
        Me.cmbPageFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPageFormat.Location = New System.Drawing.Point(96, 12)
        Me.cmbPageFormat.Name = "cmbPageFormat"
        Me.cmbPageFormat.Size = New System.Drawing.Size(136, 21)
        Me.cmbPageFormat.TabIndex = 1
        '
        'cboxShowLine
        '
        Me.cboxShowLine.AutoSize = True
        Me.cboxShowLine.Location = New System.Drawing.Point(15, 45)
        Me.cboxShowLine.Name = "cboxShowLine"
        Me.cboxShowLine.Size = New System.Drawing.Size(140, 17)
        Me.cboxShowLine.TabIndex = 2
        Me.cboxShowLine.Text = "Show the page width line"
        Me.cboxShowLine.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(76, 75)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(157, 75)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmWidthLine
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(244, 110)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cboxShowLine)
        Me.Controls.Add(Me.cmbPageFormat)
        Me.Controls.Add(Me.lblPageFormat)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWidthLine"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Page Width Line"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPageFormat As System.Windows.Forms.Label
    Friend WithEvents cmbPageFormat As System.Windows.Forms.ComboBox
    Friend WithEvents cboxShowLine As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
