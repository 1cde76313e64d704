<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileBrowser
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FileBrowser))
        Me.PanelDown = New System.Windows.Forms.Panel
        Me.btnOptions = New System.Windows.Forms.Button
        Me.PanelContainer = New System.Windows.Forms.Panel
        Me.ListMain = New System.Windows.Forms.ListView
        Me.ImageListmain = New System.Windows.Forms.ImageList(Me.components)
        Me.RightLine = New System.Windows.Forms.PictureBox
        Me.LeftLine = New System.Windows.Forms.PictureBox
        Me.PanelUp = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.DownLine = New System.Windows.Forms.PictureBox
        Me.PanelDown.SuspendLayout()
        Me.PanelContainer.SuspendLayout()
        CType(Me.RightLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelUp.SuspendLayout()
        CType(Me.DownLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelDown
        '
        Me.PanelDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PanelDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelDown.Controls.Add(Me.btnOptions)
        Me.PanelDown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelDown.Location = New System.Drawing.Point(1, 286)
        Me.PanelDown.Name = "PanelDown"
        Me.PanelDown.Size = New System.Drawing.Size(168, 13)
        Me.PanelDown.TabIndex = 1
        '
        'btnOptions
        '
        Me.btnOptions.BackColor = System.Drawing.Color.Transparent
        Me.btnOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOptions.FlatAppearance.BorderSize = 0
        Me.btnOptions.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnOptions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOptions.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnOptions.ForeColor = System.Drawing.Color.DimGray
        Me.btnOptions.Location = New System.Drawing.Point(126, -4)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(48, 21)
        Me.btnOptions.TabIndex = 1
        Me.btnOptions.Text = "options"
        Me.btnOptions.UseVisualStyleBackColor = False
        '
        'PanelContainer
        '
        Me.PanelContainer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.PanelContainer.Controls.Add(Me.ListMain)
        Me.PanelContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContainer.Location = New System.Drawing.Point(1, 15)
        Me.PanelContainer.Name = "PanelContainer"
        Me.PanelContainer.Size = New System.Drawing.Size(168, 271)
        Me.PanelContainer.TabIndex = 5
        '
        'ListMain
        '
        Me.ListMain.BackColor = System.Drawing.Color.White
        Me.ListMain.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListMain.FullRowSelect = True
        Me.ListMain.LargeImageList = Me.ImageListmain
        Me.ListMain.Location = New System.Drawing.Point(0, 0)
        Me.ListMain.Name = "ListMain"
        Me.ListMain.Size = New System.Drawing.Size(168, 271)
        Me.ListMain.SmallImageList = Me.ImageListmain
        Me.ListMain.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListMain.StateImageList = Me.ImageListmain
        Me.ListMain.TabIndex = 0
        Me.ListMain.UseCompatibleStateImageBehavior = False
        Me.ListMain.View = System.Windows.Forms.View.List
        '
        'ImageListmain
        '
        Me.ImageListmain.ImageStream = CType(resources.GetObject("ImageListmain.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListmain.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListmain.Images.SetKeyName(0, "file16new.png")
        '
        'RightLine
        '
        Me.RightLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.RightLine.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightLine.Location = New System.Drawing.Point(169, 0)
        Me.RightLine.Name = "RightLine"
        Me.RightLine.Size = New System.Drawing.Size(1, 300)
        Me.RightLine.TabIndex = 3
        Me.RightLine.TabStop = False
        '
        'LeftLine
        '
        Me.LeftLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.LeftLine.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftLine.Location = New System.Drawing.Point(0, 15)
        Me.LeftLine.Name = "LeftLine"
        Me.LeftLine.Size = New System.Drawing.Size(1, 284)
        Me.LeftLine.TabIndex = 2
        Me.LeftLine.TabStop = False
        '
        'PanelUp
        '
        Me.PanelUp.BackgroundImage = My.Resources.Resources.panelUp
        Me.PanelUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelUp.Controls.Add(Me.lblTitle)
        Me.PanelUp.Controls.Add(Me.btnClose)
        Me.PanelUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelUp.Location = New System.Drawing.Point(0, 0)
        Me.PanelUp.Name = "PanelUp"
        Me.PanelUp.Size = New System.Drawing.Size(169, 15)
        Me.PanelUp.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(65, 13)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Documents"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.DimGray
        Me.btnClose.Location = New System.Drawing.Point(136, -4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(37, 21)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'DownLine
        '
        Me.DownLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DownLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DownLine.Location = New System.Drawing.Point(0, 299)
        Me.DownLine.Name = "DownLine"
        Me.DownLine.Size = New System.Drawing.Size(169, 1)
        Me.DownLine.TabIndex = 4
        Me.DownLine.TabStop = False
        '
        'FileBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.PanelContainer)
        Me.Controls.Add(Me.PanelDown)
        Me.Controls.Add(Me.LeftLine)
        Me.Controls.Add(Me.PanelUp)
        Me.Controls.Add(Me.DownLine)
        Me.Controls.Add(Me.RightLine)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MaximumSize = New System.Drawing.Size(170, 100000)
        Me.MinimumSize = New System.Drawing.Size(170, 100)
        Me.Name = "FileBrowser"
        Me.Size = New System.Drawing.Size(170, 300)
        Me.PanelDown.ResumeLayout(False)
        Me.PanelContainer.ResumeLayout(False)
        CType(Me.RightLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelUp.ResumeLayout(False)
        Me.PanelUp.PerformLayout()
        CType(Me.DownLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelUp As System.Windows.Forms.Panel
    Friend WithEvents PanelDown As System.Windows.Forms.Panel
    Friend WithEvents LeftLine As System.Windows.Forms.PictureBox
    Friend WithEvents RightLine As System.Windows.Forms.PictureBox
    Friend WithEvents DownLine As System.Windows.Forms.PictureBox
    Friend WithEvents PanelContainer As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ListMain As System.Windows.Forms.ListView
    Friend WithEvents ImageListmain As System.Windows.Forms.ImageList
    Friend WithEvents btnOptions As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label

End Class
