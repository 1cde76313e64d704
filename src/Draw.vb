''' <summary>
''' Draws text with a one-pixel drop shadow onto a caller's Graphics. The shadow is drawn first at
''' Location offset by (1,1), then the text at Location, so the text paints over it. Each draw
''' method also sets HighQuality smoothing on the Graphics it is given, and that setting stays after
''' the call returns.
''' </summary>
Module Draw

    Public Sub DrawText(ByVal Text As String, ByRef Graphics As System.Drawing.Graphics, ByVal Location As Point, FontFamilyName As String, EmSize As Integer)
        Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
        ' The font is built on each call from the family name and size and is disposed by Using;
        ' for example, a call at (10,10) puts the white shadow at (11,11).
        Using TextFont As New Font(FontFamilyName, EmSize)
            ' Draw the shadow effect
            Graphics.DrawString(Text, TextFont, Brushes.White,
                                       New Point(Location.X + 1, Location.Y + 1))
            ' Draw actual text
            Graphics.DrawString(Text, TextFont, Brushes.Black, Location)
        End Using
    End Sub

    Public Sub DrawSubText(ByVal Text As String, ByRef Graphics As System.Drawing.Graphics, ByVal Location As Point, FontFamilyName As String, EmSize As Integer)
        Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
        Using TextFont As New Font(FontFamilyName, EmSize)
            ' Draw the shadow effect
            Graphics.DrawString(Text, TextFont, Brushes.Cornsilk,
                                       New Point(Location.X + 1, Location.Y + 1))
            ' Draw actual text
            Graphics.DrawString(Text, TextFont, Brushes.DarkRed, Location)
        End Using
    End Sub
    ''' <summary>
    ''' Font and brushes belong to the caller and are not disposed here.
    ''' </summary>
    Public Sub DrawCustomText(ByVal Text As String, ByRef Graphics As System.Drawing.Graphics, ByVal Location As Point, Font As Font, Brush As Brush, ShadowBrush As Brush)
        Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
        ' Draw the shadow effect
        Graphics.DrawString(Text, Font, ShadowBrush,
                                   New Point(Location.X + 1, Location.Y + 1))
        ' Draw actual text
        Graphics.DrawString(Text, Font, Brush, Location)
    End Sub
    Public Sub DrawColors(ByRef Graphics As System.Drawing.Graphics)
        Graphics.Clear(Color.Transparent)
    End Sub
End Module
