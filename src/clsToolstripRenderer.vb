' Paints toolbars with a vertical gradient and a one-pixel shadow row, and gives hovered, checked
' or pressed buttons a bordered gradient fill. The professional base renderer draws first and
' these fills cover it. All colours come from clsColors.
Imports System.Drawing.Drawing2D

Public Class clsToolstripRenderer
    Inherits ToolStripProfessionalRenderer
    Protected Overrides Sub OnRenderToolStripBackground(ByVal e As ToolStripRenderEventArgs)
        MyBase.OnRenderToolStripBackground(e)

        Dim _verticalBG As LinearGradientBrush = New LinearGradientBrush(e.AffectedBounds, clsColors.clrVerBG_White, clsColors.clrVerBG_GrayBlue, LinearGradientMode.Vertical)
        Dim _bottomLine As SolidBrush = New SolidBrush(clsColors.clrVerBG_Shadow)

        ' Placed at Height minus 2, so a 25-pixel strip gets the shadow on row 23 and keeps the
        ' gradient on its last row.
        Dim _lineRect As Rectangle = New Rectangle(0, e.ToolStrip.Height - 2, e.ToolStrip.Width, 1)

        e.Graphics.FillRectangle(_verticalBG, e.AffectedBounds)
        e.Graphics.FillRectangle(_bottomLine, _lineRect)
        _verticalBG.Dispose()
        _bottomLine.Dispose()
    End Sub
    Protected Overrides Sub OnRenderButtonBackground(ByVal e As ToolStripItemRenderEventArgs)
        MyBase.OnRenderButtonBackground(e)
        ' Or evaluates both sides, so the cast runs even for a selected item and needs every item
        ' here to be a ToolStripButton.
        If e.Item.Selected Or CType(e.Item, ToolStripButton).Checked Then

            ' For a 24x24 button the border fill covers x 0 to 22 and the gradient 1 to 22, so the
            ' border colour shows only along the top and left.
            Dim _outer As Rectangle = New Rectangle(0, 0, e.Item.Width - 1, e.Item.Height - 1)
            Dim _inner As Rectangle = New Rectangle(1, 1, e.Item.Width - 2, e.Item.Height - 2)

            Dim _innerGradient As LinearGradientBrush = New LinearGradientBrush(_inner, clsColors.clrToolstripBtnGrad_White, clsColors.clrToolstripBtnGrad_Blue, LinearGradientMode.Vertical)
            Dim _borderBrush As SolidBrush = New SolidBrush(clsColors.clrToolstripBtn_Border)

            e.Graphics.FillRectangle(_borderBrush, _outer)
            e.Graphics.FillRectangle(_innerGradient, _inner)
            _innerGradient.Dispose()
            _borderBrush.Dispose()
        End If
        ' Checked independently, so a pressed button that is also selected is painted twice, with
        ' the pressed gradient ending on top.
        If e.Item.Pressed Then

            Dim _outer As Rectangle = New Rectangle(0, 0, e.Item.Width - 1, e.Item.Height - 1)
            Dim _inner As Rectangle = New Rectangle(1, 1, e.Item.Width - 2, e.Item.Height - 2)

            Dim _innerGradient As LinearGradientBrush = New LinearGradientBrush(_inner, clsColors.clrToolstripBtnGrad_White_Pressed, clsColors.clrToolstripBtnGrad_Blue_Pressed, LinearGradientMode.Vertical)
            Dim _borderBrush As SolidBrush = New SolidBrush(clsColors.clrToolstripBtn_Border)

            e.Graphics.FillRectangle(_borderBrush, _outer)
            e.Graphics.FillRectangle(_innerGradient, _inner)
            _innerGradient.Dispose()
            _borderBrush.Dispose()
        End If
    End Sub
End Class
