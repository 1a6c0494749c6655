Public Class frmCreateBSOD

    ''' <summary>
    ''' Returns to the main window whenever this one closes, including through the title bar.
    ''' </summary>
    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        frmMain.Visible = True
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' frmBSOD shows the text with the cursor hidden until Enter brings this form back.
    ''' </summary>
    Private Sub btnCreateBSOD_Click(sender As Object, e As EventArgs) Handles btnCreateBSOD.Click
        frmBSOD.lblError.Text = txtError.Text
        Cursor.Hide()
        frmBSOD.Visible = True
        Me.Visible = False
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        frmMain.Visible = True
        Me.Visible = False
    End Sub

End Class
