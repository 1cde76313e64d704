''' <summary>
''' A composite button built from a label, a picture box and the control's own surface. Clicks on
''' any of the three raise ClickVButton and mouse movement raises MoveVButton, always with the
''' control itself as sender, so handlers see one button. Hovering shows the fileSelector resource
''' as background, and it is cleared on leaving any surface. Each property setter stores the value
''' in a field and pushes it to the matching child control at once.
''' </summary>
Public Class vbutton

    ''' <summary>
    ''' These fields hold only values set through the properties. Until then they are Nothing or an
    ''' empty Color, so the getters do not report designer defaults on the child controls.
    ''' </summary>
    Dim TxtFont As Font
    Dim TxtColor As Color
    Dim ButtonText As String
    Dim logo As Image

    Event ClickVButton(ByVal Sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Raised on every mouse move over any surface, not once per entry, so handlers may run many
    ''' times during one hover.
    ''' </summary>
    Event MoveVButton(ByVal Sender As Object, ByVal e As EventArgs)

    Property TextV() As String
        Get
            Return ButtonText
        End Get
        Set(ByVal value As String)
            ButtonText = value
            lbl_main.Text = ButtonText
        End Set
    End Property

    Property ImageLogo() As Image
        Get
            Return logo
        End Get
        Set(ByVal value As Image)
            logo = value
            pctLogo.Image = logo
        End Set
    End Property

    Property TextColor() As Color
        Get
            Return TxtColor
        End Get
        Set(ByVal value As Color)
            TxtColor = value
            lbl_main.ForeColor = TxtColor
        End Set
    End Property

    Property TextFont() As Font
        Get
            Return TxtFont
        End Get
        Set(ByVal value As Font)
            TxtFont = value
            lbl_main.Font = TxtFont

        End Set
    End Property

    Private Sub lbl_main_MouseClick(sender As Object, e As MouseEventArgs) Handles lbl_main.MouseClick
        RaiseEvent ClickVButton(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Moving from the label onto the control's own area fires this leave first, then
    ''' vbutton_MouseMove sets the background again, so the highlight stays while the pointer
    ''' remains inside.
    ''' </summary>
    Private Sub lbl_main_MouseLeave(sender As Object, e As EventArgs) Handles lbl_main.MouseLeave
        Me.BackgroundImage = Nothing
    End Sub

    Private Sub lbl_main_MouseMove(sender As Object, e As MouseEventArgs) Handles lbl_main.MouseMove
        Me.BackgroundImage = My.Resources.fileSelector
        RaiseEvent MoveVButton(Me, New EventArgs)
    End Sub

    Private Sub pctLogo_MouseClick(sender As Object, e As MouseEventArgs) Handles pctLogo.MouseClick
        RaiseEvent ClickVButton(Me, New EventArgs)
    End Sub

    Private Sub pctLogo_MouseLeave(sender As Object, e As EventArgs) Handles pctLogo.MouseLeave
        Me.BackgroundImage = Nothing
    End Sub

    Private Sub pctLogo_MouseMove(sender As Object, e As MouseEventArgs) Handles pctLogo.MouseMove
        Me.BackgroundImage = My.Resources.fileSelector
        RaiseEvent MoveVButton(Me, New EventArgs)
    End Sub

    Private Sub vbutton_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        RaiseEvent ClickVButton(Me, New EventArgs)
    End Sub

    Private Sub vbutton_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Me.BackgroundImage = Nothing
    End Sub

    Private Sub vbutton_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Me.BackgroundImage = My.Resources.fileSelector
        RaiseEvent MoveVButton(Me, New EventArgs)
    End Sub
End Class
