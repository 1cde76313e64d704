<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEncryption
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEncryption))
        Me.pctUp = New System.Windows.Forms.PictureBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblOldPassword = New System.Windows.Forms.Label()
        Me.lblNewPass = New System.Windows.Forms.Label()
        Me.txtNewPassword = New System.Windows.Forms.TextBox()
        Me.lblNewPassAgain = New System.Windows.Forms.Label()
        Me.txtNewPasswordAgain = New System.Windows.Forms.TextBox()
        Me.pnlNewPassword = New System.Windows.Forms.Panel()
        Me.pnlOldPassword = New System.Windows.Forms.Panel()
        Me.rbtnEncrypt = New System.Windows.Forms.RadioButton()
        Me.rbtnDecrypt = New System.Windows.Forms.RadioButton()
        Me.pnlEncDec = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnGenerate = New System.Windows.Forms.Button()
        CType(Me.pctUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNewPassword.SuspendLayout()
        Me.pnlOldPassword.SuspendLayout()
        Me.pnlEncDec.SuspendLayout()
        Me.SuspendLayout()
        '
        'pctUp
        '
        Me.pctUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctUp.Image = My.Resources.Resources.dialogUp
        Me.pctUp.Location = New System.Drawing.Point(0, 0)
        Me.pctUp.Name = "pctUp"
        Me.pctUp.Size = New System.Drawing.Size(394, 50)
        Me.pctUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctUp.TabIndex = 2
        Me.pctUp.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(226, 187)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(181, 8)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(201, 22)
        Me.txtPassword.TabIndex = 12
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'lblOldPassword
        '
        Me.lblOldPassword.AutoSize = True
        Me.lblOldPassword.Location = New System.Drawing.Point(12, 11)
        Me.lblOldPassword.Name = "lblOldPassword"
        Me.lblOldPassword.Size = New System.Drawing.Size(59, 13)
        Me.lblOldPassword.TabIndex = 13
        Me.lblOldPassword.Text = "Password:"
        '
        'lblNewPass
        '
        Me.lblNewPass.AutoSize = True
        Me.lblNewPass.Location = New System.Drawing.Point(12, 11)
        Me.lblNewPass.Name = "lblNewPass"
        Me.lblNewPass.Size = New System.Drawing.Size(131, 13)
        Me.lblNewPass.TabIndex = 15
        Me.lblNewPass.Text = "Type the new password:"
        '
        'txtNewPassword
        '
        Me.txtNewPassword.Location = New System.Drawing.Point(181, 8)
        Me.txtNewPassword.Name = "txtNewPassword"
        Me.txtNewPassword.Size = New System.Drawing.Size(201, 22)
        Me.txtNewPassword.TabIndex = 14
        Me.txtNewPassword.UseSystemPasswordChar = True
        '
        'lblNewPassAgain
        '
        Me.lblNewPassAgain.AutoSize = True
        Me.lblNewPassAgain.Location = New System.Drawing.Point(12, 39)
        Me.lblNewPassAgain.Name = "lblNewPassAgain"
        Me.lblNewPassAgain.Size = New System.Drawing.Size(163, 13)
        Me.lblNewPassAgain.TabIndex = 17
        Me.lblNewPassAgain.Text = "Type the new password again:"
        '
        'txtNewPasswordAgain
        '
        Me.txtNewPasswordAgain.Location = New System.Drawing.Point(181, 36)
        Me.txtNewPasswordAgain.Name = "txtNewPasswordAgain"
        Me.txtNewPasswordAgain.Size = New System.Drawing.Size(201, 22)
        Me.txtNewPasswordAgain.TabIndex = 16
        Me.txtNewPasswordAgain.UseSystemPasswordChar = True
        '
        'pnlNewPassword
        '
        Me.pnlNewPassword.Controls.Add(Me.lblNewPass)
        Me.pnlNewPassword.Controls.Add(Me.txtNewPassword)
        Me.pnlNewPassword.Controls.Add(Me.lblNewPassAgain)
        Me.pnlNewPassword.Controls.Add(Me.txtNewPasswordAgain)
        Me.pnlNewPassword.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlNewPassword.Location = New System.Drawing.Point(0, 116)
        Me.pnlNewPassword.Name = "pnlNewPassword"
        Me.pnlNewPassword.Size = New System.Drawing.Size(394, 64)
        Me.pnlNewPassword.TabIndex = 19
        '
        'pnlOldPassword
        '
        Me.pnlOldPassword.Controls.Add(Me.lblOldPassword)
        Me.pnlOldPassword.Controls.Add(Me.txtPassword)
        Me.pnlOldPassword.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlOldPassword.Location = New System.Drawing.Point(0, 77)
        Me.pnlOldPassword.Name = "pnlOldPassword"
        Me.pnlOldPassword.Size = New System.Drawing.Size(394, 39)
        Me.pnlOldPassword.TabIndex = 20
        '
        'rbtnEncrypt
        '
        Me.rbtnEncrypt.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnEncrypt.Checked = True
        Me.rbtnEncrypt.Location = New System.Drawing.Point(3, 6)
        Me.rbtnEncrypt.Name = "rbtnEncrypt"
        Me.rbtnEncrypt.Size = New System.Drawing.Size(100, 21)
        Me.rbtnEncrypt.TabIndex = 21
        Me.rbtnEncrypt.TabStop = True
        Me.rbtnEncrypt.Text = "Encrypt"
        Me.rbtnEncrypt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnEncrypt.UseVisualStyleBackColor = True
        '
        'rbtnDecrypt
        '
        Me.rbtnDecrypt.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnDecrypt.Location = New System.Drawing.Point(109, 6)
        Me.rbtnDecrypt.Name = "rbtnDecrypt"
        Me.rbtnDecrypt.Size = New System.Drawing.Size(100, 21)
        Me.rbtnDecrypt.TabIndex = 22
        Me.rbtnDecrypt.Text = "Decrypt"
        Me.rbtnDecrypt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtnDecrypt.UseVisualStyleBackColor = True
        '
        'pnlEncDec
        '
        Me.pnlEncDec.Controls.Add(Me.rbtnEncrypt)
        Me.pnlEncDec.Controls.Add(Me.rbtnDecrypt)
        Me.pnlEncDec.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlEncDec.Location = New System.Drawing.Point(0, 50)
        Me.pnlEncDec.Name = "pnlEncDec"
        Me.pnlEncDec.Size = New System.Drawing.Size(394, 27)
        Me.pnlEncDec.TabIndex = 23
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(307, 187)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnGenerate
        '
        Me.btnGenerate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGenerate.AutoSize = True
        Me.btnGenerate.Location = New System.Drawing.Point(12, 187)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(116, 23)
        Me.btnGenerate.TabIndex = 25
        Me.btnGenerate.Text = "Generate Password"
        Me.btnGenerate.UseVisualStyleBackColor = True
        '
        'frmEncryption
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(394, 222)
        Me.Controls.Add(Me.btnGenerate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.pnlNewPassword)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.pnlOldPassword)
        Me.Controls.Add(Me.pnlEncDec)
        Me.Controls.Add(Me.pctUp)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEncryption"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Encryption"
        CType(Me.pctUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNewPassword.ResumeLayout(False)
        Me.pnlNewPassword.PerformLayout()
        Me.pnlOldPassword.ResumeLayout(False)
        Me.pnlOldPassword.PerformLayout()
        Me.pnlEncDec.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pctUp As System.Windows.Forms.PictureBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblOldPassword As System.Windows.Forms.Label
    Friend WithEvents lblNewPass As System.Windows.Forms.Label
    Friend WithEvents txtNewPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblNewPassAgain As System.Windows.Forms.Label
    Friend WithEvents txtNewPasswordAgain As System.Windows.Forms.TextBox
    Friend WithEvents pnlNewPassword As System.Windows.Forms.Panel
    Friend WithEvents pnlOldPassword As System.Windows.Forms.Panel
    Friend WithEvents rbtnEncrypt As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnDecrypt As System.Windows.Forms.RadioButton
    Friend WithEvents pnlEncDec As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnGenerate As System.Windows.Forms.Button
End Class
