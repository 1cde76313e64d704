<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFileBrowserOption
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFileBrowserOption))
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.btnBrowsePath = New System.Windows.Forms.Button()
        Me.lblPathInfo = New System.Windows.Forms.Label()
        Me.grpPath = New System.Windows.Forms.GroupBox()
        Me.grpExtensions = New System.Windows.Forms.GroupBox()
        Me.txtExtensions = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpPath.SuspendLayout()
        Me.grpExtensions.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPath
        '
        Me.txtPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPath.Location = New System.Drawing.Point(6, 52)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(314, 22)
        Me.txtPath.TabIndex = 1
        '
        'btnBrowsePath
        '
        Me.btnBrowsePath.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowsePath.Location = New System.Drawing.Point(326, 51)
        Me.btnBrowsePath.Name = "btnBrowsePath"
        Me.btnBrowsePath.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowsePath.TabIndex = 2
        Me.btnBrowsePath.Text = "Browse"
        Me.btnBrowsePath.UseVisualStyleBackColor = True
        '
        'lblPathInfo
        '
        Me.lblPathInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPathInfo.AutoEllipsis = True
        Me.lblPathInfo.Location = New System.Drawing.Point(6, 18)
        Me.lblPathInfo.Name = "lblPathInfo"
        Me.lblPathInfo.Size = New System.Drawing.Size(395, 31)
        Me.lblPathInfo.TabIndex = 3
        Me.lblPathInfo.Text = "Choose the path from where the document files will be read."
        '
        'grpPath
        '
        Me.grpPath.Controls.Add(Me.btnBrowsePath)
        Me.grpPath.Controls.Add(Me.lblPathInfo)
        Me.grpPath.Controls.Add(Me.txtPath)
        Me.grpPath.Location = New System.Drawing.Point(12, 12)
        Me.grpPath.Name = "grpPath"
        Me.grpPath.Size = New System.Drawing.Size(407, 82)
        Me.grpPath.TabIndex = 4
        Me.grpPath.TabStop = False
        '
        'grpExtensions
        '
        Me.grpExtensions.Controls.Add(Me.txtExtensions)
        Me.grpExtensions.Controls.Add(Me.Label1)
        Me.grpExtensions.Location = New System.Drawing.Point(12, 100)
        Me.grpExtensions.Name = "grpExtensions"
        Me.grpExtensions.Size = New System.Drawing.Size(407, 82)
        Me.grpExtensions.TabIndex = 5
        Me.grpExtensions.TabStop = False
        '
        'txtExtensions
        '
        Me.txtExtensions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExtensions.Location = New System.Drawing.Point(6, 52)
        Me.txtExtensions.Name = "txtExtensions"
        Me.txtExtensions.Size = New System.Drawing.Size(395, 22)
        Me.txtExtensions.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoEllipsis = True
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(395, 31)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Extensions of the documents. Eg: *.rtf,*.txt"
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(263, 197)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(344, 197)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmFileBrowserOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 232)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.grpExtensions)
        Me.Controls.Add(Me.grpPath)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFileBrowserOption"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Document Browser Options"
        Me.grpPath.ResumeLayout(False)
        Me.grpPath.PerformLayout()
        Me.grpExtensions.ResumeLayout(False)
        Me.grpExtensions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowsePath As System.Windows.Forms.Button
    Friend WithEvents lblPathInfo As System.Windows.Forms.Label
    Friend WithEvents grpPath As System.Windows.Forms.GroupBox
    Friend WithEvents grpExtensions As System.Windows.Forms.GroupBox
    Friend WithEvents txtExtensions As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
