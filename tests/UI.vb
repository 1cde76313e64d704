Imports System.Threading
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Texter's default forms belong to the thread that made them, so every test that uses them runs
''' its body on this one thread, which keeps a message loop going as the program does.
''' </summary>
Module UI
    Private Context As SynchronizationContext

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
                         Try
                             Body()
                         Catch ex As Exception
                             Failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                     End Sub, Nothing)
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    ''' <summary>
    ''' The main window, started as My.MyApplication starts it, with these command line arguments.
    ''' </summary>
    Public Function Main(ByVal ParamArray Args() As String) As main
        SetCommandLine(Args)
        Dim Window As main = Texter.My.MyProject.Forms.main
        If Not Window.Visible Then Window.Show()
        Return Window
    End Function

    Public Sub SetCommandLine(ByVal ParamArray Args() As String)
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Texter.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)(Args))
    End Sub

    ''' <summary>
    ''' Answers the next window that opens (a message box or a dialog) as a user would, once it
    ''' shows, by running Answer on it.
    ''' </summary>
    Public Sub WhenShown(ByVal Answer As Action(Of Form))
        Dim Before As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim Poll As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler Poll.Tick, Sub()
                                  For Each Shown As Form In Application.OpenForms
                                      If Not Before.Contains(Shown) AndAlso Shown.Visible Then
                                          Poll.Dispose()
                                          Answer(Shown)
                                          Exit For
                                      End If
                                  Next
                              End Sub
        Poll.Start()
    End Sub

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
