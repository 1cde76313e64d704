''' <summary>
''' Checks that the width dialog opened by the size button changes nothing when cancelled and, when
''' confirmed, sets both the width and the line option.
''' </summary>
Public Class WidthLineTests

    <Fact>
    Public Sub OkSetsTheChosenWidthAndCancelChangesNothing()
        UI.Run(Sub()
                   Dim Text As vText = UI.Main().VTxt
                   ' Known starting values let the Cancel case be proven by their staying
                   ' unchanged.
                   Text.WidthSizePX = 21
                   Text.ShowWidthLine = False

                   UI.WhenShown(Sub(Dialog)
                                    Dim WidthLine As frmWidthLine = Dialog
                                    WidthLine.cmbPageFormat.SelectedItem = "A5"
                                    WidthLine.cboxShowLine.Checked = True
                                    UI.Click(Dialog, "Cancel")
                                End Sub)
                   ' The dialog steps are given before this click because the click is what opens
                   ' the dialog.
                   Text.btnSelectSize.PerformClick()
                   Assert.Equal(21, Text.WidthSizePX)
                   Assert.False(Text.ShowWidthLine)

                   UI.WhenShown(Sub(Dialog)
                                    Dim WidthLine As frmWidthLine = Dialog
                                    WidthLine.cmbPageFormat.SelectedItem = "A4"
                                    WidthLine.cboxShowLine.Checked = True
                                    UI.Click(Dialog, "OK")
                                End Sub)
                   Text.btnSelectSize.PerformClick()
                   ' Confirming A4 gives 21 × 38 = 798 pixels.
                   Assert.Equal(21 * 38, Text.WidthSizePX)
                   Assert.True(Text.ShowWidthLine)
               End Sub)
    End Sub

End Class
