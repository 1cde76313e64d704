<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindInFiles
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFindInFiles))
		Me.lblFolder = New System.Windows.Forms.Label()
		Me.txtFolder = New System.Windows.Forms.TextBox()
		Me.btnBrowseFolder = New System.Windows.Forms.Button()
		Me.txtTexttoFind = New System.Windows.Forms.TextBox()
		Me.lblTextToFind = New System.Windows.Forms.Label()
		Me.btnFind = New System.Windows.Forms.Button()
		Me.pnlUP = New System.Windows.Forms.Panel()
		Me.dmnFileTypes = New System.Windows.Forms.DomainUpDown()
		Me.lstFiles = New System.Windows.Forms.ListBox()
		Me.bgwSearch = New System.ComponentModel.BackgroundWorker()
		Me.pnlOpen = New System.Windows.Forms.Panel()
		Me.btnInsertToText = New System.Windows.Forms.Button()
		Me.btnOpenNew = New System.Windows.Forms.Button()
		Me.btnOpen = New System.Windows.Forms.Button()
		Me.btnOpenAll = New System.Windows.Forms.Button()
		Me.pnlUP.SuspendLayout()
		Me.pnlOpen.SuspendLayout()
		Me.SuspendLayout()
		'
		'lblFolder
		'
		Me.lblFolder.AutoSize = True
		Me.lblFolder.BackColor = System.Drawing.Color.Transparent
		Me.lblFolder.Location = New System.Drawing.Point(10, 15)
		Me.lblFolder.Name = "lblFolder"
		Me.lblFolder.Size = New System.Drawing.Size(43, 13)
		Me.lblFolder.TabIndex = 1
		Me.lblFolder.Text = "Folder:"
		'
		'txtFolder
		'
		Me.txtFolder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtFolder.Location = New System.Drawing.Point(59, 12)
		Me.txtFolder.Name = "txtFolder"
		Me.txtFolder.Size = New System.Drawing.Size(461, 22)
		Me.txtFolder.TabIndex = 2
		'
		'btnBrowseFolder
		'
		Me.btnBrowseFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnBrowseFolder.Location = New System.Drawing.Point(526, 12)
		Me.btnBrowseFolder.Name = "btnBrowseFolder"
		Me.btnBrowseFolder.Size = New System.Drawing.Size(53, 22)
		Me.btnBrowseFolder.TabIndex = 3
		Me.btnBrowseFolder.Text = "Browse"
		Me.btnBrowseFolder.UseVisualStyleBackColor = True
		'
		'txtTexttoFind
		'
		Me.txtTexttoFind.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.txtTexttoFind.Location = New System.Drawing.Point(85, 44)
		Me.txtTexttoFind.Name = "txtTexttoFind"
		Me.txtTexttoFind.Size = New System.Drawing.Size(351, 22)
		Me.txtTexttoFind.TabIndex = 4
		'
		'lblTextToFind
		'
		Me.lblTextToFind.AutoSize = True
		Me.lblTextToFind.BackColor = System.Drawing.Color.Transparent
		Me.lblTextToFind.Location = New System.Drawing.Point(10, 47)
		Me.lblTextToFind.Name = "lblTextToFind"
		Me.lblTextToFind.Size = New System.Drawing.Size(68, 13)
		Me.lblTextToFind.TabIndex = 5
		Me.lblTextToFind.Text = "Text to find:"
		'
		'btnFind
		'
		Me.btnFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnFind.Location = New System.Drawing.Point(526, 44)
		Me.btnFind.Name = "btnFind"
		Me.btnFind.Size = New System.Drawing.Size(53, 22)
		Me.btnFind.TabIndex = 6
		Me.btnFind.Text = "Search"
		Me.btnFind.UseVisualStyleBackColor = True
		'
		'pnlUP
		'
		Me.pnlUP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.pnlUP.Controls.Add(Me.dmnFileTypes)
		Me.pnlUP.Controls.Add(Me.lblFolder)
		Me.pnlUP.Controls.Add(Me.btnFind)
		Me.pnlUP.Controls.Add(Me.btnBrowseFolder)
		Me.pnlUP.Controls.Add(Me.txtTexttoFind)
		Me.pnlUP.Controls.Add(Me.txtFolder)
		Me.pnlUP.Controls.Add(Me.lblTextToFind)
		Me.pnlUP.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnlUP.Location = New System.Drawing.Point(0, 0)
		Me.pnlUP.Name = "pnlUP"
		Me.pnlUP.Size = New System.Drawing.Size(592, 76)
		Me.pnlUP.TabIndex = 7
		'
		'dmnFileTypes
		'
		Me.dmnFileTypes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dmnFileTypes.BackColor = System.Drawing.SystemColors.Window
		Me.dmnFileTypes.Items.Add("Text Files")
		Me.dmnFileTypes.Items.Add("All Files")
		Me.dmnFileTypes.Location = New System.Drawing.Point(442, 44)
		Me.dmnFileTypes.Name = "dmnFileTypes"
		Me.dmnFileTypes.ReadOnly = True
		Me.dmnFileTypes.Size = New System.Drawing.Size(78, 22)
		Me.dmnFileTypes.TabIndex = 7
		Me.dmnFileTypes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lstFiles
		'
		Me.lstFiles.BackColor = System.Drawing.Color.White
		Me.lstFiles.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lstFiles.FormattingEnabled = True
		Me.lstFiles.IntegralHeight = False
		Me.lstFiles.Location = New System.Drawing.Point(0, 76)
		Me.lstFiles.Name = "lstFiles"
		Me.lstFiles.Size = New System.Drawing.Size(592, 250)
		Me.lstFiles.TabIndex = 8
		'
		'bgwSearch
		'
		'
		'pnlOpen
		'
		Me.pnlOpen.BackColor = System.Drawing.Color.Transparent
		Me.pnlOpen.Controls.Add(Me.btnOpenAll)
		Me.pnlOpen.Controls.Add(Me.btnInsertToText)
		Me.pnlOpen.Controls.Add(Me.btnOpenNew)
		Me.pnlOpen.Controls.Add(Me.btnOpen)
		Me.pnlOpen.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.pnlOpen.Location = New System.Drawing.Point(0, 326)
		Me.pnlOpen.Name = "pnlOpen"
		Me.pnlOpen.Size = New System.Drawing.Size(592, 40)
		Me.pnlOpen.TabIndex = 9
		'
		'btnInsertToText
		'
		Me.btnInsertToText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnInsertToText.AutoSize = True
		Me.btnInsertToText.Enabled = False
		Me.btnInsertToText.Location = New System.Drawing.Point(192, 5)
		Me.btnInsertToText.Name = "btnInsertToText"
		Me.btnInsertToText.Size = New System.Drawing.Size(82, 23)
		Me.btnInsertToText.TabIndex = 2
		Me.btnInsertToText.Text = "Insert to text"
		Me.btnInsertToText.UseVisualStyleBackColor = True
		'
		'btnOpenNew
		'
		Me.btnOpenNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnOpenNew.AutoSize = True
		Me.btnOpenNew.Enabled = False
		Me.btnOpenNew.Location = New System.Drawing.Point(361, 5)
		Me.btnOpenNew.Name = "btnOpenNew"
		Me.btnOpenNew.Size = New System.Drawing.Size(138, 23)
		Me.btnOpenNew.TabIndex = 1
		Me.btnOpenNew.Text = "Open in a new window"
		Me.btnOpenNew.UseVisualStyleBackColor = True
		'
		'btnOpen
		'
		Me.btnOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnOpen.Enabled = False
		Me.btnOpen.Location = New System.Drawing.Point(280, 5)
		Me.btnOpen.Name = "btnOpen"
		Me.btnOpen.Size = New System.Drawing.Size(75, 23)
		Me.btnOpen.TabIndex = 0
		Me.btnOpen.Text = "Open"
		Me.btnOpen.UseVisualStyleBackColor = True
		'
		'btnOpenAll
		'
		Me.btnOpenAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnOpenAll.Enabled = False
		Me.btnOpenAll.Location = New System.Drawing.Point(505, 5)
		Me.btnOpenAll.Name = "btnOpenAll"
		Me.btnOpenAll.Size = New System.Drawing.Size(75, 23)
		Me.btnOpenAll.TabIndex = 3
		Me.btnOpenAll.Text = "Open All"
		Me.btnOpenAll.UseVisualStyleBackColor = True
		'
		'frmFindInFiles
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(592, 366)
		Me.Controls.Add(Me.lstFiles)
		Me.Controls.Add(Me.pnlOpen)
		Me.Controls.Add(Me.pnlUP)
		Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "frmFindInFiles"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Find in Files"
		Me.pnlUP.ResumeLayout(False)
		Me.pnlUP.PerformLayout()
		Me.pnlOpen.ResumeLayout(False)
		Me.pnlOpen.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents lblFolder As System.Windows.Forms.Label
	Friend WithEvents txtFolder As System.Windows.Forms.TextBox
	Friend WithEvents btnBrowseFolder As System.Windows.Forms.Button
	Friend WithEvents txtTexttoFind As System.Windows.Forms.TextBox
	Friend WithEvents lblTextToFind As System.Windows.Forms.Label
	Friend WithEvents btnFind As System.Windows.Forms.Button
	Friend WithEvents pnlUP As System.Windows.Forms.Panel
	Friend WithEvents lstFiles As System.Windows.Forms.ListBox
	Friend WithEvents bgwSearch As System.ComponentModel.BackgroundWorker
	Friend WithEvents dmnFileTypes As System.Windows.Forms.DomainUpDown
	Friend WithEvents pnlOpen As System.Windows.Forms.Panel
	Friend WithEvents btnOpenNew As System.Windows.Forms.Button
	Friend WithEvents btnOpen As System.Windows.Forms.Button
	Friend WithEvents btnInsertToText As System.Windows.Forms.Button
	Friend WithEvents btnOpenAll As System.Windows.Forms.Button
End Class
