<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFind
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFind))
        Me.TFindTab = New System.Windows.Forms.TabControl()
        Me.tpFind = New System.Windows.Forms.TabPage()
        Me.txtFind = New System.Windows.Forms.TextBox()
        Me.lblFindWhat = New System.Windows.Forms.Label()
        Me.tpReplace = New System.Windows.Forms.TabPage()
        Me.txtReplace = New System.Windows.Forms.TextBox()
        Me.lblReplaceWith = New System.Windows.Forms.Label()
        Me.txtFindReplace = New System.Windows.Forms.TextBox()
        Me.lblFindWhatReplace = New System.Windows.Forms.Label()
        Me.chboxCase = New System.Windows.Forms.CheckBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnReplaceAll = New System.Windows.Forms.Button()
        Me.btnReplace = New System.Windows.Forms.Button()
        Me.TFindTab.SuspendLayout()
        Me.tpFind.SuspendLayout()
        Me.tpReplace.SuspendLayout()
        Me.SuspendLayout()
        '
        'TFindTab
        '
        Me.TFindTab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TFindTab.Controls.Add(Me.tpFind)
        Me.TFindTab.Controls.Add(Me.tpReplace)
        Me.TFindTab.Location = New System.Drawing.Point(4, 4)
        Me.TFindTab.Name = "TFindTab"
        Me.TFindTab.SelectedIndex = 0
        Me.TFindTab.Size = New System.Drawing.Size(388, 153)
        Me.TFindTab.TabIndex = 0
        '
        'tpFind
        '
        Me.tpFind.Controls.Add(Me.txtFind)
        Me.tpFind.Controls.Add(Me.lblFindWhat)
        Me.tpFind.Location = New System.Drawing.Point(4, 22)
        Me.tpFind.Name = "tpFind"
        Me.tpFind.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFind.Size = New System.Drawing.Size(380, 127)
        Me.tpFind.TabIndex = 0
        Me.tpFind.Text = "Find"
        Me.tpFind.UseVisualStyleBackColor = True
        '
        'txtFind
        '
        Me.txtFind.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFind.Location = New System.Drawing.Point(6, 29)
        Me.txtFind.Name = "txtFind"
        Me.txtFind.Size = New System.Drawing.Size(368, 22)
        Me.txtFind.TabIndex = 1
        '
        'lblFindWhat
        '
        Me.lblFindWhat.AutoSize = True
        Me.lblFindWhat.Location = New System.Drawing.Point(8, 13)
        Me.lblFindWhat.Name = "lblFindWhat"
        Me.lblFindWhat.Size = New System.Drawing.Size(62, 13)
        Me.lblFindWhat.TabIndex = 0
        Me.lblFindWhat.Text = "Find what:"
        '
        'tpReplace
        '
        Me.tpReplace.Controls.Add(Me.txtReplace)
        Me.tpReplace.Controls.Add(Me.lblReplaceWith)
        Me.tpReplace.Controls.Add(Me.txtFindReplace)
        Me.tpReplace.Controls.Add(Me.lblFindWhatReplace)
        Me.tpReplace.Location = New System.Drawing.Point(4, 22)
        Me.tpReplace.Name = "tpReplace"
        Me.tpReplace.Padding = New System.Windows.Forms.Padding(3)
        Me.tpReplace.Size = New System.Drawing.Size(380, 127)
        Me.tpReplace.TabIndex = 1
        Me.tpReplace.Text = "Replace"
        Me.tpReplace.UseVisualStyleBackColor = True
        '
        'txtReplace
        '
        Me.txtReplace.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReplace.Location = New System.Drawing.Point(6, 80)
        Me.txtReplace.Name = "txtReplace"
        Me.txtReplace.Size = New System.Drawing.Size(368, 22)
        Me.txtReplace.TabIndex = 5
        '
        'lblReplaceWith
        '
        Me.lblReplaceWith.AutoSize = True
        Me.lblReplaceWith.Location = New System.Drawing.Point(8, 64)
        Me.lblReplaceWith.Name = "lblReplaceWith"
        Me.lblReplaceWith.Size = New System.Drawing.Size(76, 13)
        Me.lblReplaceWith.TabIndex = 4
        Me.lblReplaceWith.Text = "Replace with:"
        '
        'txtFindReplace
        '
        Me.txtFindReplace.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFindReplace.Location = New System.Drawing.Point(6, 29)
        Me.txtFindReplace.Name = "txtFindReplace"
        Me.txtFindReplace.Size = New System.Drawing.Size(368, 22)
        Me.txtFindReplace.TabIndex = 3
        '
        'lblFindWhatReplace
        '
        Me.lblFindWhatReplace.AutoSize = True
        Me.lblFindWhatReplace.Location = New System.Drawing.Point(8, 13)
        Me.lblFindWhatReplace.Name = "lblFindWhatReplace"
        Me.lblFindWhatReplace.Size = New System.Drawing.Size(62, 13)
        Me.lblFindWhatReplace.TabIndex = 2
        Me.lblFindWhatReplace.Text = "Find what:"
        '
        'chboxCase
        '
        Me.chboxCase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chboxCase.AutoSize = True
        Me.chboxCase.Location = New System.Drawing.Point(12, 169)
        Me.chboxCase.Name = "chboxCase"
        Me.chboxCase.Size = New System.Drawing.Size(97, 17)
        Me.chboxCase.TabIndex = 2
        Me.chboxCase.Text = "Case sensitive"
        Me.chboxCase.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFind.Location = New System.Drawing.Point(307, 163)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 23)
        Me.btnFind.TabIndex = 1
        Me.btnFind.Text = "Find Next"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnReplaceAll
        '
        Me.btnReplaceAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReplaceAll.Location = New System.Drawing.Point(226, 163)
        Me.btnReplaceAll.Name = "btnReplaceAll"
        Me.btnReplaceAll.Size = New System.Drawing.Size(75, 23)
        Me.btnReplaceAll.TabIndex = 2
        Me.btnReplaceAll.Text = "Replace All"
        Me.btnReplaceAll.UseVisualStyleBackColor = True
        '
        'btnReplace
        '
        Me.btnReplace.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReplace.Location = New System.Drawing.Point(139, 163)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(81, 23)
        Me.btnReplace.TabIndex = 3
        Me.btnReplace.Text = "Replace Next"
        Me.btnReplace.UseVisualStyleBackColor = True
        '
        'frmFind
        '
        Me.AcceptButton = Me.btnFind
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 198)
        Me.Controls.Add(Me.chboxCase)
        Me.Controls.Add(Me.btnReplace)
        Me.Controls.Add(Me.btnReplaceAll)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.TFindTab)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFind"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Find & Replace"
        Me.TopMost = True
        Me.TFindTab.ResumeLayout(False)
        Me.tpFind.ResumeLayout(False)
        Me.tpFind.PerformLayout()
        Me.tpReplace.ResumeLayout(False)
        Me.tpReplace.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TFindTab As System.Windows.Forms.TabControl
    Friend WithEvents tpFind As System.Windows.Forms.TabPage
    Friend WithEvents tpReplace As System.Windows.Forms.TabPage
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnReplaceAll As System.Windows.Forms.Button
    Friend WithEvents btnReplace As System.Windows.Forms.Button
    Friend WithEvents lblFindWhat As System.Windows.Forms.Label
    Friend WithEvents txtFind As System.Windows.Forms.TextBox
    Friend WithEvents txtFindReplace As System.Windows.Forms.TextBox
    Friend WithEvents lblFindWhatReplace As System.Windows.Forms.Label
    Friend WithEvents txtReplace As System.Windows.Forms.TextBox
    Friend WithEvents lblReplaceWith As System.Windows.Forms.Label
    Friend WithEvents chboxCase As System.Windows.Forms.CheckBox
End Class
