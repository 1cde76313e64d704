''' <summary>
''' Shows the eMail value in a text box when the form loads.
''' </summary>
Public Class frmMail
    Private Sub frmMail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        txtMail.Text = eMail
    End Sub

End Class
