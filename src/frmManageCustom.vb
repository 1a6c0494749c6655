Imports System.IO

Public Class frmManageCustom
    'Loads the form.
    Private Sub frmManageCustom_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If File.Exists(Application.StartupPath & "\CustomIcons.ini") Then
                Using myreader As New System.IO.StreamReader(Application.StartupPath & "\CustomIcons.ini")
                    Do Until myreader.EndOfStream
                        ' Each line becomes one entry in file order, so a line's position is its
                        ' icon index.
                        cboCustomIcon.Items.Add(myreader.ReadLine)
                    Loop
                End Using
                ' An empty file leaves no items, so setting index 0 throws and the message below
                ' is shown.
                cboCustomIcon.SelectedIndex = 0
            Else
                MsgBox(Application.StartupPath & "\CustomIcons.ini" & _
                       vbCrLf & "File not found.", MsgBoxStyle.Exclamation, "Error")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub
    'Allows the user to open a custom .png, .jpg, or .gif file.
    Private Sub btnLoadCustom_Click(sender As Object, e As EventArgs) Handles btnLoadCustom.Click
        If OFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtCustomPath.Text = OFD.FileName
            picPreview.ImageLocation = txtCustomPath.Text
        End If
    End Sub
    'Allows the user to add a custom icon to the list.
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim path As String
        path = txtCustomPath.Text
        If path = "" Then
            MsgBox("Please load a file.", MsgBoxStyle.Information, "Error")
            Return
        End If
        ' The text box is editable, so whatever it holds is added, and the same path can be added
        ' twice.
        cboCustomIcon.Items.Add(path)
    End Sub
    'Deletes the selected custom icon from the list.
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim index
        index = cboCustomIcon.SelectedIndex
        ' An index of -1 means nothing is selected.
        If index < 0 Then Return
        ' Entries 0 through 28 are the built-in icons, matched by position to frmMain.iconList, so
        ' only entries from index 29 onward can be removed.
        If index >= 0 And index <= 28 Then
            MsgBox("You cannot delete this.", MsgBoxStyle.Information, "Error")
            Return
        Else
            cboCustomIcon.Items.RemoveAt(index)
            picPreview.Image = Nothing
        End If
    End Sub
    'Checks to see which index is selected. If the index is 28 or below, then it selects the icon
    'from the iconList. If it is above 28, it will use the path provided by the custom .ini.
    Private Sub cboCustomIcon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCustomIcon.SelectedIndexChanged
        Try
            Dim index As Integer
            Dim path As String
            index = cboCustomIcon.SelectedIndex
            path = cboCustomIcon.Text
            ' Positions 0 to 28 take the image from frmMain.iconList by index. Later entries hold
            ' a file path, which is read from the item's text. An index of -1 means nothing is selected.
            If index >= 0 And index <= 28 Then
                picPreview.Image = frmMain.iconList.Images(index)
            ElseIf index > 28 Then
                picPreview.ImageLocation = path
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    'When the form is closing, this saves the list to the custom .ini file & then hides the form.
    Private Sub frmManageCustom_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SaveINI()
        Me.Visible = False
    End Sub
    'Saves the custom icons to a custom .ini file. Also, the parent form will refresh this list as well.
    Private Sub SaveINI()
        ' Passing False overwrites the file, so it always mirrors this list, one item per line in
        ' the same order, and the positions stay aligned with the icon list.
        Using writer As New System.IO.StreamWriter(Application.StartupPath & "\CustomIcons.ini", False)
            For Each line In cboCustomIcon.Items
                writer.WriteLine(line)
            Next
        End Using

        ' The main list is cleared first so reloading doesn't duplicate entries. It is rebuilt
        ' from the file just written.
        frmMain.cboCustomIcon.Items.Clear()

        Try
            If File.Exists(Application.StartupPath & "\CustomIcons.ini") Then
                Using myreader As New System.IO.StreamReader(Application.StartupPath & "\CustomIcons.ini")
                    Do Until myreader.EndOfStream
                        frmMain.cboCustomIcon.Items.Add(myreader.ReadLine)
                    Loop
                End Using
                frmMain.cboCustomIcon.SelectedIndex = 0
            Else
                frmMain.statusStripError.Text = Application.StartupPath & "\CustomIcons.ini" & " - file not found."
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub
    'In case the user wants to restart everything from scratch, this resets the list to the default icons,
    'which overwrites the INI file when the form is closed.
    Private Sub btnRecreateINI_Click(sender As Object, e As EventArgs) Handles btnRecreateINI.Click
        If MsgBox("Are you sure you want to recreate " & Application.StartupPath & "\CustomIcons.ini?" & _
                  vbCrLf & vbCrLf & "Doing so will overwrite any and all changes you have made to it.", _
                  MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim iconNames As String = "Blank,Hard Drive,Webcam,Bookmark/Favourite,Printer,Folder,Envelope,Important,Help,Warning,Error,Low Battery,Locked,Unlocked,3D Glasses,Acorn,Guitar,Administrator,Alarm Bell,American Express Card,Android Logo,AOL Messenger,Applejack,Doctor/Nurse Haywick,Fluttershy,Pinkie Pie,Rainbow Dash,Rarity,Twilight Sparkle"
            ' This drops every custom path. The file changes only when the form closes and SaveINI
            ' runs.
            cboCustomIcon.Items.Clear()
            ' Names are split on commas, so no name can contain one.
            For Each iconName In Split(iconNames, ",")
                cboCustomIcon.Items.Add(iconName)
            Next
        End If
    End Sub
End Class
