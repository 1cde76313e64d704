Class frmEncryption
    Public Filepath As String
    Private Sub pctUp_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles pctUp.Paint
        ' Filepath must be set before the banner paints, because the title is built from its file
        ' name.
        Draw.DrawText(My.Computer.FileSystem.GetName(Filepath) + " Encryption", e.Graphics, New Point(10, 3), "Segoe UI", 20)
    End Sub
    Private Sub Enc()
        Try
            ' Two empty fields also count as matching. On a mismatch the dialog stays open.
            If Me.txtNewPassword.Text = Me.txtNewPasswordAgain.Text Then
                main.VTxt.Box.Text = crypt.EncryptString128Bit(main.VTxt.Box.Text, Me.txtNewPassword.Text)
                TexterM.SaveText(Filepath)
                MsgBox("Encryption completed successfully.", vbInformation)
                Me.Close()
            Else
                MsgBox("The passwords do not match.", vbExclamation)
            End If
        Catch ex As Exception
            ' Any error from encryption or saving is shown and the dialog stays open.
            MsgBox(ex.Message)
        End Try


    End Sub
    Private Sub Dec()
        Try
            ' A wrong password gives an empty decryption result, which VB compares to Nothing as
            ' equal. The password is tested on the editor's text, the one that gets decrypted, as
            ' an RTF file on disk holds it inside its markup.
            If crypt.DecryptString128Bit(main.VTxt.Box.Text, Me.txtPassword.Text) <> Nothing Then
                main.VTxt.Box.Text = crypt.DecryptString128Bit(main.VTxt.Box.Text, Me.txtPassword.Text)
                TexterM.SaveText(Filepath)
                MsgBox("Decryption completed successfully.", vbInformation)
                Me.Close()
            Else
                MsgBox("The password is wrong or the file is not encrypted.", vbExclamation)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub rbtnEncrypt_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnEncrypt.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so only the newly checked one
        ' sets the panels.
        If Me.rbtnEncrypt.Checked = True Then
            Me.pnlNewPassword.Visible = True
            Me.pnlOldPassword.Visible = False
            Me.btnGenerate.Visible = True
        End If
    End Sub

    Private Sub rbtnDecrypt_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnDecrypt.CheckedChanged
        If Me.rbtnDecrypt.Checked = True Then
            Me.pnlNewPassword.Visible = False
            Me.pnlOldPassword.Visible = True
            Me.btnGenerate.Visible = False
        End If
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        If Me.rbtnEncrypt.Checked = True Then
            Enc()
        ElseIf Me.rbtnDecrypt.Checked = True Then
            Dec()
        End If
    End Sub

    Private Sub frmEncryption_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If frmFile.Visible = True Then frmFile.Hide()
    End Sub

    Private Sub btnGenerate_Click(sender As System.Object, e As System.EventArgs) Handles btnGenerate.Click
        '==Prompt the user to write password's lenght
        Dim choice As String = InputBox("Lenght of password.")
        ' Cancelling the InputBox returns an empty string, so nothing happens.
        Dim psw As String = Nothing
        '==Check if user inserted something, to avoid exception errors.
        If choice.Length > 0 Then
            '==Check if the txt is a number (only numbers) that an Integer holds
            If IsNumeric(choice) = True AndAlso Math.Abs(CDbl(choice)) < Integer.MaxValue Then
                '==Check if the number is bigger than 0 and smaller than 101 
                '(Password can not be bigger than 100)
                If CInt(choice) > 0 And CInt(choice) <= 100 Then
                    '==Assign to string psw the new generated password, where choice = lenght
                    psw = avf.Gen_Psw(CInt(choice), False)
                    '==Insert the password in both new password boxes.
                    Me.txtNewPassword.Text = psw
                    Me.txtNewPasswordAgain.Text = psw
                    MsgBox("Password: " + psw)
                ElseIf CInt(choice) > 100 Then
                    ' IsNumeric accepts decimals and CInt rounds them, so "100.4" is accepted as
                    ' 100 while "0.4" becomes 0 and is rejected.
                    MsgBox("Password lenght can not be bigger than 100.", vbExclamation)
                ElseIf CInt(choice) < 1 Then
                    MsgBox("Password lenght can not be smaller than 1.", vbExclamation)
                End If
            Else
                MsgBox("Invalid number.", vbExclamation)
            End If
        End If
    End Sub
End Class
