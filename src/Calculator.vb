''' <summary>
''' Creating an instance runs InitializeComponent before any other setup.
''' </summary>
Friend Class Calculator

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
