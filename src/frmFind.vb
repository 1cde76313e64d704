Public Class frmFind
    Public Find As Boolean = True
    ''' <summary>
    ''' Search start position, shared by Find Next and Replace Next.
    ''' </summary>
    Private SearchStart As Integer = 0

    Private Sub frmFind_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        main.VTxt.Box.HideSelection = False
    End Sub

    Private Sub frmFind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Find = True Then
            btnFind.Enabled = True
            btnReplace.Enabled = False
            btnReplaceAll.Enabled = False
            TFindTab.SelectedIndex = 0
            Me.AcceptButton = btnFind  'Default Button = Find
            txtFind.Select()
        Else
            btnFind.Enabled = False
            btnReplace.Enabled = True
            btnReplaceAll.Enabled = True
            TFindTab.SelectedIndex = 1
            Me.AcceptButton = btnReplace 'Default Button = Replace
            txtFindReplace.Select()
        End If

        main.VTxt.Box.HideSelection = False

    End Sub

    Public Sub FindText(ByVal text As String)
        With main.VTxt.Box
            ' This pre-check ignores case even when Case sensitive is ticked, so a case-only match
            ' still reaches Find. If the text is absent entirely, nothing runs and SearchStart is
            ' kept.
            If .Text.ToLower.Contains(text.ToLower) Then

                .Select(0, 0)
                Dim Found As Integer

                If chboxCase.Checked Then

                    Found = .Find(text, SearchStart, RichTextBoxFinds.MatchCase)
                    If Found <> -1 Then
                        ' Mono's Find does not select the match as Windows' does, so it is
                        ' selected here. The next search starts just past this match, e.g. a
                        ' match at 10 of length 3 gives 13.
                        .Select(Found, text.Length)
                        SearchStart = .SelectionStart + .SelectionLength
                    Else
                        ' No further match, so the next click wraps to the start.
                        SearchStart = 0
                        .Select(0, 0)
                    End If

                Else

                    Found = .Find(text, SearchStart, RichTextBoxFinds.None)
                    If Found <> -1 Then
                        .Select(Found, text.Length)
                        SearchStart = .SelectionStart + .SelectionLength
                    Else
                        SearchStart = 0
                        .Select(0, 0)
                    End If

                End If

            End If

        End With
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        FindText(txtFind.Text)
    End Sub

    Private Sub btnReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplace.Click
        Call FindText(txtFindReplace.Text)

        ' Case counts in this comparison only when Match case is ticked, as in the search.
        If String.Compare(main.VTxt.Box.SelectedText, txtFindReplace.Text, Not chboxCase.Checked) = 0 Then
            ' The next search goes on right after the text put in here.
            SearchStart = main.VTxt.Box.SelectionStart + txtReplace.Text.Length
            main.VTxt.Box.SelectedText = txtReplace.Text
        End If

    End Sub

    Private Sub btnReplaceAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReplaceAll.Click
        On Error Resume Next

        With main.VTxt.Box

            .Select(0, 0)
            ' An empty search string replaces nothing. Case counts only when Match case is ticked.
            If txtFindReplace.Text.Length > 0 Then
                .Text = Replace(.Text, txtFindReplace.Text, txtReplace.Text, Compare:=If(chboxCase.Checked, CompareMethod.Binary, CompareMethod.Text))
            End If

        End With
    End Sub

    Private Sub TFindTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TFindTab.SelectedIndexChanged

        If TFindTab.SelectedIndex = 0 Then
            btnFind.Enabled = True
            btnReplace.Enabled = False
            btnReplaceAll.Enabled = False
            Find = True
        Else
            btnFind.Enabled = False
            btnReplace.Enabled = True
            btnReplaceAll.Enabled = True
            Find = False
        End If

    End Sub

End Class
