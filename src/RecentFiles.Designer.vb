<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecentFiles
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
        Me.TitleBar = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lstRecent = New System.Windows.Forms.ListBox()
        Me.TitleBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'TitleBar
        '
        Me.TitleBar.BackgroundImage = My.Resources.Resources.TitleBar
        Me.TitleBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TitleBar.Controls.Add(Me.lblTitle)
        Me.TitleBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitleBar.Location = New System.Drawing.Point(0, 0)
        Me.TitleBar.Name = "TitleBar"
        Me.TitleBar.Size = New System.Drawing.Size(320, 20)
        Me.TitleBar.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(320, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Recent Files"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstRecent
        '
        Me.lstRecent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRecent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstRecent.FormattingEnabled = True
        Me.lstRecent.IntegralHeight = False
        Me.lstRecent.Location = New System.Drawing.Point(0, 20)
        Me.lstRecent.Name = "lstRecent"
        Me.lstRecent.Size = New System.Drawing.Size(320, 336)
        Me.lstRecent.TabIndex = 1
        '
        'RecentFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lstRecent)
        Me.Controls.Add(Me.TitleBar)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name = "RecentFiles"
        Me.Size = New System.Drawing.Size(320, 356)
        Me.TitleBar.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitleBar As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lstRecent As System.Windows.Forms.ListBox

End Class
