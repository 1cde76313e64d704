''' <summary>
''' Lets the user view and change the editor's settings, which are held in shared variables outside
''' this form. On load it fills the font lists and calls GetOptions, which copies each setting into
''' its control; GetToolBoxOptions and GetCustomExtensions rebuild the toolbox and extension pages.
''' OK runs SetOptions to copy the controls back, then SaveOptions, and closes. Several settings are
''' stored as "|"-joined strings, as combo box positions, or as -1 for an unlimited recent count, so
''' GetOptions and SetOptions must convert them the same way. Side buttons pick tab pages, paint
''' handlers draw headings, and the other handlers edit the toolbox, extension and font lists.
''' </summary>
Public Class frmOptions

    Private Sub pctUp_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pctUp.Paint
        DrawText("Configure Texter", e.Graphics, New Point(10, 3), "Segoe UI", 20)
    End Sub

    Private Sub btnMainOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainOptions.Click
        ' Each side button selects one tab by position, so the numbers 0 to 4 must match the order
        ' of the pages in tcOptions.
        tcOptions.SelectedIndex = 0
    End Sub

    Private Sub btnSaveParams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveParams.Click
        tcOptions.SelectedIndex = 1
    End Sub

    Private Sub btnToolboxParams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToolboxParams.Click
        tcOptions.SelectedIndex = 2
    End Sub

    Private Sub btnExtensions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExtensions.Click
        tcOptions.SelectedIndex = 3
    End Sub

    Private Sub btnOtherParams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtherParams.Click
        tcOptions.SelectedIndex = 4
    End Sub

    Private Sub pnlMainOpt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlMainOpt.Paint
        ' Each settings panel draws its own heading in 8-point Segoe UI at 10,3 whenever it
        ' repaints.
        DrawSubText("Main parameters", e.Graphics, New Point(10, 3), "Segoe UI", 8)
    End Sub

    Private Sub pnlSaveOpt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlSaveOpt.Paint
        DrawSubText("Autosave", e.Graphics, New Point(10, 3), "Segoe UI", 8)
    End Sub

    Private Sub pnlToolboxOpt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlToolboxOpt.Paint
        DrawSubText("Customize toolbox items", e.Graphics, New Point(10, 3), "Segoe UI", 8)
    End Sub

    Private Sub pnlExtensionsOpt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlExtensionsOpt.Paint
        DrawSubText("Custom extensions in Open and Save dialogs", e.Graphics, New Point(10, 3), "Segoe UI", 8)
    End Sub

    Private Sub pnlOtherOpt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlOtherOpt.Paint
        DrawSubText("Other parameters", e.Graphics, New Point(10, 3), "Segoe UI", 8)
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With this, a failing step is skipped and the rest of the load still runs.
        On Error Resume Next
        ' Places the tab control to the right of the column of side buttons and sizes it from the
        ' form, so a form 600 by 400 gives a control 458 by 305.
        tcOptions.Location = New Point(143, 22)
        tcOptions.Size = New Size(Width - 142, Height - 95)
        Dim fnt As FontFamily
        ' Both the default-font box and the box for adding custom fonts list every installed
        ' family. They are filled before GetOptions runs, so the current editor font can be
        ' selected by name.
        For Each fnt In System.Drawing.FontFamily.Families
            cmbDefaultFont.Items.Add(fnt.Name)
            cmbFontAdd.Items.Add(fnt.Name)
        Next
        GetOptions()
    End Sub

    Private Sub pnlSaveOpt2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        DrawSubText("Other", e.Graphics, New Point(10, 3), "Segoe UI", 8)
    End Sub

    Private Sub lnkDefPad_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDefPad.LinkClicked
        SetAsDefaultPad()
    End Sub

    Private Sub GetOptions()
        On Error Resume Next
        ' Copies each shared setting into its control; SetOptions does the reverse and must keep
        ' the same mapping.
        cboxAutoSelWord.Checked = AutoWordSelection
        cboxAutoDetUrl.Checked = DetectUrls
        cboxShowdocsfromCurFolder.Checked = ShowDocsFromCurrentFolder
        ' A RecentCount of -1 is shown as the word Unlimited, and SetOptions turns that word back
        ' into -1.
        If Not RecentCount = -1 Then
            cmbRecCount.Text = RecentCount
        Else
            cmbRecCount.Text = "Unlimited"
        End If
        ' The document format and the autosave folder are stored as list positions, so reordering
        ' those combo items changes what the saved values mean.
        cmbDefDocFormat.SelectedIndex = DefaultDocumentFormat
        cboxAutosave.Checked = Autosave
        txtAutosaveTime.Text = AutosaveTime
        txtCustomAutosaveDir.Text = CustomAutosaveDirectory
        cmbDefAutosaveDir.SelectedIndex = DefaultAutosaveDirectory
        ' Selects the family name of the main editor box's current font.
        cmbDefaultFont.SelectedItem = main.VTxt.Box.Font.FontFamily.Name
        Dim i As Integer
        lstCustomFonts.Items.Clear()
        ' An empty stored string leaves the custom font list empty.
        If CustomFonts <> "" Then
            ' CustomFonts holds names joined with "|", so "Arial|Consolas" gives two list entries.
            For i = 0 To Split(CustomFonts, "|").Length - 1
                lstCustomFonts.Items.Add(Split(CustomFonts, "|")(i))
            Next
        End If
        GetToolBoxOptions()
        GetCustomExtensions()
        ' Maps the stored code to its combo text; any other value leaves the current selection as
        ' it is.
        Select Case LineEnding
            Case "CrLf"
                cmbLineEnding.SelectedItem = "Windows (CR LF)"
            Case "Cr"
                cmbLineEnding.SelectedItem = "Macintosh (CR)"
            Case "Lf"
                cmbLineEnding.SelectedItem = "Unix (LF)"
        End Select
    End Sub

    Private Sub SetOptions()
        On Error Resume Next
        ' Writes each control back into the shared settings; nothing is persisted here, because
        ' btnOK_Click calls SaveOptions afterwards.
        AutoWordSelection = cboxAutoSelWord.Checked
        DetectUrls = cboxAutoDetUrl.Checked
        ShowDocsFromCurrentFolder = cboxShowdocsfromCurFolder.Checked
        If Not cmbRecCount.Text = "Unlimited" Then
            RecentCount = cmbRecCount.Text
        Else
            RecentCount = -1
        End If
        DefaultDocumentFormat = cmbDefDocFormat.SelectedIndex
        Autosave = cboxAutosave.Checked
        AutosaveTime = txtAutosaveTime.Text
        DefaultAutosaveDirectory = cmbDefAutosaveDir.SelectedIndex
        CustomAutosaveDirectory = txtCustomAutosaveDir.Text
        ' Builds a new font from the chosen family while keeping the editor's current size.
        main.VTxt.Box.Font = New Font(cmbDefaultFont.Text, main.VTxt.Box.Font.Size)
        main.ToolboxMain.Visible = cboxToolbox.Checked
        Dim items As String = ""
        Dim myitem, exitem, custfont
        ' Joins the enabled toolbox names with "|" and no trailing separator: entries A, B, C give
        ' "A|B|C", and an empty list gives "".
        For Each myitem In lstToolsEnabled.Items
            If lstToolsEnabled.Items.IndexOf(myitem) < lstToolsEnabled.Items.Count - 1 Then
                items = items & myitem & "|"
            Else
                items = items & myitem
            End If
        Next
        CustomToolboxEnabledItems = items
        ' Each extension entry reads as name|pattern. Starting from "|", the entries "Text|*.txt"
        ' and "Log|*.log" build "|Text|*.txt|Log|*.log", with the leading "|" that
        ' GetCustomExtensions strips.
        Dim exitems As String = "|"
        For Each exitem In lstExtensions.Items
            If exitems.Length > 1 Then
                exitems = exitems & "|"
            End If
            exitems = exitems & exitem
        Next
        ' With no entries the string is still just "|", length 1, so an empty list stores ""
        ' instead.
        If exitems.Length > 2 Then
            CustomExtensions = exitems
        Else
            CustomExtensions = ""
        End If
        Dim cfonts As String = ""
        ' Empty font names are skipped; the others are joined with "|", and whether a separator
        ' follows is decided by the item's position in the list.
        For Each custfont In lstCustomFonts.Items
            If custfont.ToString.Length > 0 Then
                If lstCustomFonts.Items.IndexOf(custfont) < lstCustomFonts.Items.Count - 1 Then
                    cfonts = cfonts & custfont & "|"
                Else
                    cfonts = cfonts & custfont
                End If
            End If
        Next
        CustomFonts = cfonts
        ' If nothing is selected, LineEnding keeps its value, and the same holds for text that
        ' matches none of the three cases.
        Select Case cmbLineEnding.SelectedItem
            Case "Windows (CR LF)"
                LineEnding = "CrLf"
            Case "Macintosh (CR)"
                LineEnding = "Cr"
            Case "Unix (LF)"
                LineEnding = "Lf"
        End Select
    End Sub

    Private Sub btnSetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAll.Click
        On Error Resume Next
        Dim myitem
        ' Moves every available tool into the enabled list and then empties the source, so only
        ' the Get buttons stay enabled.
        For Each myitem In lstToolsAvailable.Items
            lstToolsEnabled.Items.Add(myitem)
        Next
        lstToolsAvailable.Items.Clear()
        btnGet.Enabled = True
        btnGetAll.Enabled = True
        btnSet.Enabled = False
        btnSetAll.Enabled = False
    End Sub

    Private Sub btnGetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetAll.Click
        On Error Resume Next
        Dim myitem
        For Each myitem In lstToolsEnabled.Items
            lstToolsAvailable.Items.Add(myitem)
        Next
        lstToolsEnabled.Items.Clear()
        btnGet.Enabled = False
        btnGetAll.Enabled = False
        btnSet.Enabled = True
        btnSetAll.Enabled = True
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        On Error Resume Next
        ' With no selection the first item is chosen, so a click still moves one item; on an empty
        ' list the failing steps are passed over by On Error Resume Next.
        If lstToolsAvailable.SelectedItem = Nothing Then
            lstToolsAvailable.SelectedIndex = 0
        End If
        lstToolsEnabled.Items.Add(lstToolsAvailable.SelectedItem)
        lstToolsAvailable.Items.Remove(lstToolsAvailable.SelectedItem)
        ' After the move the first remaining item is selected, so repeated clicks keep moving
        ' items. Once the source is empty, the selection passes to the enabled list. Each pair of
        ' buttons stays enabled only while its source list has items.
        If lstToolsAvailable.Items.Count > 0 Then
            lstToolsAvailable.SelectedIndex = 0
            btnSet.Enabled = True
            btnSetAll.Enabled = True
        Else
            lstToolsEnabled.SelectedIndex = 0
            btnSet.Enabled = False
            btnSetAll.Enabled = False
        End If
        If lstToolsEnabled.Items.Count > 0 Then
            btnGet.Enabled = True
            btnGetAll.Enabled = True
        Else
            btnGet.Enabled = False
            btnGetAll.Enabled = False
        End If
    End Sub

    Private Sub btnGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGet.Click
        On Error Resume Next
        ' Mirrors btnSet_Click in the other direction, taking the first enabled item when none is
        ' selected.
        If lstToolsEnabled.SelectedItem = Nothing Then
            lstToolsEnabled.SelectedIndex = 0
        End If
        lstToolsAvailable.Items.Add(lstToolsEnabled.SelectedItem)
        lstToolsEnabled.Items.Remove(lstToolsEnabled.SelectedItem)
        If lstToolsAvailable.Items.Count > 0 Then
            btnSet.Enabled = True
            btnSetAll.Enabled = True
        Else
            btnSet.Enabled = False
            btnSetAll.Enabled = False
        End If
        If lstToolsEnabled.Items.Count > 0 Then
            lstToolsEnabled.SelectedIndex = 0
            btnGet.Enabled = True
            btnGetAll.Enabled = True
        Else
            lstToolsAvailable.SelectedIndex = 0
            btnGet.Enabled = False
            btnGetAll.Enabled = False
        End If
    End Sub

    Private Sub GetToolBoxOptions()
        On Error Resume Next
        ' Rebuilds both lists from the LinkLabels on the main toolbox panel: a visible label
        ' counts as enabled, a hidden one as available, and other control types are ignored.
        lstToolsAvailable.Items.Clear()
        lstToolsEnabled.Items.Clear()
        Dim myctrl As Control
        For Each myctrl In main.ToolboxMain.pnlMain.Controls
            If TypeOf myctrl Is LinkLabel Then
                If myctrl.Visible Then
                    lstToolsEnabled.Items.Add(myctrl.Text)
                Else
                    lstToolsAvailable.Items.Add(myctrl.Text)
                End If
            End If
        Next
        ' Button states and the first selection follow the same rules as after a move in
        ' btnSet_Click and btnGet_Click.
        If lstToolsAvailable.Items.Count > 0 Then
            btnSet.Enabled = True
            btnSetAll.Enabled = True
        Else
            btnSet.Enabled = False
            btnSetAll.Enabled = False
        End If
        If lstToolsEnabled.Items.Count > 0 Then
            lstToolsEnabled.SelectedIndex = 0
            btnGet.Enabled = True
            btnGetAll.Enabled = True
        Else
            lstToolsAvailable.SelectedIndex = 0
            btnGet.Enabled = False
            btnGetAll.Enabled = False
        End If
        ' The item group can only be edited while the toolbox itself is shown;
        ' cboxToolbox_CheckedChanged keeps the two in step afterwards.
        cboxToolbox.Checked = main.ToolboxMain.Visible
        grpToolboxItems.Enabled = cboxToolbox.Checked
    End Sub

    Private Sub cboxToolbox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxToolbox.CheckedChanged
        On Error Resume Next
        grpToolboxItems.Enabled = cboxToolbox.Checked
    End Sub

    Private Sub GetCustomExtensions()
        On Error Resume Next
        Dim exts As String = CustomExtensions
        ' Drops the leading "|" that SetOptions writes, so "|Text|*.txt|Log|*.log" becomes
        ' "Text|*.txt|Log|*.log".
        If exts.StartsWith("|") Then
            exts = exts.Remove(0, 1)
        End If
        ' The list is cleared first, so a string with no "|", such as the default "", leaves it
        ' empty rather than holding the items of an earlier showing.
        lstExtensions.Items.Clear()
        If exts.Contains("|") Then
            Dim texts As Array = Split(exts, "|")
            Dim i As Integer
            ' Pieces are taken two at a time and rejoined as one name|pattern entry, which gives
            ' "Text|*.txt" and "Log|*.log" from the example above.
            For i = 0 To texts.Length - 1 Step 2
                lstExtensions.Items.Add(texts(i) & "|" & texts(i + 1))
            Next
        End If
    End Sub

    Private Sub lstExtensions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstExtensions.SelectedIndexChanged
        On Error Resume Next
        ' Remove is enabled only while an entry is selected.
        If lstExtensions.SelectedItem = Nothing Then
            btnRemove.Enabled = False
        Else
            btnRemove.Enabled = True
        End If
    End Sub

    Private Sub txtExtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExtName.TextChanged
        On Error Resume Next
        ' Add needs both a name and an extension; txtExtension_TextChanged applies the same test,
        ' so typing in either box can enable it.
        If txtExtName.TextLength > 0 And txtExtension.TextLength > 0 Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        On Error Resume Next
        ' The entry is written as the name, " | " and the extension, and SetOptions later saves
        ' the list text as it stands.
        lstExtensions.Items.Add(txtExtName.Text & " | " & txtExtension.Text)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        On Error Resume Next
        If lstExtensions.SelectedItem <> Nothing Then
            lstExtensions.Items.Remove(lstExtensions.SelectedItem)
        End If
    End Sub

    Private Sub txtExtension_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExtension.TextChanged
        If txtExtName.TextLength > 0 And txtExtension.TextLength > 0 Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        On Error Resume Next
        ' Order matters: SetOptions fills the shared settings that SaveOptions then writes out.
        ' Cancel closes without either, so edits made in the dialog are dropped.
        SetOptions()
        SaveOptions()
        Close()
    End Sub

    Private Sub btnDefaultOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefaultOptions.Click
        On Error Resume Next
        If MsgBox("Are you sure you want to restore the default options?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Defaults are saved at once and loaded before the dialog reloads them. Cancel afterwards
            ' does not undo them.
            SaveDefaultOptions()
            LoadOptions()
            GetOptions()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub cboxAutosave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxAutosave.CheckedChanged
        ' Autosave details can only be edited while autosave is turned on.
        pnlAutosave.Enabled = cboxAutosave.Checked
    End Sub

    Private Sub btnVBrowseAutosaveDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVBrowseAutosaveDir.Click
        On Error Resume Next
        Dim FolderBrowserDialog As New System.Windows.Forms.FolderBrowserDialog
        ' The browser opens on the typed folder only when that folder exists. A chosen path
        ' replaces the text only on OK, and the dialog is disposed either way.
        If My.Computer.FileSystem.DirectoryExists(txtCustomAutosaveDir.Text) Then
            FolderBrowserDialog.SelectedPath = txtCustomAutosaveDir.Text
        End If
        If FolderBrowserDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtCustomAutosaveDir.Text = FolderBrowserDialog.SelectedPath
        End If
        FolderBrowserDialog.Dispose()
    End Sub

    Private Sub btnAddFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFont.Click
        On Error Resume Next
        ' An empty font name is not added.
        If cmbFontAdd.Text.Length > 0 Then
            lstCustomFonts.Items.Add(cmbFontAdd.Text)
        End If
    End Sub

    Private Sub btnRemoveFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFont.Click
        On Error Resume Next
        ' Removes a font only when an entry is selected.
        If lstCustomFonts.SelectedIndex > -1 Then
            lstCustomFonts.Items.Remove(lstCustomFonts.SelectedItem)
        End If
    End Sub

    Private Sub cmbDefAutosaveDir_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDefAutosaveDir.SelectedIndexChanged
        On Error Resume Next
        ' The custom folder field is shown only when the selected text is Custom.
        If cmbDefAutosaveDir.Text = "Custom" Then
            pnlAutosaveDir.Visible = True
        Else
            pnlAutosaveDir.Visible = False
        End If
    End Sub

    Private Sub btnKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeys.Click
        On Error Resume Next
        ' Key settings open in their own modal dialog, which blocks this one until it closes.
        frmKeys.ShowDialog()
    End Sub

    Private Sub pnlSaveOther_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlSaveOther.Paint
        DrawSubText("Other", e.Graphics, New Point(10, 3), "Segoe UI", 8)
    End Sub
End Class
