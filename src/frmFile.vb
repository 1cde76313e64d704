' A WinForms file panel that hands open, save, export, print, encryption, delete and exit commands
' to TexterM, and most commands close the panel afterwards. Hovering a button shows a highlight
' image and switches tcMain to the matching tab page. The recent-file list is read from recent.ini
' in the application directory and trimmed according to RecentCount, and the lstRecent context
' menu acts on the selected entry. Printing runs page by page through NextPageStart, which
' BeginPrint resets and PrintPage advances; PDF export reuses the same PrintDocumentV. On load and
' on each tmrAero tick, the form checks DWM composition and switches between a glass top strip and
' a flat background.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.InteropServices
Imports Texter.avf
Imports PrintDoc2Pdf

Public Class frmFile
    ''' <summary>
    ''' Character index in main.VTxt.Box where the next printed page begins. BeginPrint sets it to 0
    ''' and each PrintPage call moves it forward.
    ''' </summary>
    Private NextPageStart As Integer
    ''' <summary>
    ''' The layout matches the Win32 MARGINS structure: four Int32 values in the order left, right,
    ''' top, bottom. Sequential layout keeps that order when the structure is marshalled to dwmapi.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure Side
        Public Left As Integer
        Public Right As Integer
        Public Top As Integer
        Public Bottom As Integer
    End Structure
    ''' <summary>
    ''' Extends the window frame, drawn as glass, into the client area by the given margins. The
    ''' HRESULT it returns is ignored by the caller.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("dwmapi.dll")> _
    Public Shared Function DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, ByRef pMarinset As Side) As Integer
    End Function
    ''' <summary>
    ''' Writes the current composition state into Enabled. dwmapi.dll exists only from Windows Vista
    ''' on, so AeroEnabled calls this only on those systems.
    ''' </summary>
    <DllImport("dwmapi.dll")> _
    Private Shared Function DwmIsCompositionEnabled(ByRef Enabled As Boolean) As Integer
    End Function
    Private Sub frmFile_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' On Error Resume Next skips any step that fails and runs the rest, so the panel still
        ' opens even if, for example, positioning throws.
        On Error Resume Next

        SwitchAero()
        ' pnlOther is shown only when FilePath names a file that exists on disk. An unsaved or
        ' deleted document hides it.
        If My.Computer.FileSystem.FileExists(FilePath) Then
            pnlOther.Visible = True
        Else
            pnlOther.Visible = False
        End If
        ' Places the panel just inside main's client area. Example: with main at (100, 50), a
        ' 4-pixel border and a 23-pixel caption, the panel goes to (104, 77).
        Me.Location = New Point(main.Left + SystemInformation.HorizontalResizeBorderThickness, main.Top + SystemInformation.CaptionHeight + SystemInformation.VerticalResizeBorderThickness)
        GetRecentFiles()
    End Sub
    ''' <summary>
    ''' Refills lstRecent from recent.ini, one entry per line. A positive RecentCount keeps only the
    ''' last RecentCount lines, -1 keeps every line, and 0 or any other negative value shows none. A
    ''' missing file is created empty.
    ''' </summary>
    Public Sub GetRecentFiles()
        On Error Resume Next

        lstRecent.Items.Clear()
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\recent.ini") Then
            Dim file As New StreamReader(My.Application.Info.DirectoryPath & "\recent.ini")
            Dim AllLines As New List(Of String)
            Do While Not file.EndOfStream
                AllLines.Add(file.ReadLine())
            Loop
            If RecentCount > 0 Then
                If RecentCount < AllLines.Count Then
                    ' Takes the tail of the file. Example: with 10 lines and RecentCount 4, the
                    ' loop runs over indices 6 to 9.
                    For I As Integer = (AllLines.Count - RecentCount) To AllLines.Count - 1
                        lstRecent.Items.Add(AllLines.Item(I))
                    Next
                Else
                    For I As Integer = 0 To AllLines.Count - 1
                        lstRecent.Items.Add(AllLines.Item(I))
                    Next
                End If
            ElseIf RecentCount = -1 Then
                For I As Integer = 0 To AllLines.Count - 1
                    lstRecent.Items.Add(AllLines.Item(I))
                Next
            End If
            file.Close()
        Else
            ' Creates an empty recent.ini so that later reads and the clear button find the file.
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\recent.ini", "", False)
        End If
    End Sub
    Private Sub btnCreate_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreate.MouseLeave
        btnCreate.BackgroundImage = Nothing
    End Sub
    Private Sub btnCreate_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCreate.MouseMove
        btnCreate.BackgroundImage = My.Resources.fileSelector
        ' Hovering switches the tab: page 0 for create, open, save and encryption, page 1 for Save
        ' As, and page 2 for print.
        tcMain.SelectedIndex = 0
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        TexterM.OpenTextWithDialog()
        ' Refreshes the recent list before closing, because opening a file can change recent.ini.
        GetRecentFiles()
        Me.Close()
    End Sub

    Private Sub btnOpen_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.MouseLeave
        btnOpen.BackgroundImage = Nothing
    End Sub

    Private Sub btnOpen_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnOpen.MouseMove
        btnOpen.BackgroundImage = My.Resources.fileSelector
        tcMain.SelectedIndex = 0
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saves silently to the known path. With no path it falls back to the dialog with argument
        ' 0, the same call Save As makes.
        If TexterM.FilePath <> Nothing Then
            TexterM.SaveText(TexterM.FilePath)
        Else
            TexterM.SaveTextWithDialog(0)
        End If
        Me.Close()
    End Sub

    Private Sub btnSave_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.MouseLeave
        btnSave.BackgroundImage = Nothing
    End Sub

    Private Sub btnSave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseMove
        btnSave.BackgroundImage = My.Resources.fileSelector
        tcMain.SelectedIndex = 0
    End Sub

    Private Sub btnSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAs.Click
        TexterM.SaveTextWithDialog(0)
        Me.Close()
    End Sub

    Private Sub btnSaveAs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveAs.MouseLeave
        btnSaveAs.BackgroundImage = Nothing
    End Sub

    Private Sub btnSaveAs_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSaveAs.MouseMove
        btnSaveAs.BackgroundImage = My.Resources.fileSelector
        tcMain.SelectedIndex = 1
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If PrintDialogV.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocumentV.Print()
        End If
    End Sub

    Private Sub btnPrint_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.MouseLeave
        btnPrint.BackgroundImage = Nothing
    End Sub

    Private Sub btnPrint_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrint.MouseMove
        btnPrint.BackgroundImage = My.Resources.fileSelector
        tcMain.SelectedIndex = 2
    End Sub

    Private Sub btnEncryption_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEncryption.MouseLeave
        btnEncryption.BackgroundImage = Nothing
    End Sub

    Private Sub btnEncryption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnEncryption.MouseMove
        btnEncryption.BackgroundImage = My.Resources.fileSelector
        tcMain.SelectedIndex = 0
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        On Error Resume Next
        TexterM.Run("")
        Close()
    End Sub

    Private Sub btnFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFile.Click
        Me.Close()
    End Sub

    Private Sub PrintDocumentV_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocumentV.BeginPrint
        ' Resetting here makes every print job start at the first character, including preview and
        ' PDF export. Without it, a job would continue from where the last one ended.
        NextPageStart = 0
    End Sub

    Private Sub PrintDocumentV_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentV.PrintPage
        ' Box.Print draws as much text as fits on this page, starting at NextPageStart, and returns
        ' the index of the first character not yet printed. That index carries over to the next
        ' page.
        NextPageStart = main.VTxt.Box.Print(NextPageStart, main.VTxt.Box.TextLength, e)
        ' Example: for 5000 characters, if the first page returns 1800, HasMorePages is True.
        ' Pages keep coming until the returned index reaches 5000.
        If NextPageStart < main.VTxt.Box.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub btnPrintNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintNow.Click
        ' Prints with the current settings and no printer dialog, unlike btnPrint and btnPrintT.
        PrintDocumentV.Print()
    End Sub

    Private Sub btnPrintT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintT.Click
        If PrintDialogV.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocumentV.Print()
        End If
    End Sub

    Private Sub btnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPreview.Click
        PrintPreviewDialogV.ShowDialog()
    End Sub

    Private Sub btnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageSetup.Click
        PageSetupDialogV.ShowDialog()
    End Sub

    Private Sub btnFile_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles btnFile.Paint
        Using TextFont As New Font("Segoe UI", 12, FontStyle.Bold)
            Call Draw.DrawCustomText("File", e.Graphics, New Point(18, 3), TextFont, Brushes.WhiteSmoke, Brushes.DarkSlateGray)
        End Using
    End Sub

    Private Sub lstRecent_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstRecent.MouseDoubleClick
        If lstRecent.Items.Count > 0 Then
            ' Both checks keep a double-click on an empty list, or on blank space with no
            ' selection, from opening anything.
            If lstRecent.SelectedItem <> Nothing Then
                TexterM.OpenText(CStr(lstRecent.SelectedItem))
                Me.Close()
            End If
        End If
    End Sub

    Private Sub lstRecent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRecent.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each save button passes its own number to SaveTextWithDialog: 1 here, then 2, 3 and 4 for
    ''' the plain, XML and HTML buttons. The default save path passes 0.
    ''' </summary>
    Private Sub btnSaveRTF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveRTF.Click
        TexterM.SaveTextWithDialog(1)
        Me.Close()
    End Sub

    Private Sub btnSavePlain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePlain.Click
        TexterM.SaveTextWithDialog(2)
        Me.Close()
    End Sub

    Private Sub btnSaveXml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveXml.Click
        TexterM.SaveTextWithDialog(3)
        Me.Close()
    End Sub

    Private Sub btnSaveHtml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveHtml.Click
        TexterM.SaveTextWithDialog(4)
        Me.Close()
    End Sub

    Private Sub btnEncryption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncryption.Click
        ' Encryption works on a file on disk. For an unsaved document, the code saves first and
        ' opens the dialog only if the save left an existing file, so cancelling the save dialog
        ' skips encryption.
        If My.Computer.FileSystem.FileExists(FilePath) Then
            TexterM.ShowEncryptionDialog(FilePath)
        Else
            TexterM.SaveTextWithDialog(0)
            If My.Computer.FileSystem.FileExists(FilePath) Then
                TexterM.ShowEncryptionDialog(FilePath)
            End If
        End If
        Me.Close()
    End Sub

    Private Sub btnCloseTexter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseTexter.Click
        ' Only unsaved changes trigger a prompt. With no changes, End stops the application at
        ' once.
        If TexterM.TextChanged Then
            Dim MsgRes As DialogResult
            If FilePath <> Nothing Then
                ' Wraps the shortened path (from avf.GetShortPath) in the text of main.lblQuote,
                ' so the message uses the main form's quote characters.
                MsgRes = MsgBox("Do you want to save " & main.lblQuote.Text & " " & avf.GetShortPath(FilePath) & main.lblQuote.Text & " before closing?", vbYesNoCancel Or vbExclamation)
            Else
                MsgRes = MsgBox("Do you want to save before closing?", vbYesNoCancel Or vbExclamation)
            End If
            ' Yes saves and then ends the application, unless the save failed or was cancelled. No
            ' ends it without saving, and Cancel closes only this panel. Abort, Retry and Ignore
            ' leave everything as it is.
            Select Case MsgRes
                Case Windows.Forms.DialogResult.Yes
                    If FilePath <> Nothing Then
                        TexterM.SaveText(FilePath)
                    Else
                        TexterM.SaveTextWithDialog(0)
                    End If
                    If Not TexterM.TextChanged Then End
                Case Windows.Forms.DialogResult.Cancel
                    Me.Close()
                Case Windows.Forms.DialogResult.No
                    End
                Case Windows.Forms.DialogResult.Abort
                Case Windows.Forms.DialogResult.Retry
                Case Windows.Forms.DialogResult.Ignore
            End Select
        Else
            End
        End If
    End Sub

    Private Sub btnCloseTexter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseTexter.MouseLeave
        btnCloseTexter.BackgroundImage = Nothing
    End Sub

    Private Sub btnCloseTexter_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCloseTexter.MouseMove
        ' Uses the smaller highlight image and, unlike the other buttons, does not switch tabs.
        btnCloseTexter.BackgroundImage = My.Resources.fileSelectorMini
    End Sub

    Private Sub btnClearRecent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearRecent.Click
        Try
            ' Truncates recent.ini to nothing, then reloads it so the list empties at once. A
            ' write failure shows its message instead.
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\recent.ini", "", False)
            GetRecentFiles()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSavePdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePdf.Click
        Dim NewSaveFileDialog As New SaveFileDialog
        NewSaveFileDialog.Filter = "PDF (*.pdf)|*.pdf"
        If NewSaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' PdfSave renders PrintDocumentV, so the PDF uses the same BeginPrint and PrintPage
            ' pagination as paper printing. The Windows user name goes in as the author. The panel
            ' closes even if the dialog is cancelled.
            PdfSave.Document = PrintDocumentV
            PdfSave.FileName = NewSaveFileDialog.FileName
            PdfSave.Author = SystemInformation.UserName
            PdfSave.Print()
        End If
        Me.Close()
    End Sub

    Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click
        Try
            If lstRecent.Items.Count > 0 Then
                ' Like the other context-menu handlers, this needs a selected entry, and any
                ' exception is shown as a message rather than thrown.
                If lstRecent.SelectedItem <> Nothing Then
                    TexterM.ShowPropertiesDialog(CStr(lstRecent.SelectedItem))
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Try
            If lstRecent.Items.Count > 0 Then
                If lstRecent.SelectedItem <> Nothing Then
                    TexterM.OpenText(CStr(lstRecent.SelectedItem))
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OpenNewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenNewWindowToolStripMenuItem.Click
        Try
            If lstRecent.Items.Count > 0 Then
                If lstRecent.SelectedItem <> Nothing Then
                    ' Checks that the file exists before starting a new instance with it. The
                    ' panel closes in both cases.
                    If My.Computer.FileSystem.FileExists(CStr(lstRecent.SelectedItem)) = True Then
                        TexterM.Run(CStr(lstRecent.SelectedItem))
                    Else
                        MsgBox(lstRecent.SelectedItem & " file does not exist.", vbExclamation)
                    End If
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ExploreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExploreToolStripMenuItem.Click
        Try
            If lstRecent.Items.Count > 0 Then
                If lstRecent.SelectedItem <> Nothing Then
                    ' Starting a process on a folder path opens that folder in the shell, here the
                    ' folder that holds the recent file.
                    Process.Start(My.Computer.FileSystem.GetParentPath(CStr(lstRecent.SelectedItem)))
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub lstRecent_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstRecent.MouseDown
        ' Any press on the list while nothing is selected selects the first entry, so the
        ' context-menu commands always have a target.
        If lstRecent.SelectedItem = Nothing AndAlso lstRecent.Items.Count > 0 Then
            lstRecent.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProperties.Click
        On Error Resume Next
        TexterM.ShowPropertiesDialog("")
    End Sub

    Private Sub btnReopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReopen.Click
        Try
            ' Reloads the current FilePath from disk. A failure shows a message and leaves the
            ' panel open.
            TexterM.OpenText(FilePath)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If MsgBox("Are you sure you want to delete " & FilePath & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The file is deleted before CloseText runs. If the delete throws, the document
                ' stays open and the error is shown.
                My.Computer.FileSystem.DeleteFile(FilePath)
                TexterM.CloseText()
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnRunWith_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunWith.Click
        On Error Resume Next
        frmRunWith.ShowDialog()
    End Sub

#Region "ASCAE" 'Automatic Switching Compatible Aero Effect.
    ''' <summary>
    ''' Records whether the glass look is currently applied. tmrAero compares it with the live DWM
    ''' state.
    ''' </summary>
    Public MeAero As Boolean
    Private Function AeroEnabled() As Boolean
        On Error Resume Next
        Dim Enabled As Boolean
        ' A major version above 5 means Vista or later, where dwmapi exists. Older systems count
        ' as not enabled and never call into the DLL.
        If System.Environment.OSVersion.Version.Major > 5 Then
            DwmIsCompositionEnabled(Enabled)
        Else
            Enabled = False
        End If
        Return Enabled
    End Function
    Private Sub SwitchAero()
        If AeroEnabled() = True Then
            ' DWM draws black pixels in the extended frame region as glass. The top margin equals
            ' FileUp's height, so the glass covers exactly that strip, and its background image is
            ' cleared so the glass shows through.
            Me.BackColor = Color.Black
            Dim margins As New Side
            margins.Left = 0
            margins.Right = 0
            margins.Top = FileUp.Height
            margins.Bottom = 0
            ' Extend the Glass effect
            DwmExtendFrameIntoClientArea(Me.Handle, margins)
            FileUp.BackgroundImage = Nothing
            MeAero = True
        Else
            ' Without composition, the form uses a light solid background and draws the
            ' MainFormMenu image on the top strip instead of glass.
            Me.BackColor = Color.FromArgb(233, 237, 243)
            FileUp.BackgroundImage = My.Resources.MainFormMenu
            MeAero = False
        End If
    End Sub
    Private Sub tmrAero_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAero.Tick
        ' Runs SwitchAero only when the state has changed, such as when the user turns composition
        ' on or off while the panel is open. MeAero is then re-read from the live state.
        If MeAero <> AeroEnabled() Then
            SwitchAero()
            MeAero = AeroEnabled()
        End If
    End Sub
#End Region
End Class
