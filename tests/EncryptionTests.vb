Imports System.IO

''' <summary>
''' Checks the string encryption and the Encryption dialog on an open .txt or .rtf file. Mismatched
''' or wrong passwords leave the text and the file as they were, and the right ones encrypt or
''' decrypt both.
''' </summary>
Public Class EncryptionTests

    ''' <summary>
    ''' The text has several lines and a non-ASCII letter, so the round trip covers more than one
    ''' plain ASCII line.
    ''' </summary>
    Private Const DiaryText As String = "Dear diary, café" & vbLf & "today I wrote more" & vbLf & "than one block."

    <Fact>
    Public Sub PasswordGivesTheTextBackOnlyWithTheSamePassword()
        Dim Encrypted As String = crypt.EncryptString128Bit(DiaryText, "secret")

        Assert.NotEqual(DiaryText, Encrypted)
        Assert.Equal(DiaryText, crypt.DecryptString128Bit(Encrypted, "secret"))
        ' A wrong password gives back an empty string, not an exception and not garbled text.
        Assert.Equal("", crypt.DecryptString128Bit(Encrypted, "another"))
    End Sub

    ''' <summary>
    ''' Whether the last Encryption dialog stayed open after its OK button.
    ''' </summary>
    Private LeftOpen As Boolean

    ''' <summary>
    ''' Runs the Encryption dialog on the open file as the File panel does, answers it with the
    ''' passwords, confirms it with Enter and gives back the message it ends with.
    ''' </summary>
    Private Function Encryption(ByVal Encrypt As Boolean, ByVal ParamArray Passwords() As String) As String
        ' Message is filled in while the dialog is showing and is called only after
        ' ShowEncryptionDialog returns.
        Dim Message As Func(Of String) = Nothing
        UI.WhenShown(Sub(Dialog)
                         Dim Form As frmEncryption = Dialog
                         If Encrypt Then
                             Form.rbtnEncrypt.Checked = True
                             Form.txtNewPassword.Text = Passwords(0)
                             Form.txtNewPasswordAgain.Text = Passwords(1)
                             ' Focus goes to the last field filled in, so Enter acts as it would
                             ' from that field.
                             Form.txtNewPasswordAgain.Focus()
                         Else
                             Form.rbtnDecrypt.Checked = True
                             Form.txtPassword.Text = Passwords(0)
                             Form.txtPassword.Focus()
                         End If
                         Message = UI.AnswerMessage("OK")
                         ' ProcessDialogKey is not public, so it is called through reflection to
                         ' press Enter the way the form itself handles keys.
                         GetType(Form).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form, {Keys.Enter})
                         ' Close hides the dialog at once; a result set by a button closes it
                         ' once this answer returns.
                         LeftOpen = Form.Visible And Form.DialogResult = DialogResult.None
                         ' A dialog that stayed open is closed here so that ShowEncryptionDialog
                         ' can return.
                         If LeftOpen Then Form.Close()
                     End Sub)
        ' FilePath is the file the test opened, so the dialog works on that text and that file.
        ShowEncryptionDialog(FilePath)
        Return Message()
    End Function

    <Fact>
    Public Sub EncryptedFileDecryptsOnlyWithItsPassword()
        UI.Run(Sub()
                   ' The plain text file and the rich text file go through the same checks.
                   For Each Name In {"diary.txt", "diary.rtf"}
                       Dim Diary As String = Path.Combine(UI.NewFolder(), Name)
                       File.WriteAllText(Diary, DiaryText)
                       Dim Box = UI.Main().VTxt.Box
                       OpenText(Diary)

                       ' Mismatched passwords keep the dialog open and leave the text unchanged.
                       Assert.Equal("The passwords do not match.", Encryption(True, "secret", "secrte"))
                       Assert.True(LeftOpen)
                       Assert.Equal(DiaryText, Box.Text)
                       Assert.Equal("Encryption completed successfully.", Encryption(True, "secret", "secret"))
                       Assert.False(LeftOpen)
                       Assert.NotEqual(DiaryText, Box.Text)
                       ' The file on disk is encrypted as well as the text in the box.
                       Assert.DoesNotContain("Dear diary", File.ReadAllText(Diary))

                       Dim Encrypted As String = Box.Text
                       Dim Saved As String = File.ReadAllText(Diary)
                       ' A wrong password keeps the dialog open and leaves both the box and the
                       ' file exactly as they were.
                       Assert.Equal("The password is wrong or the file is not encrypted.", Encryption(False, "guess"))
                       Assert.True(LeftOpen)
                       Assert.Equal(Encrypted, Box.Text)
                       Assert.Equal(Saved, File.ReadAllText(Diary))
                       ' The right password brings back the original text, line breaks and
                       ' accented letter included.
                       Assert.Equal("Decryption completed successfully.", Encryption(False, "secret"))
                       Assert.Equal(DiaryText, Box.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub EncryptionFromTheFilePanelGivesTheMainWindowBack()
        UI.Run(Sub()
                   Dim Diary As String = Path.Combine(UI.NewFolder(), "diary.txt")
                   File.WriteAllText(Diary, DiaryText)
                   UI.Main()
                   OpenText(Diary)
                   UI.WhenShown(Sub(Panel)
                                    ' The inner handler is for the Encryption dialog only and
                                    ' cancels it. The outer handler gets the File panel, whose
                                    ' button opens that dialog.
                                    UI.WhenShown(Sub(Dialog) UI.Click(Dialog, "Cancel"), Function(Dialog) TypeOf Dialog Is frmEncryption)
                                    CType(Panel, frmFile).btnEncryption.PerformClick()
                                End Sub)
                   UI.Raise(Forms.main.btnFile, "OnClick", EventArgs.Empty)

                   ' Once the panel and the cancelled dialog are done, the main window has to be
                   ' enabled again.
                   Assert.True(Forms.main.Enabled)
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
                                    ' The input answer sets the length to 12, and the message box
                                    ' that follows is confirmed with OK.
                                    UI.AnswerInput("12")
                                    UI.WhenShown(Sub(Box) UI.Click(Box, "OK"))
                                    Form.btnGenerate.PerformClick()
                                    Generated = Form.txtNewPassword.Text
                                    ' Generating fills both password fields with the same text, so
                                    ' they already match.
                                    Assert.Equal(Generated, Form.txtNewPasswordAgain.Text)
                                    Form.Close()
                                End Sub)
                   ShowEncryptionDialog(FilePath)

                   ' Exactly twelve letters or digits and nothing else, so no punctuation was
                   ' added.
                   Assert.Matches("^[A-Za-z0-9]{12}$", Generated)
               End Sub)
    End Sub

End Class
