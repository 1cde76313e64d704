<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculator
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
        Me.txtDDisplay = New System.Windows.Forms.TextBox()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btnPoint = New System.Windows.Forms.Button()
        Me.btnSign = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btnPlus = New System.Windows.Forms.Button()
        Me.btnDivide = New System.Windows.Forms.Button()
        Me.btnMult = New System.Windows.Forms.Button()
        Me.btnMin = New System.Windows.Forms.Button()
        Me.btnEqual = New System.Windows.Forms.Button()
        Me.btnSqrt = New System.Windows.Forms.Button()
        Me.btnPercent = New System.Windows.Forms.Button()
        Me.btnReciprocal = New System.Windows.Forms.Button()
        Me.btnSetMemory = New System.Windows.Forms.Button()
        Me.btnGetMemory = New System.Windows.Forms.Button()
        Me.BtnClearMemory = New System.Windows.Forms.Button()
        Me.btnBackspace = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblMemory = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtDDisplay
        '
        Me.txtDDisplay.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtDDisplay.Location = New System.Drawing.Point(0, 0)
        Me.txtDDisplay.Name = "txtDDisplay"
        Me.txtDDisplay.Size = New System.Drawing.Size(253, 22)
        Me.txtDDisplay.TabIndex = 0
        Me.txtDDisplay.Text = "0."
        Me.txtDDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn1
        '
        Me.btn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn1.BackColor = System.Drawing.Color.Gainsboro
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Location = New System.Drawing.Point(47, 125)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(35, 26)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn2.BackColor = System.Drawing.Color.Gainsboro
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2.Location = New System.Drawing.Point(88, 125)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(35, 26)
        Me.btn2.TabIndex = 2
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn3.BackColor = System.Drawing.Color.Gainsboro
        Me.btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3.Location = New System.Drawing.Point(129, 125)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(35, 26)
        Me.btn3.TabIndex = 3
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = False
        '
        'btn4
        '
        Me.btn4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn4.BackColor = System.Drawing.Color.Gainsboro
        Me.btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn4.Location = New System.Drawing.Point(47, 93)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(35, 26)
        Me.btn4.TabIndex = 4
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn5.BackColor = System.Drawing.Color.Gainsboro
        Me.btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn5.Location = New System.Drawing.Point(88, 93)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(35, 26)
        Me.btn5.TabIndex = 5
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = False
        '
        'btn6
        '
        Me.btn6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn6.BackColor = System.Drawing.Color.Gainsboro
        Me.btn6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn6.Location = New System.Drawing.Point(129, 93)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(35, 26)
        Me.btn6.TabIndex = 6
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = False
        '
        'btn7
        '
        Me.btn7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn7.BackColor = System.Drawing.Color.Gainsboro
        Me.btn7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn7.Location = New System.Drawing.Point(47, 61)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(35, 26)
        Me.btn7.TabIndex = 7
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btn8
        '
        Me.btn8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn8.BackColor = System.Drawing.Color.Gainsboro
        Me.btn8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn8.Location = New System.Drawing.Point(88, 61)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(35, 26)
        Me.btn8.TabIndex = 8
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = False
        '
        'btn9
        '
        Me.btn9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn9.BackColor = System.Drawing.Color.Gainsboro
        Me.btn9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn9.Location = New System.Drawing.Point(129, 61)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(35, 26)
        Me.btn9.TabIndex = 9
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = False
        '
        'btnPoint
        '
        Me.btnPoint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnPoint.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPoint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnPoint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnPoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPoint.Location = New System.Drawing.Point(129, 157)
        Me.btnPoint.Name = "btnPoint"
        Me.btnPoint.Size = New System.Drawing.Size(35, 26)
        Me.btnPoint.TabIndex = 12
        Me.btnPoint.Text = "."
        Me.btnPoint.UseVisualStyleBackColor = False
        '
        'btnSign
        '
        Me.btnSign.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSign.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSign.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnSign.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnSign.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSign.Location = New System.Drawing.Point(88, 157)
        Me.btnSign.Name = "btnSign"
        Me.btnSign.Size = New System.Drawing.Size(35, 26)
        Me.btnSign.TabIndex = 11
        Me.btnSign.Text = "+/-"
        Me.btnSign.UseVisualStyleBackColor = False
        '
        'btn0
        '
        Me.btn0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn0.BackColor = System.Drawing.Color.Gainsboro
        Me.btn0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btn0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn0.Location = New System.Drawing.Point(47, 157)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(35, 26)
        Me.btn0.TabIndex = 10
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = False
        '
        'btnPlus
        '
        Me.btnPlus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnPlus.BackColor = System.Drawing.Color.Lavender
        Me.btnPlus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.btnPlus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlus.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnPlus.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnPlus.Location = New System.Drawing.Point(170, 157)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(35, 26)
        Me.btnPlus.TabIndex = 16
        Me.btnPlus.Text = "+"
        Me.btnPlus.UseVisualStyleBackColor = False
        '
        'btnDivide
        '
        Me.btnDivide.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDivide.BackColor = System.Drawing.Color.Lavender
        Me.btnDivide.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.btnDivide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnDivide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDivide.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnDivide.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnDivide.Location = New System.Drawing.Point(170, 61)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.Size = New System.Drawing.Size(35, 26)
        Me.btnDivide.TabIndex = 15
        Me.btnDivide.Text = "/"
        Me.btnDivide.UseVisualStyleBackColor = False
        '
        'btnMult
        '
        Me.btnMult.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnMult.BackColor = System.Drawing.Color.Lavender
        Me.btnMult.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.btnMult.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnMult.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMult.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnMult.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnMult.Location = New System.Drawing.Point(170, 93)
        Me.btnMult.Name = "btnMult"
        Me.btnMult.Size = New System.Drawing.Size(35, 26)
        Me.btnMult.TabIndex = 14
        Me.btnMult.Text = "x"
        Me.btnMult.UseVisualStyleBackColor = False
        '
        'btnMin
        '
        Me.btnMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnMin.BackColor = System.Drawing.Color.Lavender
        Me.btnMin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.btnMin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnMin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMin.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnMin.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnMin.Location = New System.Drawing.Point(170, 125)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(35, 26)
        Me.btnMin.TabIndex = 13
        Me.btnMin.Text = "-"
        Me.btnMin.UseVisualStyleBackColor = False
        '
        'btnEqual
        '
        Me.btnEqual.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnEqual.BackColor = System.Drawing.Color.Lavender
        Me.btnEqual.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SlateBlue
        Me.btnEqual.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.btnEqual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEqual.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnEqual.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnEqual.Location = New System.Drawing.Point(211, 157)
        Me.btnEqual.Name = "btnEqual"
        Me.btnEqual.Size = New System.Drawing.Size(35, 26)
        Me.btnEqual.TabIndex = 20
        Me.btnEqual.Text = "="
        Me.btnEqual.UseVisualStyleBackColor = False
        '
        'btnSqrt
        '
        Me.btnSqrt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSqrt.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSqrt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnSqrt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnSqrt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSqrt.Location = New System.Drawing.Point(211, 61)
        Me.btnSqrt.Name = "btnSqrt"
        Me.btnSqrt.Size = New System.Drawing.Size(35, 26)
        Me.btnSqrt.TabIndex = 19
        Me.btnSqrt.Text = "sqrt"
        Me.btnSqrt.UseVisualStyleBackColor = False
        '
        'btnPercent
        '
        Me.btnPercent.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnPercent.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPercent.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnPercent.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnPercent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPercent.Location = New System.Drawing.Point(211, 93)
        Me.btnPercent.Name = "btnPercent"
        Me.btnPercent.Size = New System.Drawing.Size(35, 26)
        Me.btnPercent.TabIndex = 18
        Me.btnPercent.Text = "%"
        Me.btnPercent.UseVisualStyleBackColor = False
        '
        'btnReciprocal
        '
        Me.btnReciprocal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReciprocal.BackColor = System.Drawing.Color.Gainsboro
        Me.btnReciprocal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.btnReciprocal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnReciprocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReciprocal.Location = New System.Drawing.Point(211, 125)
        Me.btnReciprocal.Name = "btnReciprocal"
        Me.btnReciprocal.Size = New System.Drawing.Size(35, 26)
        Me.btnReciprocal.TabIndex = 17
        Me.btnReciprocal.Text = "1/x"
        Me.btnReciprocal.UseVisualStyleBackColor = False
        '
        'btnSetMemory
        '
        Me.btnSetMemory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSetMemory.BackColor = System.Drawing.Color.Honeydew
        Me.btnSetMemory.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.btnSetMemory.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.btnSetMemory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetMemory.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnSetMemory.ForeColor = System.Drawing.Color.Green
        Me.btnSetMemory.Location = New System.Drawing.Point(6, 61)
        Me.btnSetMemory.Name = "btnSetMemory"
        Me.btnSetMemory.Size = New System.Drawing.Size(35, 26)
        Me.btnSetMemory.TabIndex = 23
        Me.btnSetMemory.Text = "MS"
        Me.btnSetMemory.UseVisualStyleBackColor = False
        '
        'btnGetMemory
        '
        Me.btnGetMemory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnGetMemory.BackColor = System.Drawing.Color.Honeydew
        Me.btnGetMemory.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.btnGetMemory.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.btnGetMemory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetMemory.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnGetMemory.ForeColor = System.Drawing.Color.Green
        Me.btnGetMemory.Location = New System.Drawing.Point(6, 93)
        Me.btnGetMemory.Name = "btnGetMemory"
        Me.btnGetMemory.Size = New System.Drawing.Size(35, 26)
        Me.btnGetMemory.TabIndex = 22
        Me.btnGetMemory.Text = "MR"
        Me.btnGetMemory.UseVisualStyleBackColor = False
        '
        'BtnClearMemory
        '
        Me.BtnClearMemory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnClearMemory.BackColor = System.Drawing.Color.Honeydew
        Me.BtnClearMemory.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.BtnClearMemory.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.BtnClearMemory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClearMemory.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.BtnClearMemory.ForeColor = System.Drawing.Color.Green
        Me.BtnClearMemory.Location = New System.Drawing.Point(6, 125)
        Me.BtnClearMemory.Name = "BtnClearMemory"
        Me.BtnClearMemory.Size = New System.Drawing.Size(35, 26)
        Me.BtnClearMemory.TabIndex = 21
        Me.BtnClearMemory.Text = "MC"
        Me.BtnClearMemory.UseVisualStyleBackColor = False
        '
        'btnBackspace
        '
        Me.btnBackspace.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnBackspace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackspace.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnBackspace.ForeColor = System.Drawing.Color.DarkRed
        Me.btnBackspace.Location = New System.Drawing.Point(88, 29)
        Me.btnBackspace.Name = "btnBackspace"
        Me.btnBackspace.Size = New System.Drawing.Size(76, 26)
        Me.btnBackspace.TabIndex = 24
        Me.btnBackspace.Text = "Backspace"
        Me.btnBackspace.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClear.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.DarkRed
        Me.btnClear.Location = New System.Drawing.Point(171, 29)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 26)
        Me.btnClear.TabIndex = 25
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblMemory
        '
        Me.lblMemory.AutoEllipsis = True
        Me.lblMemory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMemory.Location = New System.Drawing.Point(6, 29)
        Me.lblMemory.Name = "lblMemory"
        Me.lblMemory.Size = New System.Drawing.Size(76, 26)
        Me.lblMemory.TabIndex = 26
        Me.lblMemory.Text = "Memory"
        Me.lblMemory.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Calculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.lblMemory)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnBackspace)
        Me.Controls.Add(Me.btnSetMemory)
        Me.Controls.Add(Me.btnGetMemory)
        Me.Controls.Add(Me.BtnClearMemory)
        Me.Controls.Add(Me.btnEqual)
        Me.Controls.Add(Me.btnSqrt)
        Me.Controls.Add(Me.btnPercent)
        Me.Controls.Add(Me.btnReciprocal)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.btnDivide)
        Me.Controls.Add(Me.btnMult)
        Me.Controls.Add(Me.btnMin)
        Me.Controls.Add(Me.btnPoint)
        Me.Controls.Add(Me.btnSign)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.txtDDisplay)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Name = "Calculator"
        Me.Size = New System.Drawing.Size(253, 192)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDDisplay As System.Windows.Forms.TextBox
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btnPoint As System.Windows.Forms.Button
    Friend WithEvents btnSign As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnPlus As System.Windows.Forms.Button
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents btnMult As System.Windows.Forms.Button
    Friend WithEvents btnMin As System.Windows.Forms.Button
    Friend WithEvents btnEqual As System.Windows.Forms.Button
    Friend WithEvents btnSqrt As System.Windows.Forms.Button
    Friend WithEvents btnPercent As System.Windows.Forms.Button
    Friend WithEvents btnReciprocal As System.Windows.Forms.Button
    Friend WithEvents btnSetMemory As System.Windows.Forms.Button
    Friend WithEvents btnGetMemory As System.Windows.Forms.Button
    Friend WithEvents BtnClearMemory As System.Windows.Forms.Button
    Friend WithEvents btnBackspace As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblMemory As System.Windows.Forms.Label

End Class
