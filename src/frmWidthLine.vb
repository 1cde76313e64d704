''' <summary>
''' Chooses the page width line that vText draws over the text: a page format from
''' Enums.PageWidthSM, in centimetres, and whether the line shows.
''' </summary>
Public Class frmWidthLine

    Private Sub frmWidthLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbPageFormat.Items.AddRange([Enum].GetNames(GetType(Enums.PageWidthSM)))
        cmbPageFormat.SelectedItem = Enums.PageWidthSM.A4.ToString
        cboxShowLine.Checked = main.VTxt.ShowWidthLine
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The line is drawn in pixels: the page width in centimetres times a centimetre in pixels,
        ' so A4 (21 cm) gives 798.
        main.VTxt.WidthSizePX = [Enum].Parse(GetType(Enums.PageWidthSM), cmbPageFormat.Text) * Santimeter
        main.VTxt.ShowWidthLine = cboxShowLine.Checked
        main.VTxt.Box.Invalidate()
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
