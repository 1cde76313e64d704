' Stand-in for Windows' System Information (msinfo32), which Texter starts from the path stored
' under HKEY_LOCAL_MACHINE\software\microsoft\shared tools\msinfo, value Path. It shows this
' machine's kernel, processor, memory and disks as the system reports them. Started with
' --register, it stores its own path there instead.
Module SystemInformation
    Private Const MsinfoKey As String = "HKEY_LOCAL_MACHINE\software\microsoft\shared tools\msinfo"

    Sub Main(ByVal Args() As String)
        If Args.Contains("--register") Then
            My.Computer.Registry.SetValue(MsinfoKey, "Path", Reflection.Assembly.GetExecutingAssembly.Location)
            Exit Sub
        End If

        Dim Report As String = GetReport()
        Console.WriteLine(Report)

        Dim Window As New Form With {.Text = "System Information", .Width = 640, .Height = 480}
        Window.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
                                              .Dock = DockStyle.Fill, .Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 9), .Text = Report})
        Application.Run(Window)
    End Sub

    Private Function GetReport() As String
        Dim Report As New Text.StringBuilder
        Report.AppendLine("Kernel: " & IO.File.ReadAllText("/proc/version").Trim)
        Report.AppendLine("Processors: " & Environment.ProcessorCount)
        For Each Line As String In IO.File.ReadAllLines("/proc/cpuinfo").Where(Function(l) l.StartsWith("model name")).Distinct
            Report.AppendLine("Processor: " & Line.Split(":"c)(1).Trim)
        Next
        For Each Line As String In IO.File.ReadAllLines("/proc/meminfo").Where(Function(l) l.StartsWith("MemTotal") Or l.StartsWith("MemAvailable"))
            Report.AppendLine("Memory " & Line)
        Next
        For Each Drive As IO.DriveInfo In IO.DriveInfo.GetDrives.Where(Function(d) d.IsReady AndAlso d.TotalSize > 0)
            Report.AppendLine(String.Format("Disk {0} ({1}): {2:N0} MB, {3:N0} MB free", Drive.Name, Drive.DriveFormat, Drive.TotalSize / 1048576, Drive.AvailableFreeSpace / 1048576))
        Next
        Return Report.ToString
    End Function
End Module
