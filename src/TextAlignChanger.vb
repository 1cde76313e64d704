''' <summary>
''' Three picture-box buttons set the selection alignment of main.VTxt.Box to left, center or right,
''' and show which one is active. Each click writes the alignment, then calls GetAllignment, which
''' reads it back, sets one of the three flags and gives that button its Over image and the other
''' two their plain image; Load runs the same step so the buttons start out matching the text.
''' Hovering shows the Over image, and leaving restores whichever image the flag selects. Each Paint
''' draws its letter, L, C or R, through Draw.DrawCustomText.
''' </summary>
Public Class TextAlignChanger
    Private AllignLeft, AllignCenter, AllignRight As Boolean

    Private Sub pctLeft_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pctLeft.MouseLeave
        If AllignLeft = False Then
            pctLeft.Image = My.Resources.toolboxLeft
        Else
            pctLeft.Image = My.Resources.toolboxLeftOver
        End If
    End Sub

    Private Sub pctLeft_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pctLeft.MouseMove
        pctLeft.Image = My.Resources.toolboxLeftOver
    End Sub

    Private Sub pctCenter_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pctCenter.MouseLeave
        If AllignCenter = False Then
            pctCenter.Image = My.Resources.toolboxCenter
        Else
            pctCenter.Image = My.Resources.toolboxCenterOver
        End If
    End Sub

    Private Sub pctCenter_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pctCenter.MouseMove
        pctCenter.Image = My.Resources.toolboxCenterOver
    End Sub

    Private Sub pctRight_MouseLeave(sender As System.Object, e As System.EventArgs) Handles pctRight.MouseLeave
        If AllignRight = False Then
            pctRight.Image = My.Resources.toolboxRight
        Else
            pctRight.Image = My.Resources.toolboxRightOver
        End If
    End Sub

    Private Sub pctRight_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles pctRight.MouseMove
        pctRight.Image = My.Resources.toolboxRightOver
    End Sub

    Private Sub pctLeft_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles pctLeft.Paint
        Using TextFont As New Font("Segoe UI", 8, FontStyle.Bold)
            Draw.DrawCustomText("L", e.Graphics, New Point(8, 5), TextFont, Brushes.DimGray, Brushes.AliceBlue)
        End Using
    End Sub

    Private Sub pctCenter_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles pctCenter.Paint
        Using TextFont As New Font("Segoe UI", 8, FontStyle.Bold)
            Draw.DrawCustomText("C", e.Graphics, New Point(6, 5), TextFont, Brushes.DimGray, Brushes.AliceBlue)
        End Using
    End Sub

    Private Sub pctRight_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles pctRight.Paint
        Using TextFont As New Font("Segoe UI", 8, FontStyle.Bold)
            Draw.DrawCustomText("R", e.Graphics, New Point(7, 5), TextFont, Brushes.DimGray, Brushes.AliceBlue)
        End Using
    End Sub

    Private Sub pctLeft_Click(sender As System.Object, e As System.EventArgs) Handles pctLeft.Click
        main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Left
        GetAllignment()
    End Sub

    Private Sub pctCenter_Click(sender As System.Object, e As System.EventArgs) Handles pctCenter.Click
        main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Center
        GetAllignment()
    End Sub

    Private Sub pctRight_Click(sender As System.Object, e As System.EventArgs) Handles pctRight.Click
        main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Right
        GetAllignment()
    End Sub

    Private Sub GetAllignment()
        If main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Left Then
            AllignLeft = True
            AllignCenter = False
            AllignRight = False
        ElseIf main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Center Then
            AllignLeft = False
            AllignCenter = True
            AllignRight = False
        ElseIf main.VTxt.Box.SelectionAlignment = HorizontalAlignment.Right Then
            AllignLeft = False
            AllignCenter = False
            AllignRight = True
        End If
        If AllignRight = False Then
            pctRight.Image = My.Resources.toolboxRight
        Else
            pctRight.Image = My.Resources.toolboxRightOver
        End If
        If AllignCenter = False Then
            pctCenter.Image = My.Resources.toolboxCenter
        Else
            pctCenter.Image = My.Resources.toolboxCenterOver
        End If
        If AllignLeft = False Then
            pctLeft.Image = My.Resources.toolboxLeft
        Else
            pctLeft.Image = My.Resources.toolboxLeftOver
        End If
    End Sub

    Private Sub TextAlignChanger_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GetAllignment()
    End Sub
End Class
