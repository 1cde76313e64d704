Imports System.IO

Public Class EncryptionTests

    <Fact>
    Public Sub PasswordGivesTheTextBackOnlyWithTheSamePassword()
        Dim Encrypted As String = crypt.EncryptString128Bit("Dear diary", "secret")

        Assert.NotEqual("Dear diary", Encrypted)
        Assert.Equal("Dear diary", crypt.DecryptString128Bit(Encrypted, "secret"))
        Assert.NotEqual("Dear diary", crypt.DecryptString128Bit(Encrypted, "another"))
    End Sub

    ''' <summary>
    ''' Runs the Encryption dialog on the open file as the File panel does, answers it with the
    ''' passwords, and gives back the message it ends with.
    ''' </summary>
    Private Function Encryption(ByVal Encrypt As Boolean, ByVal ParamArray Passwords() As String) As String
        Dim Message As Func(Of String) = Nothing
        UI.WhenShown(Sub(Dialog)
                         Dim Form As frmEncryption = Dialog
                         If Encrypt Then
                             Form.rbtnEncrypt.Checked = True
                             Form.txtNewPassword.Text = Passwords(0)
                             Form.txtNewPasswordAgain.Text = Passwords(1)
                         Else
                             Form.rbtnDecrypt.Checked = True
                             Form.txtPassword.Text = Passwords(0)
                         End If
                         Message = UI.AnswerMessage("OK")
                         Form.btnOK.PerformClick()
                         If Form.Visible Then Form.Close()
                     End Sub)
        ShowEncryptionDialog(FilePath)
        Return Message()
    End Function

    <Fact>
    Public Sub EncryptedFileDecryptsOnlyWithItsPassword()
        UI.Run(Sub()
                   For Each Name In {"diary.txt", "diary.rtf"}
                       Dim Diary As String = Path.Combine(UI.NewFolder(), Name)
                       File.WriteAllText(Diary, "Dear diary")
                       Dim Box = UI.Main().VTxt.Box
                       OpenText(Diary)

                       Assert.Equal("The passwords do not match.", Encryption(True, "secret", "secrte"))
                       Assert.Equal("Dear diary", Box.Text)
                       Assert.Equal("Encryption completed successfully.", Encryption(True, "secret", "secret"))
                       Assert.NotEqual("Dear diary", Box.Text)
                       Assert.DoesNotContain("Dear diary", File.ReadAllText(Diary))

                       Assert.Equal("The password is wrong or the file is not encrypted.", Encryption(False, "guess"))
                       Assert.Equal("Decryption completed successfully.", Encryption(False, "secret"))
                       Assert.Equal("Dear diary", Box.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub GeneratedPasswordHasTheAskedLength()
        UI.Run(Sub()
                   Dim Diary As String = Path.Combine(UI.NewFolder(), "diary.txt")
                   File.WriteAllText(Diary, "Dear diary")
                   UI.Main()
                   OpenText(Diary)
                   Dim Generated As String = Nothing
                   UI.WhenShown(Sub(Dialog)
                                    Dim Form As frmEncryption = Dialog
                                    UI.AnswerInput("12")
                                    UI.WhenShown(Sub(Box) UI.Click(Box, "OK"))
                                    Form.btnGenerate.PerformClick()
                                    Generated = Form.txtNewPassword.Text
                                    Assert.Equal(Generated, Form.txtNewPasswordAgain.Text)
                                    Form.Close()
                                End Sub)
                   ShowEncryptionDialog(FilePath)

                   Assert.Matches("^[A-Za-z0-9]{12}$", Generated)
               End Sub)
    End Sub

End Class
