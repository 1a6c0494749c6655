''' <summary>
''' Pressing Enter hides this form, shows the cursor again and brings back frmCreateBSOD.
''' </summary>
Public Class frmBSOD

    Sub frmBSOD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            Me.Visible = False
            Cursor.Show()
            frmCreateBSOD.Visible = True
        End If
    End Sub

End Class
