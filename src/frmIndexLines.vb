''' <summary>
''' Builds a block of numbered lines and puts it in place of the selection in main.VTxt.Box. When
''' the start and length boxes lose focus, their text is rounded to an integer or cleared. Their
''' text-changed handlers enable btnInsert only while both boxes hold numeric text. The insert click
''' then writes each number followed by txtCustomChar.Text and a line break.
''' </summary>
Public Class frmIndexLines
    Private Sub btnCancel_Click(sender As Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub txtStart_LostFocus(sender As Object, e As System.EventArgs) Handles txtStart.LostFocus
        If txtStart.TextLength > 0 And IsNumeric(txtStart.Text) AndAlso Math.Abs(CDbl(txtStart.Text)) < Integer.MaxValue Then
            ' CInt rounds fractions to the nearest integer, ties to even, so "2.5" becomes 2 and
            ' "3.5" becomes 4. A number beyond Integer is cleared like any other text.
            txtStart.Text = CInt(txtStart.Text)
        Else
            txtStart.Text = ""
        End If
    End Sub
    Private Sub txtStart_TextChanged(sender As Object, e As System.EventArgs) Handles txtStart.TextChanged
        On Error Resume Next
        ' Rounding or clearing a box in the LostFocus handlers also raises TextChanged, so
        ' clearing either box runs this check again and disables btnInsert.
        If txtLenght.TextLength > 0 And txtStart.TextLength > 0 And IsNumeric(txtLenght.Text) And IsNumeric(txtStart.Text) Then
            btnInsert.Enabled = True
        Else
            btnInsert.Enabled = False
        End If
    End Sub
    Private Sub btnInsert_Click(sender As System.Object, e As System.EventArgs) Handles btnInsert.Click
        On Error Resume Next
        Dim indexstr As String = ""
        ' Lenght is the number of lines: start 5, Lenght 3 gives 5, 6, 7.
        For I As Integer = txtStart.Text To (CInt(txtStart.Text) + CInt(txtLenght.Text) - 1)
            ' With start 5, length 2 and custom text ".", the block is "5." and "6." on separate
            ' lines. A length of zero or less gives an empty block.
            indexstr = indexstr & I & txtCustomChar.Text & vbNewLine
        Next
        main.VTxt.Box.SelectedText = indexstr
        Me.Close()
    End Sub

    Private Sub txtLenght_LostFocus(sender As Object, e As System.EventArgs) Handles txtLenght.LostFocus
        If txtLenght.TextLength > 0 And IsNumeric(txtLenght.Text) Then
            txtLenght.Text = CInt(txtLenght.Text)
        Else
            txtLenght.Text = ""
        End If
    End Sub
    Private Sub txtLenght_TextChanged(sender As Object, e As System.EventArgs) Handles txtLenght.TextChanged
        On Error Resume Next
        If txtLenght.TextLength > 0 And txtStart.TextLength > 0 And IsNumeric(txtLenght.Text) And IsNumeric(txtStart.Text) Then
            btnInsert.Enabled = True
        Else
            btnInsert.Enabled = False
        End If
    End Sub
End Class
