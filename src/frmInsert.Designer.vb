<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsert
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
        Me.tcInsert = New System.Windows.Forms.TabControl()
        Me.tpInsDate = New System.Windows.Forms.TabPage()
        Me.lstDate = New System.Windows.Forms.ListBox()
        Me.tpInsSymbol = New System.Windows.Forms.TabPage()
        Me.lstSymbol = New System.Windows.Forms.ListBox()
        Me.tpInsImage = New System.Windows.Forms.TabPage()
        Me.pctImage = New System.Windows.Forms.PictureBox()
        Me.btnLoadImage = New System.Windows.Forms.Button()
        Me.btnResizeImage = New System.Windows.Forms.Button()
        Me.tpInsClipart = New System.Windows.Forms.TabPage()
        Me.lstClipart = New System.Windows.Forms.ListBox()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tcInsert.SuspendLayout()
        Me.tpInsDate.SuspendLayout()
        Me.tpInsSymbol.SuspendLayout()
        Me.tpInsImage.SuspendLayout()
        CType(Me.pctImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpInsClipart.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcInsert
        '
        Me.tcInsert.Controls.Add(Me.tpInsDate)
        Me.tcInsert.Controls.Add(Me.tpInsSymbol)
        Me.tcInsert.Controls.Add(Me.tpInsImage)
        Me.tcInsert.Controls.Add(Me.tpInsClipart)
        Me.tcInsert.Location = New System.Drawing.Point(12, 12)
        Me.tcInsert.Name = "tcInsert"
        Me.tcInsert.SelectedIndex = 0
        Me.tcInsert.Size = New System.Drawing.Size(320, 240)
        Me.tcInsert.TabIndex = 0
        '
        'tpInsDate
        '
        Me.tpInsDate.Controls.Add(Me.lstDate)
        Me.tpInsDate.Name = "tpInsDate"
        Me.tpInsDate.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInsDate.TabIndex = 0
        Me.tpInsDate.Text = "Date"
        Me.tpInsDate.UseVisualStyleBackColor = True
        '
        'lstDate
        '
        Me.lstDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstDate.Name = "lstDate"
        Me.lstDate.TabIndex = 0
        '
        'tpInsSymbol
        '
        Me.tpInsSymbol.Controls.Add(Me.lstSymbol)
        Me.tpInsSymbol.Name = "tpInsSymbol"
        Me.tpInsSymbol.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInsSymbol.TabIndex = 1
        Me.tpInsSymbol.Text = "Symbol"
        Me.tpInsSymbol.UseVisualStyleBackColor = True
        '
        'lstSymbol
        '
        Me.lstSymbol.ColumnWidth = 30
        Me.lstSymbol.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstSymbol.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lstSymbol.MultiColumn = True
        Me.lstSymbol.Name = "lstSymbol"
        Me.lstSymbol.TabIndex = 0
        '
        'tpInsImage
        '
        Me.tpInsImage.Controls.Add(Me.pctImage)
        Me.tpInsImage.Controls.Add(Me.btnLoadImage)
        Me.tpInsImage.Controls.Add(Me.btnResizeImage)
        Me.tpInsImage.Name = "tpInsImage"
        Me.tpInsImage.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInsImage.TabIndex = 2
        Me.tpInsImage.Text = "Image"
        Me.tpInsImage.UseVisualStyleBackColor = True
        '
        'pctImage
        '
        Me.pctImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctImage.Location = New System.Drawing.Point(6, 6)
        Me.pctImage.Name = "pctImage"
        Me.pctImage.Size = New System.Drawing.Size(300, 170)
        Me.pctImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctImage.TabIndex = 0
        Me.pctImage.TabStop = False
        '
        'btnLoadImage
        '
        Me.btnLoadImage.Location = New System.Drawing.Point(150, 182)
        Me.btnLoadImage.Name = "btnLoadImage"
        Me.btnLoadImage.Size = New System.Drawing.Size(75, 23)
        Me.btnLoadImage.TabIndex = 1
        Me.btnLoadImage.Text = "Load..."
        Me.btnLoadImage.UseVisualStyleBackColor = True
        '
        'btnResizeImage
        '
        Me.btnResizeImage.Location = New System.Drawing.Point(231, 182)
        Me.btnResizeImage.Name = "btnResizeImage"
        Me.btnResizeImage.Size = New System.Drawing.Size(75, 23)
        Me.btnResizeImage.TabIndex = 2
        Me.btnResizeImage.Text = "Resize..."
        Me.btnResizeImage.UseVisualStyleBackColor = True
        '
        'tpInsClipart
        '
        Me.tpInsClipart.Controls.Add(Me.lstClipart)
        Me.tpInsClipart.Name = "tpInsClipart"
        Me.tpInsClipart.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInsClipart.TabIndex = 3
        Me.tpInsClipart.Text = "Clipart"
        Me.tpInsClipart.UseVisualStyleBackColor = True
        '
        'lstClipart
        '
        Me.lstClipart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstClipart.Name = "lstClipart"
        Me.lstClipart.TabIndex = 0
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(176, 262)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(75, 23)
        Me.btnInsert.TabIndex = 1
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(257, 262)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmInsert
        '
        Me.AcceptButton = Me.btnInsert
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(344, 297)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.tcInsert)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInsert"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Insert"
        Me.tcInsert.ResumeLayout(False)
        Me.tpInsDate.ResumeLayout(False)
        Me.tpInsSymbol.ResumeLayout(False)
        Me.tpInsImage.ResumeLayout(False)
        CType(Me.pctImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpInsClipart.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tcInsert As System.Windows.Forms.TabControl
    Friend WithEvents tpInsDate As System.Windows.Forms.TabPage
    Friend WithEvents lstDate As System.Windows.Forms.ListBox
    Friend WithEvents tpInsSymbol As System.Windows.Forms.TabPage
    Friend WithEvents lstSymbol As System.Windows.Forms.ListBox
    Friend WithEvents tpInsImage As System.Windows.Forms.TabPage
    Friend WithEvents pctImage As System.Windows.Forms.PictureBox
    Friend WithEvents btnLoadImage As System.Windows.Forms.Button
    Friend WithEvents btnResizeImage As System.Windows.Forms.Button
    Friend WithEvents tpInsClipart As System.Windows.Forms.TabPage
    Friend WithEvents lstClipart As System.Windows.Forms.ListBox
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
