' Custom-paints menu bars and their drop-downs with black text, a bitmap bar background, a
' gradient image margin with a two-tone divider, framed check marks, etched separators and
' gradient highlights with rounded outlines. Colours come from shared members of clsColors, and
' rounded outlines from clsColors.DrawRoundedRectangle. Most overrides call the base renderer
' first and then paint over its output. The arrow override instead sets the colour before calling
' the base renderer. The bar background depends on the main form, reading its MainMenuStrip width
' and pnlToolBox height.
Imports System.Drawing.Drawing2D

Public Class clsMenuRenderer
    Inherits ToolStripRenderer
    ''' <summary>
    ''' Forces black text on each item when it is initialised for a strip using this renderer, and
    ''' the strip itself gets the same in Initialize.
    ''' </summary>
    Protected Overrides Sub InitializeItem(ByVal item As ToolStripItem)
        MyBase.InitializeItem(item)
        item.ForeColor = Color.Black
    End Sub
    Protected Overrides Sub Initialize(ByVal toolStrip As System.Windows.Forms.ToolStrip)
        MyBase.Initialize(toolStrip)
        toolStrip.ForeColor = Color.Black
    End Sub
    Protected Overrides Sub OnRenderToolStripBackground(ByVal e As ToolStripRenderEventArgs)
        MyBase.OnRenderToolStripBackground(e)
        ' The image is stretched into a rectangle at the origin, sized from the main form's menu
        ' strip width and tool panel height rather than from the strip being painted.
        e.Graphics.DrawImage(My.Resources.MainToolBoxBack, New Rectangle(New Point(0, 0), New Size(main.MainMenuStrip.Width, main.pnlToolBox.Height)))
    End Sub
    Protected Overrides Sub OnRenderImageMargin(ByVal e As ToolStripRenderEventArgs)
        MyBase.OnRenderImageMargin(e)

        ' Fills the margin left to right from white to blue over the bounds the base renderer
        ' gives for the margin.
        Dim _ImageMarginGradient As LinearGradientBrush = New LinearGradientBrush(e.AffectedBounds, clsColors.clrImageMarginWhite, clsColors.clrImageMarginBlue, LinearGradientMode.Horizontal)
        Dim _dividerBrush As SolidBrush = New SolidBrush(clsColors.clrImageMarginLine)
        Dim _dividerLightBrush As SolidBrush = New SolidBrush(Color.White)

        ' Uses the margin width as an x position, so the dark and light one-pixel columns sit just
        ' right of a margin that starts at x 0. With a 25-pixel margin they land at x 25 and 26,
        ' starting two pixels down.
        Dim _dividerRect As Rectangle = New Rectangle(e.AffectedBounds.Width, 2, 1, e.AffectedBounds.Height)
        Dim _dividerLightRect As Rectangle = New Rectangle(e.AffectedBounds.Width + 1, 2, 1, e.AffectedBounds.Height)

        Dim _menuBG As SolidBrush = New SolidBrush(clsColors.clrSubmenuBG)

        Dim _menuItemBackRect As Rectangle = New Rectangle(0, 0, e.ToolStrip.Width, e.ToolStrip.Height)

        Dim _normalBorderPen As Pen = New Pen(clsColors.clrMenuBorder)
        ' Width minus 1 because DrawRectangle covers width plus one pixel. A 150x100 drop-down
        ' gets (0,1,149,98), an outline spanning x 0 to 149 and y 1 to 99.
        Dim _drawBorderRect As Rectangle = New Rectangle(0, 1, e.ToolStrip.Width - 1, e.ToolStrip.Height - 2)

        ' Order matters: the whole strip is filled first, then the margin gradient, then the
        ' divider columns over it, and the border last so nothing covers it.
        e.Graphics.FillRectangle(_menuBG, _menuItemBackRect)
        e.Graphics.FillRectangle(_ImageMarginGradient, e.AffectedBounds)
        e.Graphics.FillRectangle(_dividerBrush, _dividerRect)
        e.Graphics.FillRectangle(_dividerLightBrush, _dividerLightRect)
        e.Graphics.DrawRectangle(_normalBorderPen, _drawBorderRect)
        _menuBG.Dispose()
        _ImageMarginGradient.Dispose()
        _dividerBrush.Dispose()
        _dividerLightBrush.Dispose()
        _normalBorderPen.Dispose()

    End Sub
    Protected Overrides Sub OnRenderItemCheck(ByVal e As ToolStripItemImageRenderEventArgs)
        MyBase.OnRenderItemCheck(e)
        ' Both branches draw the same squares: a 20x20 fill at (3,1) with an 18x18 fill at (4,2)
        ' inside it, leaving a one-pixel frame. Only the frame colour changes with hover. The
        ' check image goes at (5,3), one pixel inside the inner square.
        If e.Item.Selected Then
            Dim _outer As Rectangle = New Rectangle(3, 1, 20, 20)
            Dim _inner As Rectangle = New Rectangle(4, 2, 18, 18)

            Dim _highlightColor As SolidBrush = New SolidBrush(clsColors.clrToolstripBtn_Border)
            Dim _innerColor As SolidBrush = New SolidBrush(clsColors.clrCheckBG)

            e.Graphics.FillRectangle(_highlightColor, _outer)
            e.Graphics.FillRectangle(_innerColor, _inner)

            e.Graphics.DrawImage(e.Image, New Point(5, 3))
        Else

            Dim _outer As Rectangle = New Rectangle(3, 1, 20, 20)
            Dim _inner As Rectangle = New Rectangle(4, 2, 18, 18)

            Dim _highlightColor As SolidBrush = New SolidBrush(clsColors.clrSelectedBG_Drop_Border)
            Dim _innerColor As SolidBrush = New SolidBrush(clsColors.clrCheckBG)

            e.Graphics.FillRectangle(_highlightColor, _outer)
            e.Graphics.FillRectangle(_innerColor, _inner)

            e.Graphics.DrawImage(e.Image, New Point(5, 3))
        End If

    End Sub
    Protected Overrides Sub OnRenderSeparator(ByVal e As ToolStripSeparatorRenderEventArgs)
        MyBase.OnRenderSeparator(e)
        Dim _darkLineBrush As SolidBrush = New SolidBrush(clsColors.clrImageMarginLine)
        Dim _lightLineBrush As SolidBrush = New SolidBrush(Color.White)

        ' Lines start at x 32 to clear the image margin. On a 100-pixel item both run from x 32 to
        ' 99, dark on row 3 and light on row 4 below it.
        Dim _darkLineRect As Rectangle = New Rectangle(32, 3, e.Item.Width - 32, 1)
        Dim _lightLineRect As Rectangle = New Rectangle(32, 4, e.Item.Width - 32, 1)

        e.Graphics.FillRectangle(_darkLineBrush, _darkLineRect)
        e.Graphics.FillRectangle(_lightLineBrush, _lightLineRect)
    End Sub
    Protected Overrides Sub OnRenderArrow(ByVal e As ToolStripArrowRenderEventArgs)
        ' Set before the base call because the base renderer draws the arrow with e.ArrowColor.
        e.ArrowColor = Color.Black
        MyBase.OnRenderArrow(e)
    End Sub
    Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As ToolStripItemRenderEventArgs)
        MyBase.OnRenderMenuItemBackground(e)

        ' Disabled items get no custom highlight, only what the base renderer drew.
        If e.Item.Enabled Then
            ' menu tab header selected
            If Not e.Item.IsOnDropDown AndAlso e.Item.Selected Then

                ' Insets the highlight 3 pixels left and 2 top, 6 narrower and 4 shorter. A 60x22
                ' header gives (3,2,54,18), and its outline is drawn one pixel up and left at
                ' (2,1,54,19).
                Dim _selectedRect As Rectangle = New Rectangle(3, 2, e.Item.Width - 6, e.Item.Height - 4)
                Dim _selectedGradient As LinearGradientBrush = New LinearGradientBrush(_selectedRect, clsColors.clrSelectedBG_White, clsColors.clrSelectedBG_Header_Blue, LinearGradientMode.Vertical)


                e.Graphics.FillRectangle(_selectedGradient, _selectedRect)
                clsColors.DrawRoundedRectangle(e.Graphics, _selectedRect.Left - 1, _selectedRect.Top - 1, _selectedRect.Width, _selectedRect.Height + 1, 4, clsColors.clrToolstripBtn_Border)
                e.Item.ForeColor = Color.Black
                _selectedGradient.Dispose()
                ' menu drop down
            ElseIf e.Item.IsOnDropDown AndAlso e.Item.Selected Then

                'outer
                Dim _selectedRect As Rectangle = New Rectangle(4, 2, e.Item.Width - 6, e.Item.Height - 4)
                ' Drop-down items start at x 4 instead of 3 and pass 6 rather than 4 as the
                ' rounding argument.
                Dim _selectedGradient As LinearGradientBrush = New LinearGradientBrush(_selectedRect, clsColors.clrSelectedBG_White, clsColors.clrSelectedBG_Blue, LinearGradientMode.Vertical)

                e.Graphics.FillRectangle(_selectedGradient, _selectedRect)
                clsColors.DrawRoundedRectangle(e.Graphics, _selectedRect.Left - 1, _selectedRect.Top - 1, _selectedRect.Width, _selectedRect.Height + 1, 6, clsColors.clrSelectedBG_Border)
                e.Item.ForeColor = Color.Black
                _selectedGradient.Dispose()
            End If
            ' menu drop down selected
            If CType(e.Item, ToolStripMenuItem).DropDown.Visible AndAlso Not e.Item.IsOnDropDown Then

                'outer
                Dim _selectedRect As Rectangle = New Rectangle(3, 2, e.Item.Width - 6, e.Item.Height - 4)
                ' The gradient start uses a fixed ARGB literal instead of a clsColors member.
                Dim _selectedGradient As LinearGradientBrush = New LinearGradientBrush(_selectedRect, Color.FromArgb(246, 187, 28), clsColors.clrSelectedBG_Drop_Blue, LinearGradientMode.Vertical)

                e.Graphics.FillRectangle(_selectedGradient, _selectedRect)
                clsColors.DrawRoundedRectangle(e.Graphics, _selectedRect.Left - 1, _selectedRect.Top - 1, _selectedRect.Width, _selectedRect.Height + 1, 4, clsColors.clrSelectedBG_Drop_Border)
                'inner
                clsColors.DrawRoundedRectangle(e.Graphics, _selectedRect.Left - 2, _selectedRect.Top - 2, _selectedRect.Width + 2, _selectedRect.Height + 3, 4, Color.White)
                e.Item.ForeColor = Color.Black
                _selectedGradient.Dispose()
            End If
        End If
    End Sub
End Class
