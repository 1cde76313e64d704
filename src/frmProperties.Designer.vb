<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProperties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProperties))
        Me.pctUp = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblDir = New System.Windows.Forms.Label()
        Me.lblSize = New System.Windows.Forms.Label()
        Me.lblCreateTime = New System.Windows.Forms.Label()
        Me.lblChangeTime = New System.Windows.Forms.Label()
        Me.lblOpenTime = New System.Windows.Forms.Label()
        Me.TableLayoutPanelMain = New System.Windows.Forms.TableLayoutPanel()
        Me.lnkBrowseDir = New System.Windows.Forms.LinkLabel()
        Me.lblAttributesValue = New System.Windows.Forms.Label()
        Me.lblOpenTimeValue = New System.Windows.Forms.Label()
        Me.lblChangeTimeValue = New System.Windows.Forms.Label()
        Me.lblCreateTimeValue = New System.Windows.Forms.Label()
        Me.lblSizeValue = New System.Windows.Forms.Label()
        Me.lblDirValue = New System.Windows.Forms.Label()
        Me.lblAttributes = New System.Windows.Forms.Label()
        CType(Me.pctUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanelMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pctUp
        '
        Me.pctUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.pctUp.Image = Global.Texter.My.Resources.Resources.dialogUp
        Me.pctUp.Location = New System.Drawing.Point(0, 0)
        Me.pctUp.Name = "pctUp"
        Me.pctUp.Size = New System.Drawing.Size(394, 50)
        Me.pctUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctUp.TabIndex = 3
        Me.pctUp.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(307, 183)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblDir
        '
        Me.lblDir.AutoSize = True
        Me.lblDir.Location = New System.Drawing.Point(3, 0)
        Me.lblDir.Name = "lblDir"
        Me.lblDir.Size = New System.Drawing.Size(56, 13)
        Me.lblDir.TabIndex = 5
        Me.lblDir.Text = "Directory:"
        '
        'lblSize
        '
        Me.lblSize.AutoSize = True
        Me.lblSize.Location = New System.Drawing.Point(3, 18)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(30, 13)
        Me.lblSize.TabIndex = 6
        Me.lblSize.Text = "Size:"
        '
        'lblCreateTime
        '
        Me.lblCreateTime.AutoSize = True
        Me.lblCreateTime.Location = New System.Drawing.Point(3, 36)
        Me.lblCreateTime.Name = "lblCreateTime"
        Me.lblCreateTime.Size = New System.Drawing.Size(50, 13)
        Me.lblCreateTime.TabIndex = 7
        Me.lblCreateTime.Text = "Created:"
        '
        'lblChangeTime
        '
        Me.lblChangeTime.AutoSize = True
        Me.lblChangeTime.Location = New System.Drawing.Point(3, 56)
        Me.lblChangeTime.Name = "lblChangeTime"
        Me.lblChangeTime.Size = New System.Drawing.Size(57, 13)
        Me.lblChangeTime.TabIndex = 7
        Me.lblChangeTime.Text = "Changed:"
        '
        'lblOpenTime
        '
        Me.lblOpenTime.AutoSize = True
        Me.lblOpenTime.Location = New System.Drawing.Point(3, 76)
        Me.lblOpenTime.Name = "lblOpenTime"
        Me.lblOpenTime.Size = New System.Drawing.Size(52, 13)
        Me.lblOpenTime.TabIndex = 7
        Me.lblOpenTime.Text = "Opened:"
        '
        'TableLayoutPanelMain
        '
        Me.TableLayoutPanelMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelMain.ColumnCount = 3
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelMain.Controls.Add(Me.lnkBrowseDir, 2, 0)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblAttributesValue, 1, 5)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblOpenTimeValue, 1, 4)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblChangeTimeValue, 1, 3)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblCreateTimeValue, 1, 2)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblSizeValue, 1, 1)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblDir, 0, 0)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblOpenTime, 0, 4)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblSize, 0, 1)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblChangeTime, 0, 3)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblCreateTime, 0, 2)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblDirValue, 1, 0)
        Me.TableLayoutPanelMain.Controls.Add(Me.lblAttributes, 0, 5)
        Me.TableLayoutPanelMain.Location = New System.Drawing.Point(12, 56)
        Me.TableLayoutPanelMain.Name = "TableLayoutPanelMain"
        Me.TableLayoutPanelMain.RowCount = 6
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelMain.Size = New System.Drawing.Size(370, 117)
        Me.TableLayoutPanelMain.TabIndex = 8
        '
        'lnkBrowseDir
        '
        Me.lnkBrowseDir.AutoSize = True
        Me.lnkBrowseDir.LinkColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lnkBrowseDir.Location = New System.Drawing.Point(322, 0)
        Me.lnkBrowseDir.Name = "lnkBrowseDir"
        Me.lnkBrowseDir.Size = New System.Drawing.Size(45, 13)
        Me.lnkBrowseDir.TabIndex = 9
        Me.lnkBrowseDir.TabStop = True
        Me.lnkBrowseDir.Text = "Browse"
        '
        'lblAttributesValue
        '
        Me.lblAttributesValue.AutoSize = True
        Me.lblAttributesValue.Location = New System.Drawing.Point(103, 96)
        Me.lblAttributesValue.Name = "lblAttributesValue"
        Me.lblAttributesValue.Size = New System.Drawing.Size(0, 13)
        Me.lblAttributesValue.TabIndex = 14
        '
        'lblOpenTimeValue
        '
        Me.lblOpenTimeValue.AutoSize = True
        Me.lblOpenTimeValue.Location = New System.Drawing.Point(103, 76)
        Me.lblOpenTimeValue.Name = "lblOpenTimeValue"
        Me.lblOpenTimeValue.Size = New System.Drawing.Size(0, 13)
        Me.lblOpenTimeValue.TabIndex = 12
        '
        'lblChangeTimeValue
        '
        Me.lblChangeTimeValue.AutoSize = True
        Me.lblChangeTimeValue.Location = New System.Drawing.Point(103, 56)
        Me.lblChangeTimeValue.Name = "lblChangeTimeValue"
        Me.lblChangeTimeValue.Size = New System.Drawing.Size(0, 13)
        Me.lblChangeTimeValue.TabIndex = 11
        '
        'lblCreateTimeValue
        '
        Me.lblCreateTimeValue.AutoSize = True
        Me.lblCreateTimeValue.Location = New System.Drawing.Point(103, 36)
        Me.lblCreateTimeValue.Name = "lblCreateTimeValue"
        Me.lblCreateTimeValue.Size = New System.Drawing.Size(0, 13)
        Me.lblCreateTimeValue.TabIndex = 10
        '
        'lblSizeValue
        '
        Me.lblSizeValue.AutoSize = True
        Me.lblSizeValue.Location = New System.Drawing.Point(103, 18)
        Me.lblSizeValue.Name = "lblSizeValue"
        Me.lblSizeValue.Size = New System.Drawing.Size(0, 13)
        Me.lblSizeValue.TabIndex = 9
        '
        'lblDirValue
        '
        Me.lblDirValue.AutoSize = True
        Me.lblDirValue.Location = New System.Drawing.Point(103, 0)
        Me.lblDirValue.Name = "lblDirValue"
        Me.lblDirValue.Size = New System.Drawing.Size(0, 13)
        Me.lblDirValue.TabIndex = 8
        '
        'lblAttributes
        '
        Me.lblAttributes.AutoSize = True
        Me.lblAttributes.Location = New System.Drawing.Point(3, 96)
        Me.lblAttributes.Name = "lblAttributes"
        Me.lblAttributes.Size = New System.Drawing.Size(61, 13)
        Me.lblAttributes.TabIndex = 13
        Me.lblAttributes.Text = "Attributes:"
        '
        'frmProperties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(394, 218)
        Me.Controls.Add(Me.TableLayoutPanelMain)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.pctUp)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProperties"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Properties"
        CType(Me.pctUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanelMain.ResumeLayout(False)
        Me.TableLayoutPanelMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctUp As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblDir As System.Windows.Forms.Label
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents lblCreateTime As System.Windows.Forms.Label
    Friend WithEvents lblChangeTime As System.Windows.Forms.Label
    Friend WithEvents lblOpenTime As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanelMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblOpenTimeValue As System.Windows.Forms.Label
    Friend WithEvents lblChangeTimeValue As System.Windows.Forms.Label
    Friend WithEvents lblCreateTimeValue As System.Windows.Forms.Label
    Friend WithEvents lblSizeValue As System.Windows.Forms.Label
    Friend WithEvents lblDirValue As System.Windows.Forms.Label
    Friend WithEvents lblAttributesValue As System.Windows.Forms.Label
    Friend WithEvents lblAttributes As System.Windows.Forms.Label
    Friend WithEvents lnkBrowseDir As System.Windows.Forms.LinkLabel
End Class
