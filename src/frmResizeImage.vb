''' <summary>
''' Lets the user choose new pixel dimensions for the image shown in frmInsert.pctImage, then
''' replaces that image with a scaled copy. The caller sets ImgWidth and ImgHeight before showing
''' the form. On load these become a width-to-height ratio, and both boxes are filled. While the
''' constrain box is checked, editing one box recomputes the other from that ratio, and the two
''' change flags keep the handlers from feeding back into each other. OK builds the resized bitmap,
''' chooses a display mode and closes the form.
''' </summary>
Public Class frmResizeImage

    ''' <summary>
    ''' Set by the caller before the form loads; a zero width or height makes the load handler close
    ''' the form at once.
    ''' </summary>
    Public ImgWidth As Integer
    Public ImgHeight As Integer

    ''' <summary>
    ''' Width divided by height, for example 800 by 600 gives about 1.333; one box is derived from
    ''' the other through it.
    ''' </summary>
    Private ImgProportion As Double
    ''' <summary>
    ''' The width handler clears this while it runs, so the height change it causes does not write
    ''' back into the width box, and sets it again at the end; WidthChange does the same for the
    ''' height handler.
    ''' </summary>
    Private HeightChange As Boolean
    Private WidthChange As Boolean

    Private Sub frmResizeImage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' Nothing as an Integer is zero, so this checks that both sizes are non-zero.
        If ImgWidth <> Nothing And ImgHeight <> Nothing Then
            Call GetProportions()

            txtWidth.Text = ImgWidth
            ' Setting the height runs the height handler with HeightChange already true, so with
            ' the box checked the width is recomputed once from the height.
            txtHeight.Text = ImgHeight
        Else
            Me.Close()
        End If
    End Sub

    'Get the proportions of the original image
    Private Sub GetProportions()
        On Error Resume Next

        If ImgWidth <> Nothing And ImgHeight <> Nothing Then
            ImgProportion = ImgWidth / ImgHeight
        Else
            ImgProportion = Nothing
        End If
    End Sub

    Private Sub txtWidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWidth.TextChanged
        On Error Resume Next

        HeightChange = False

        If WidthChange = True Then
            If IsNumeric(txtWidth.Text) = True Then
                If txtWidth.Text > 0 Then
                    ' The height is the width over the ratio, rounded by CInt: for an 800 by 600
                    ' original, typing 400 gives 400 / 1.333 = 300.
                    If cboxConstProp.Checked = True Then txtHeight.Text = CInt(txtWidth.Text / ImgProportion)
                    btnOK.Enabled = True
                Else
                    ' For zero or a negative value the other box is emptied, and its handler skips
                    ' its work because HeightChange is false here.
                    txtHeight.Text = ""
                    btnOK.Enabled = False
                End If
            Else
                btnOK.Enabled = False
            End If
        End If

        HeightChange = True
    End Sub

    Private Sub txtHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeight.TextChanged
        On Error Resume Next

        WidthChange = False

        If HeightChange = True Then
            If IsNumeric(txtHeight.Text) = True Then
                If txtHeight.Text > 0 Then
                    ' The width is the height times the ratio; for 800 by 600, typing 300 gives
                    ' 400.
                    If cboxConstProp.Checked = True Then txtWidth.Text = CInt(txtHeight.Text * ImgProportion)
                    btnOK.Enabled = True
                Else
                    txtWidth.Text = ""
                    btnOK.Enabled = False
                End If
            Else
                btnOK.Enabled = False
            End If
        End If

        WidthChange = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        On Error Resume Next

        Dim NewImage As Bitmap
        ' The box texts are converted to integers implicitly here.
        Dim NewImgSize As New Size(txtWidth.Text, txtHeight.Text)
        Dim ImgSource As System.Drawing.Image = frmInsert.pctImage.Image

        'Resize the Image
        NewImage = New Bitmap(ImgSource, NewImgSize)
        ' A size too large for a bitmap fails here: the picture and the dialog stay.
        If NewImage Is Nothing Then MsgBox(Err.Description, vbExclamation) : Exit Sub
        ' A copy that fits inside the picture box is shown at its own size and centred; a larger
        ' one is scaled down to fit, keeping its ratio.
        If NewImage.Height <= frmInsert.pctImage.Height And NewImage.Width <= frmInsert.pctImage.Width Then
            'If the New Width and New Height are smaller then the actual picturebox size
            'Center the image in the picturebox
            frmInsert.pctImage.SizeMode = PictureBoxSizeMode.CenterImage
        Else
            frmInsert.pctImage.SizeMode = PictureBoxSizeMode.Zoom
        End If
        'Load the new image in the picturebox
        frmInsert.pctImage.Image = NewImage
        ' The old image is disposed only after the picture box holds the new one.
        ImgSource.Dispose()

        Me.Close()
    End Sub
End Class
