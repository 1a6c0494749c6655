Public Class frmMain

    'Loads the icon list from the custom .ini file, the way frmManageCustom.SaveINI refreshes it.
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If IO.File.Exists(Application.StartupPath & "\CustomIcons.ini") Then
                cboCustomIcon.Items.AddRange(IO.File.ReadAllLines(Application.StartupPath & "\CustomIcons.ini"))
                cboCustomIcon.SelectedIndex = 0
            Else
                statusStripError.Text = Application.StartupPath & "\CustomIcons.ini" & " - file not found."
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    'Fills frmMsgBox with the title, message, button captions and icon, then shows it in place of this form.
    Private Sub btnCreateMsgBox_Click(sender As Object, e As EventArgs) Handles btnCreateMsgBox.Click
        Dim index As Integer = cboCustomIcon.SelectedIndex
        frmMsgBox.Text = txtTitle.Text
        frmMsgBox.lblMessage.Text = txtMessage.Text
        frmMsgBox.btnCustomLeft.Text = txtButtonLeft.Text
        frmMsgBox.btnCustomCentre.Text = txtButtonCentre.Text
        frmMsgBox.btnCustomRight.Text = txtButtonRight.Text
        ' As in frmManageCustom, positions 0 to 28 are the built-in icons and later entries hold a file path.
        If index >= 0 And index <= 28 Then
            frmMsgBox.picIcon.Image = iconList.Images(index)
        ElseIf index > 28 Then
            frmMsgBox.picIcon.ImageLocation = cboCustomIcon.Text
        End If
        frmMsgBox.Visible = True
        Me.Visible = False
    End Sub

    'frmPreFormat and frmCreateBSOD bring this form back when they close.
    Private Sub btnCreateFormat_Click(sender As Object, e As EventArgs) Handles btnCreateFormat.Click
        frmPreFormat.Visible = True
        Me.Visible = False
    End Sub

    Private Sub btnCreateBSOD_Click(sender As Object, e As EventArgs) Handles btnCreateBSOD.Click
        frmCreateBSOD.Visible = True
        Me.Visible = False
    End Sub

    'frmManageCustom doesn't bring this form back, so it stays visible underneath.
    Private Sub btnManageCustom_Click(sender As Object, e As EventArgs) Handles btnManageCustom.Click
        frmManageCustom.Show(Me)
    End Sub
End Class
