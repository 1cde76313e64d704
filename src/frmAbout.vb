' Shows an about box listing version, folder, memory use, OS and culture, and extends window glass
' over its top strip when desktop composition is on. Load fills the list and then calls
' SwitchAero. tmrMemory rewrites the memory row in place, and tmrAero polls composition and calls
' SwitchAero again when it changes. MeAero holds the last applied state, so the poll only redraws
' on a change.
Imports System.Runtime.InteropServices

Public Class frmAbout

    ''' <summary>
    ''' Field order matches the DWM margins layout (left, right, top, bottom), so the structure is
    ''' passed by reference straight to DwmExtendFrameIntoClientArea.
    ''' </summary>
    Public Structure Side
        Public Left As Integer
        Public Right As Integer
        Public Top As Integer
        Public Bottom As Integer
    End Structure

    Public MeAero As Boolean

    Private Sub frmAbout_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        SwitchAero()

        lstAllinfo.Items.Clear()
        lstAllinfo.Items.Add("Version: " & My.Application.Info.Version.ToString)
        lstAllinfo.Items.Add("Release Date: " & ReleaseDate)
        lstAllinfo.Items.Add("Assembly name: " & My.Application.Info.AssemblyName & "." & "exe")
        lstAllinfo.Items.Add("Directory: " & avf.GetShortPath(My.Application.Info.DirectoryPath))
        ' This must stay the fifth item (index 4), because tmrMemory_Tick overwrites that slot;
        ' integer division turns 5,242,880 bytes into 5120kb.
        lstAllinfo.Items.Add("Memory usage: " & My.Application.Info.WorkingSet \ 1024 & "kb")
        lstAllinfo.Items.Add("OS: " & My.Computer.Info.OSFullName & " " & "(" & My.Computer.Info.OSVersion & ")")
        lstAllinfo.Items.Add("Culture: " & My.Computer.Info.InstalledUICulture.Name)
        lstAllinfo.Items.Add("--------------------------------------------------------------------------------------------")
        lstAllinfo.Items.Add("GNU General Public License   (double click to view)")
        lstAllinfo.Items.Add("")
        lstAllinfo.Items.Add(My.Application.Info.Copyright)

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click

        On Error Resume Next

        ' Stopping the timer before the list is cleared keeps a late tick from writing to index 4
        ' of an empty list.
        tmrMemory.Stop()

        lstAllinfo.Items.Clear()
        Me.Close()

    End Sub

    Private Sub lstAllinfo_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstAllinfo.MouseDoubleClick

        On Error Resume Next
        ' With no item selected an error would resume inside the If below.
        If lstAllinfo.SelectedItem Is Nothing Then Return

        If lstAllinfo.SelectedItem.ToString.StartsWith("Directory") Then
            Process.Start(My.Application.Info.DirectoryPath)
            Return
        End If

        'License
        If lstAllinfo.SelectedItem.ToString.Contains("License") Then
            ' Only the license row contains "License", and nothing happens when the file is absent
            ' beside the executable.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & "License.txt") Then
                Run(My.Computer.FileSystem.CombinePath(My.Application.Info.DirectoryPath, "License.txt"))
            End If
        End If

    End Sub



    Private Sub tmrMemory_Tick(sender As System.Object, e As System.EventArgs) Handles tmrMemory.Tick

        lstAllinfo.Items.Item(4) = "Memory usage: " & My.Application.Info.WorkingSet \ 1024 & "kb"

    End Sub

    Declare Function DwmExtendFrameIntoClientArea Lib "dwmapi.dll" _
       (ByVal hWnd As IntPtr, ByRef pMarinset As Side) As Integer

    Private Declare Function DwmIsCompositionEnabled Lib "dwmapi.dll" _
        (ByRef Enabled As Boolean) As Integer

    Private Function AeroEnabled() As Boolean

        On Error Resume Next

        Dim compositionEnabled As Boolean

        ' dwmapi.dll exists only from Windows major version 6 on, so older systems skip the call
        ' and report no composition; a failing call also leaves False.
        If Environment.OSVersion.Version.Major > 5 Then
            DwmIsCompositionEnabled(compositionEnabled)
        Else
            compositionEnabled = False
        End If
        Return compositionEnabled

    End Function

    Private Sub SwitchAero()
        If AeroEnabled() Then
            ' Black client pixels show through as glass where the frame is extended, here a top
            ' band as tall as pctUp.
            BackColor = Color.Black

            Dim m As New Side
            m.Left = 0
            m.Right = 0
            m.Top = pctUp.Height
            m.Bottom = 0
            pctLine1.Visible = True
            DwmExtendFrameIntoClientArea(Handle, m)
            MeAero = True
        Else
            pnlDown.BackColor = Color.WhiteSmoke
            pctLine1.Visible = False
            Me.BackColor = Color.FromArgb(247, 248, 249)
            MeAero = False
        End If


    End Sub

    Private Sub tmrAero_Tick(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) _
                    Handles tmrAero.Tick
        ' Polling catches composition being switched on or off while the form is open.
        If MeAero <> AeroEnabled() Then
            SwitchAero()
            MeAero = AeroEnabled()
        End If
    End Sub

End Class
