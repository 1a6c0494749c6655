''' <summary>
''' Clears the message label, all three button captions and the icon, hides this dialog and shows
''' frmMain again. The three buttons and closing the window all do this same reset.
''' </summary>
Public Class frmMsgBox


    ''' <summary>
    ''' All three buttons end the dialog identically, so nothing here records which one was pressed.
    ''' </summary>
    Private Sub btnCustomLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomLeft.Click
        lblMessage.Text = ""
        btnCustomLeft.Text = ""
        btnCustomCentre.Text = ""
        btnCustomRight.Text = ""
        picIcon.Image = Nothing
        ' Hiding happens after the clearing, so the dialog is blank the next time it becomes
        ' visible.
        Me.Visible = False
        frmMain.Visible = True
    End Sub

    Private Sub btnCustomCentre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomCentre.Click
        lblMessage.Text = ""
        btnCustomLeft.Text = ""
        btnCustomCentre.Text = ""
        btnCustomRight.Text = ""
        picIcon.Image = Nothing
        Me.Visible = False
        frmMain.Visible = True
    End Sub

    Private Sub btnCustomRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomRight.Click
        lblMessage.Text = ""
        btnCustomLeft.Text = ""
        btnCustomCentre.Text = ""
        btnCustomRight.Text = ""
        picIcon.Image = Nothing
        Me.Visible = False
        frmMain.Visible = True
    End Sub

    ''' <summary>
    ''' e.Cancel is left unset, so the close still goes ahead after the reset.
    ''' </summary>
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        lblMessage.Text = ""
        btnCustomLeft.Text = ""
        btnCustomCentre.Text = ""
        btnCustomRight.Text = ""
        picIcon.Image = Nothing
        Me.Visible = False
        frmMain.Visible = True
    End Sub
End Class
