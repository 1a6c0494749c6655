''' <summary>
''' Whichever way the dialog is dismissed, it hides itself and empties its allocation, capacity and
''' file-system lists and its volume label.
''' </summary>
Public Class frmFormat

    ''' <summary>
    ''' Closing returns to frmMain, but Cancel returns to frmPreFormat.
    ''' </summary>
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        frmMain.Visible = True
        Me.Visible = False
        ' Emptying these controls keeps this use's entries from still being there when the form is
        ' shown again.
        cboAllocation.Items.Clear()
        cboCapacity.Items.Clear()
        cboFileSystem.Items.Clear()
        txtVolumeLabel.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        frmPreFormat.Visible = True
        Me.Visible = False
        ' This repeats the reset in Form_FormClosing, so any change there needs the same change
        ' here.
        cboAllocation.Items.Clear()
        cboCapacity.Items.Clear()
        cboFileSystem.Items.Clear()
        txtVolumeLabel.Text = ""
    End Sub
End Class
