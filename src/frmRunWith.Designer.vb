<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRunWith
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunWith))
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.txtProgName = New System.Windows.Forms.TextBox()
        Me.lblOpen = New System.Windows.Forms.Label()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lnkNotepad = New System.Windows.Forms.LinkLabel()
        Me.lnkWordPad = New System.Windows.Forms.LinkLabel()
        Me.lnkWord = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfo.Location = New System.Drawing.Point(12, 9)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(400, 34)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "Type the name of the program you or browse for it you want to run the open text f" & _
            "ile with."
        '
        'txtProgName
        '
        Me.txtProgName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProgName.Location = New System.Drawing.Point(57, 46)
        Me.txtProgName.Name = "txtProgName"
        Me.txtProgName.Size = New System.Drawing.Size(274, 22)
        Me.txtProgName.TabIndex = 1
        '
        'lblOpen
        '
        Me.lblOpen.AutoSize = True
        Me.lblOpen.Location = New System.Drawing.Point(12, 49)
        Me.lblOpen.Name = "lblOpen"
        Me.lblOpen.Size = New System.Drawing.Size(39, 13)
        Me.lblOpen.TabIndex = 2
        Me.lblOpen.Text = "Open:"
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.Location = New System.Drawing.Point(337, 45)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 3
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(256, 102)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(337, 102)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lnkNotepad
        '
        Me.lnkNotepad.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lnkNotepad.AutoSize = True
        Me.lnkNotepad.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkNotepad.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lnkNotepad.Location = New System.Drawing.Point(60, 70)
        Me.lnkNotepad.Name = "lnkNotepad"
        Me.lnkNotepad.Size = New System.Drawing.Size(52, 13)
        Me.lnkNotepad.TabIndex = 6
        Me.lnkNotepad.TabStop = True
        Me.lnkNotepad.Text = "Notepad"
        '
        'lnkWordPad
        '
        Me.lnkWordPad.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lnkWordPad.AutoSize = True
        Me.lnkWordPad.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkWordPad.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lnkWordPad.Location = New System.Drawing.Point(118, 70)
        Me.lnkWordPad.Name = "lnkWordPad"
        Me.lnkWordPad.Size = New System.Drawing.Size(56, 13)
        Me.lnkWordPad.TabIndex = 7
        Me.lnkWordPad.TabStop = True
        Me.lnkWordPad.Text = "Wordpad"
        '
        'lnkWord
        '
        Me.lnkWord.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lnkWord.AutoSize = True
        Me.lnkWord.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkWord.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lnkWord.Location = New System.Drawing.Point(180, 70)
        Me.lnkWord.Name = "lnkWord"
        Me.lnkWord.Size = New System.Drawing.Size(70, 13)
        Me.lnkWord.TabIndex = 8
        Me.lnkWord.TabStop = True
        Me.lnkWord.Text = "Office Word"
        '
        'frmRunWith
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 137)
        Me.Controls.Add(Me.lnkWord)
        Me.Controls.Add(Me.lnkWordPad)
        Me.Controls.Add(Me.lnkNotepad)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblOpen)
        Me.Controls.Add(Me.txtProgName)
        Me.Controls.Add(Me.lblInfo)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRunWith"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Run With"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents txtProgName As System.Windows.Forms.TextBox
    Friend WithEvents lblOpen As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lnkNotepad As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWordPad As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWord As System.Windows.Forms.LinkLabel
End Class
