''' <summary>
''' Colours shared by the menu renderer (clsMenuRenderer) and the tool strip renderer
''' (clsToolstripRenderer), and the rounded outline they draw around highlighted items.
''' </summary>
Public Class clsColors
    ' Drop-down menus
    Public Shared clrSubmenuBG As Color = Color.FromArgb(250, 250, 250)
    Public Shared clrMenuBorder As Color = Color.FromArgb(151, 151, 151)
    Public Shared clrImageMarginWhite As Color = Color.White
    Public Shared clrImageMarginBlue As Color = Color.FromArgb(233, 238, 245)
    Public Shared clrImageMarginLine As Color = Color.FromArgb(197, 197, 197)
    Public Shared clrCheckBG As Color = Color.FromArgb(252, 241, 194)

    ' Highlighted menu items
    Public Shared clrSelectedBG_White As Color = Color.FromArgb(255, 251, 240)
    Public Shared clrSelectedBG_Blue As Color = Color.FromArgb(255, 231, 162)
    Public Shared clrSelectedBG_Border As Color = Color.FromArgb(219, 206, 153)
    Public Shared clrSelectedBG_Header_Blue As Color = Color.FromArgb(255, 214, 78)
    Public Shared clrSelectedBG_Drop_Blue As Color = Color.FromArgb(253, 235, 168)
    Public Shared clrSelectedBG_Drop_Border As Color = Color.FromArgb(194, 118, 43)

    ' Tool strip background and buttons
    Public Shared clrVerBG_White As Color = Color.White
    Public Shared clrVerBG_GrayBlue As Color = Color.FromArgb(218, 225, 235)
    Public Shared clrVerBG_Shadow As Color = Color.FromArgb(169, 188, 217)
    Public Shared clrToolstripBtn_Border As Color = Color.FromArgb(194, 169, 118)
    Public Shared clrToolstripBtnGrad_White As Color = Color.FromArgb(255, 252, 242)
    Public Shared clrToolstripBtnGrad_Blue As Color = Color.FromArgb(255, 225, 145)
    Public Shared clrToolstripBtnGrad_White_Pressed As Color = Color.FromArgb(252, 205, 140)
    Public Shared clrToolstripBtnGrad_Blue_Pressed As Color = Color.FromArgb(251, 148, 60)

    ''' <summary>
    ''' Draws the outline of a Width by Height rectangle at (X, Y) whose corners are quarter circles
    ''' of the given Radius.
    ''' </summary>
    Public Shared Sub DrawRoundedRectangle(ByVal Graphics As Graphics, ByVal X As Integer, ByVal Y As Integer, ByVal Width As Integer, ByVal Height As Integer, ByVal Radius As Integer, ByVal Color As Color)
        Dim Diameter As Integer = Radius * 2
        Using Outline As New Drawing2D.GraphicsPath, OutlinePen As New Pen(Color)
            Outline.AddArc(X, Y, Diameter, Diameter, 180, 90)
            Outline.AddArc(X + Width - Diameter, Y, Diameter, Diameter, 270, 90)
            Outline.AddArc(X + Width - Diameter, Y + Height - Diameter, Diameter, Diameter, 0, 90)
            Outline.AddArc(X, Y + Height - Diameter, Diameter, Diameter, 90, 90)
            Outline.CloseFigure()
            Graphics.DrawPath(OutlinePen, Outline)
        End Using
    End Sub
End Class
