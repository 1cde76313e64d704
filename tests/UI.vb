Imports System.Threading
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Texter's default forms belong to the thread that made them, so every test that uses them runs
''' its body on this one thread, which keeps a message loop going as the program does.
''' </summary>
Module UI
    Private Context As SynchronizationContext
    ''' <summary>
    ''' The answers waiting for their window; those left over when a body ends are dropped.
    ''' </summary>
    Private Answers As New List(Of Windows.Forms.Timer)

    ''' <summary>
    ''' Runs Body on the forms' thread. A modal window that no answer expects, shown or hidden, is
    ''' closed after ten seconds and fails the test, so a test never hangs on it.
    ''' </summary>
    Public Sub Run(ByVal Body As Action)
        If Context Is Nothing Then
            Dim Ready As New ManualResetEvent(False)
            Dim FormsThread As New Thread(Sub()
                                              Context = New WindowsFormsSynchronizationContext
                                              Ready.Set()
                                              Application.Run()
                                          End Sub)
            FormsThread.SetApartmentState(ApartmentState.STA)
            FormsThread.IsBackground = True
            FormsThread.Start()
            Ready.WaitOne()
        End If
        Dim Failure As ExceptionDispatchInfo = Nothing
        Context.Send(Sub()
                         Dim Unexpected As String = Nothing
                         Dim Watchdog As New Windows.Forms.Timer With {.Interval = 10000}
                         AddHandler Watchdog.Tick, Sub()
                                                       For Each Shown As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList
                                                           Unexpected &= "Unexpected window: " & Shown.Text & " " & Message(Shown) & vbLf
                                                           Shown.Close()
                                                       Next
                                                   End Sub
                         Watchdog.Start()
                         Try
                             Body()
                         Catch ex As Exception
                             Failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         Watchdog.Dispose()
                         Answers.ForEach(Sub(Answer) Answer.Dispose())
                         Answers.Clear()
                         ' No test leaves changed text behind to be asked about on closing.
                         TexterM.TextChanged = False
                         If Failure Is Nothing And Unexpected IsNot Nothing Then Failure = ExceptionDispatchInfo.Capture(New Exception(Unexpected))
                     End Sub, Nothing)
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    ''' <summary>
    ''' Texter's default forms (My.Forms), which its code uses by their class names.
    ''' </summary>
    Public ReadOnly Property Forms As Texter.My.MyProject.MyForms
        Get
            Return Texter.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The main window, started as My.MyApplication starts it, with these command line arguments.
    ''' </summary>
    Public Function Main(ByVal ParamArray Args() As String) As main
        SetCommandLine(Args)
        Dim Window As main = Forms.main
        If Not Window.Visible Then Window.Show()
        Return Window
    End Function

    ''' <summary>
    ''' The main window's text box, holding Text with Length characters from Start selected.
    ''' </summary>
    Public Function Box(ByVal Text As String, ByVal Start As Integer, ByVal Length As Integer) As RichTextBox
        Dim TextBox As RichTextBox = Main().VTxt.Box
        TextBox.Text = Text
        TextBox.Select(Start, Length)
        Return TextBox
    End Function

    Public Sub SetCommandLine(ByVal ParamArray Args() As String)
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Texter.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)(Args))
    End Sub

    ''' <summary>
    ''' A new empty folder for a test's files.
    ''' </summary>
    Public Function NewFolder() As String
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath, "Texter " & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    ''' <summary>
    ''' Waits until the windows of other Texters show Titles, ends the Texters whose command line
    ''' holds Argument and gives back the titles those windows showed, in order.
    ''' </summary>
    Public Function EndTexters(ByVal Argument As String, ByVal ParamArray Titles() As String) As String()
        Dim Shown As String() = {}
        WaitFor(Function()
                    Shown = OtherTexterWindows().OrderBy(Function(t) t).ToArray
                    Return Shown.SequenceEqual(Titles)
                End Function)
        For Each Started As Process In Process.GetProcesses.Where(Function(p) CommandLine(p).Contains("Texter.exe") AndAlso CommandLine(p).Contains(Argument))
            Started.Kill()
            Started.WaitForExit()
        Next
        Return Shown
    End Function

    ''' <summary>
    ''' The titles of the Texter windows on the X display that another process made: the X server
    ''' gives each of its clients its own range of window numbers.
    ''' </summary>
    Private Function OtherTexterWindows() As String()
        Dim Own As Long = Forms.main.Handle.ToInt64 And Not &H1FFFFFL
        Dim Listing As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -children") With {.RedirectStandardOutput = True, .UseShellExecute = False})
        Return Text.RegularExpressions.Regex.Matches(Listing.StandardOutput.ReadToEnd, "(0x[0-9a-f]+) ""(.*Texter)"":").Cast(Of Text.RegularExpressions.Match).
            Where(Function(w) (Convert.ToInt64(w.Groups(1).Value, 16) And Not &H1FFFFFL) <> Own).Select(Function(w) w.Groups(2).Value).ToArray
    End Function

    Private Function CommandLine(ByVal Started As Process) As String
        Try
            Return IO.File.ReadAllText("/proc/" & Started.Id & "/cmdline").Replace(vbNullChar, " ")
        Catch ex As IO.IOException
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Answers the next modal window that opens (a message box or a dialog) as a user would, once
    ''' it shows, by running Answer on it.
    ''' </summary>
    Public Sub WhenShown(ByVal Answer As Action(Of Form), Optional ByVal Kind As Func(Of Form, Boolean) = Nothing)
        Dim Before As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim Poll As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler Poll.Tick, Sub()
                                  Dim Shown As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not Before.Contains(f) AndAlso f.Visible AndAlso f.Modal AndAlso (Kind Is Nothing OrElse Kind(f)))
                                  If Shown IsNot Nothing Then
                                      Poll.Stop()
                                      Answer(Shown)
                                  End If
                              End Sub
        Answers.Add(Poll)
        Poll.Start()
    End Sub

    ''' <summary>
    ''' Answers the next file dialog with Path, typed as the file name, then Open or Save.
    ''' </summary>
    Public Sub AnswerFileDialog(ByVal Path As String)
        WhenShown(Sub(Dialog)
                      For Each Child As Control In Dialog.Controls
                          If Child.GetType Is GetType(ComboBox) AndAlso CType(Child, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then Child.Text = Path
                      Next
                      Click(Dialog, If(Dialog.Text.StartsWith("Save"), "Save", "Open"))
                  End Sub, Function(Dialog) TypeOf Owner(Dialog) Is FileDialog)
    End Sub

    ''' <summary>
    ''' Answers the next message box with the button Caption and gives back its message.
    ''' </summary>
    Public Function AnswerMessage(ByVal Caption As String) As Func(Of String)
        Dim Text As String = Nothing
        WhenShown(Sub(Box)
                      Text = Message(Box)
                      Click(Box, Caption)
                  End Sub, Function(Box) Box.GetType.Name = "MessageBoxForm")
        Return Function() Text
    End Function

    ''' <summary>
    ''' Answers the next input box with Text, then OK.
    ''' </summary>
    Public Sub AnswerInput(ByVal Text As String)
        WhenShown(Sub(Box)
                      Box.Controls.OfType(Of TextBox).Single.Text = Text
                      Click(Box, "OK")
                  End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next colour or folder dialog: Choose sets it as the user's choice would, then
    ''' OK.
    ''' </summary>
    Public Sub AnswerDialog(Of T As CommonDialog)(ByVal Choose As Action(Of T))
        WhenShown(Sub(Dialog)
                      Choose(Owner(Dialog))
                      Click(Dialog, "OK")
                  End Sub, Function(Dialog) TypeOf Owner(Dialog) Is T)
    End Sub

    ''' <summary>
    ''' The common dialog that Mono shows in a window of its own, or Nothing for other windows.
    ''' </summary>
    Public Function Owner(ByVal Shown As Form) As CommonDialog
        Dim Field As Reflection.FieldInfo = Shown.GetType.GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(Field Is Nothing, Nothing, Field.GetValue(Shown))
    End Function

    ''' <summary>
    ''' Raises an event of a control or timer, such as Click on a picture button, as the user's
    ''' action or the time does.
    ''' </summary>
    Public Sub Raise(ByVal Target As Object, ByVal OnEvent As String, ByVal Args As EventArgs)
        Target.GetType.GetMethod(OnEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {Args.GetType}, Nothing).Invoke(Target, {Args})
    End Sub

    ''' <summary>
    ''' Clicks a link label's link as the user does.
    ''' </summary>
    Public Sub ClickLink(ByVal Link As LinkLabel)
        Link.Links(0).Enabled = True
        Raise(Link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Link.Links(0)))
    End Sub

    ''' <summary>
    ''' Waits up to thirty seconds for what another process does, until Done is true.
    ''' </summary>
    Public Sub WaitFor(ByVal Done As Func(Of Boolean))
        For Waited As Integer = 1 To 300
            If Done() Then Exit Sub
            Thread.Sleep(100)
        Next
    End Sub

    ''' <summary>
    ''' The message of a message box, which Mono's message box keeps to itself.
    ''' </summary>
    Private Function Message(ByVal Box As Form) As String
        Dim Field As Reflection.FieldInfo = Box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(Field Is Nothing, "", Field.GetValue(Box))
    End Function

    ''' <summary>
    ''' Clicks the button whose text is Caption on a shown window.
    ''' </summary>
    Public Sub Click(ByVal Shown As Control, ByVal Caption As String)
        For Each Child As Control In Shown.Controls
            If TypeOf Child Is Button AndAlso Child.Text.Replace("&", "") = Caption Then
                CType(Child, Button).PerformClick()
                Exit Sub
            End If
            Click(Child, Caption)
        Next
    End Sub
End Module
