''' <summary>
''' Checks main-window behaviour one test at a time: the alignment items, the status label timer,
''' the Customize item, opening a file named on the command line, and starting the registered system
''' information program. Each body runs on the forms thread through UI.Run. Tests that change shared
''' state, such as the timer interval or a registry value, put it back in a Finally.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub AllignItemsSetTheSelectionsAlignment()
        UI.Run(Sub()
                   Dim Window As main = UI.Main()
                   Window.VTxt.Box.Text = "one" & vbLf & "two"
                   ' The menu items act on the selection and the asserts read SelectionAlignment
                   ' back, so the selection must be set first.
                   Window.VTxt.Box.Select(0, 2)

                   Window.CenterToolStripMenuItem.PerformClick()
                   Assert.Equal(HorizontalAlignment.Center, Window.VTxt.Box.SelectionAlignment)
                   Window.RightToolStripMenuItem.PerformClick()
                   Assert.Equal(HorizontalAlignment.Right, Window.VTxt.Box.SelectionAlignment)
                   Window.LeftToolStripMenuItem.PerformClick()
                   Assert.Equal(HorizontalAlignment.Left, Window.VTxt.Box.SelectionAlignment)
               End Sub)
    End Sub

    <Fact>
    Public Sub StatusMessageShowsForItsWholeTime()
        UI.Run(Sub()
                   Dim Status As LabelTimer = UI.Main().LabelTimerMain
                   ' Pause pumps messages with DoEvents while it waits, so the label's timer can
                   ' tick. A plain Sleep on this thread would keep the timer from firing.
                   Dim Pause = Sub(Milliseconds As Integer)
                                   Dim Until As Date = Now.AddMilliseconds(Milliseconds)
                                   Do While Now < Until
                                       Application.DoEvents()
                                       Threading.Thread.Sleep(10)
                                   Loop
                               End Sub
                   ' With a one-second interval, the second message is set at 600 ms. It must
                   ' still show at 1200 ms, so the timer has to restart when the text changes;
                   ' otherwise it would clear at 1000 ms. It must be gone by 1800 ms, which is
                   ' 1200 ms after it was set.
                   Status.tmrLabel.Interval = 1000
                   Try
                       Status.lblLabel.Text = "Saved Successfully"
                       Pause(600)
                       Status.lblLabel.Text = "Save Failed"
                       Pause(600)
                       Assert.Equal("Save Failed", Status.lblLabel.Text)
                       Pause(600)
                       Assert.Equal("", Status.lblLabel.Text)
                   Finally
                       Status.tmrLabel.Interval = 5000
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomizeOpensTheOptionsOnTheToolboxPage()
        UI.Run(Sub()
                   Dim Page As Integer = -1
                   UI.WhenShown(Sub(Dialog)
                                    Page = CType(Dialog, frmOptions).tcOptions.SelectedIndex
                                    UI.Click(Dialog, "Cancel")
                                End Sub)
                   UI.Main().CustomizeToolStripMenuItem.PerformClick()
                   ' Customize is expected to open the Options dialog on its third tab, index 2.
                   Assert.Equal(2, Page)
               End Sub)
    End Sub

    <Fact>
    Public Sub FileOnTheCommandLineOpens()
        UI.Run(Sub()
                   Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath, "Texter start")
                   IO.Directory.CreateDirectory(Folder)
                   Dim File As String = IO.Path.Combine(Folder, "my notes.txt")
                   IO.File.WriteAllText(File, "Started with a file")
                   Dim Window As main = UI.Main()

                   ' The shell splits an unquoted path at its space.
                   UI.SetCommandLine(IO.Path.Combine(Folder, "my"), "notes.txt")
                   ' ReadFromCommandLine is expected to rejoin the two arguments into the real
                   ' path before opening the file.
                   ReadFromCommandLine()

                   Assert.Equal("Started with a file", Window.VTxt.Box.Text)
                   Assert.Equal("my notes.txt - Texter", Window.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SystemInformationStartsTheRegisteredProgram()
        Const Msinfo As String = "HKEY_LOCAL_MACHINE\software\microsoft\shared tools\msinfo"
        Dim Program As String = IO.Path.Combine(IO.Path.GetTempPath, "Texter msinfo")
        Dim Started As String = Program & ".started"
        ' The previous value is kept so the Finally can restore it. The restore runs only when a
        ' value was there before.
        Dim Registered As Object = Microsoft.Win32.Registry.GetValue(Msinfo, "Path", Nothing)
        ' A shell script that only creates the marker file, so the test can tell the program was
        ' started without looking at what it shows.
        IO.File.WriteAllText(Program, "#!/bin/sh" & vbLf & "touch """ & Started & """" & vbLf)
        Process.Start("chmod", "+x """ & Program & """").WaitForExit()
        IO.File.Delete(Started)
        Microsoft.Win32.Registry.SetValue(Msinfo, "Path", Program)
        Try
            UI.Run(Sub() UI.Main().SystemInformationToolStripMenuItem.PerformClick())
            ' The program runs as another process, so the test polls for the marker for up to
            ' thirty seconds.
            UI.WaitFor(Function() IO.File.Exists(Started))
            Assert.True(IO.File.Exists(Started))
        Finally
            If Registered IsNot Nothing Then Microsoft.Win32.Registry.SetValue(Msinfo, "Path", Registered)
        End Try
    End Sub

End Class
