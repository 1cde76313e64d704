''' <summary>
''' Inserts a date, a symbol, a picture or a clipart picture at the caret of the main text. The
''' callers pick the tab (tcInsert.SelectedTab) before Show.
''' </summary>
Public Class frmInsert

    ''' <summary>
    ''' The Clipart folder beside the program.
    ''' </summary>
    Private ClipartPath As String = My.Computer.FileSystem.CombinePath(My.Application.Info.DirectoryPath, "Clipart")

    Private Sub frmInsert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The current date and time, in the culture's short and long forms and as year-month-day.
        For Each DateFormat As String In {"d", "D", "t", "T", "g", "G", "yyyy-MM-dd"}
            lstDate.Items.Add(Now.ToString(DateFormat))
        Next
        For Each Symbol As Char In "©®™°§¶€£¥¢±×÷µ½¼¾•…«»←→↑↓"
            lstSymbol.Items.Add(Symbol.ToString)
        Next
        For Each Clipart As String In My.Computer.FileSystem.GetFiles(ClipartPath, FileIO.SearchOption.SearchTopLevelOnly, "*.png", "*.jpg", "*.gif", "*.bmp")
            lstClipart.Items.Add(My.Computer.FileSystem.GetName(Clipart))
        Next
    End Sub

    ''' <summary>
    ''' Inserts what is chosen on the open tab; a date or symbol replaces the selection.
    ''' </summary>
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click, lstDate.DoubleClick, lstSymbol.DoubleClick, lstClipart.DoubleClick
        Try
            Select Case tcInsert.SelectedTab.Name
                Case "tpInsDate"
                    If lstDate.SelectedItem <> Nothing Then main.VTxt.Box.SelectedText = lstDate.SelectedItem
                Case "tpInsSymbol"
                    If lstSymbol.SelectedItem <> Nothing Then main.VTxt.Box.SelectedText = lstSymbol.SelectedItem
                Case "tpInsImage"
                    If pctImage.Image IsNot Nothing Then InsertImage(pctImage.Image)
                Case "tpInsClipart"
                    If lstClipart.SelectedItem <> Nothing Then InsertImage(Image.FromFile(My.Computer.FileSystem.CombinePath(ClipartPath, lstClipart.SelectedItem)))
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A picture goes in through the clipboard and Paste, as the tool box's Image link does.
    ''' </summary>
    Private Sub InsertImage(ByVal Picture As Image)
        My.Computer.Clipboard.SetImage(Picture)
        main.VTxt.Box.Paste()
    End Sub

    Private Sub btnLoadImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadImage.Click
        Try
            Dim opd As New OpenFileDialog
            opd.Filter = "All Image FIles |*.*"
            If opd.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A file that is not an image throws and its message is shown.
                pctImage.SizeMode = PictureBoxSizeMode.Zoom
                pctImage.Image = Image.FromFile(opd.FileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnResizeImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResizeImage.Click
        ' frmResizeImage puts the resized picture back into pctImage.
        If pctImage.Image IsNot Nothing Then
            Dim Resize As New frmResizeImage
            Resize.ImgWidth = pctImage.Image.Width
            Resize.ImgHeight = pctImage.Image.Height
            Resize.ShowDialog()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
