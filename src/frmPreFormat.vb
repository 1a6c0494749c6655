''' <summary>
''' Lists every ready fixed and removable drive with a size label, then passes the chosen settings
''' to frmFormat and shows it in place of this form. Both cboDrive and cboCapacity get one item per
''' listed drive, in the same order, so a drive's index also finds its capacity, and
''' cboDrive_SelectedIndexChanged keeps the two in step. Closing the window or pressing Close hides
''' this form and shows frmMain.
''' </summary>
Public Class frmPreFormat

    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        frmMain.Visible = True
        Me.Visible = False
    End Sub

    Private Sub frmPreFormat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim disk As IO.DriveInfo
        Dim capacity
        Dim drives As IO.DriveInfo() = IO.DriveInfo.GetDrives()

        For Each disk In drives
            ' IsReady is tested because a drive that isn't ready can't report its label or size.
            If disk.DriveType = IO.DriveType.Fixed And disk.IsReady = True Then
                If disk.VolumeLabel = "" Then
                    cboDrive.Items.Add("Local Disk (" & disk.Name & ")")
                Else
                    cboDrive.Items.Add(disk.VolumeLabel & " (" & disk.Name & ")")
                End If

                ' The thresholds are 1024^4 and 1024^3 bytes, and FormatNumber returns text that
                ' the subtraction below turns back into a number before the unit is appended.
                If disk.TotalSize >= 1099511627776 Then
                    capacity = FormatNumber(disk.TotalSize / 1024 / 1024 / 1024 / 1024, 2)
                    ' Terabytes keep two decimals, so 0.01 is taken off, and exactly 2 TiB formats
                    ' as "2.00" and is listed as "1.99TB".
                    cboCapacity.Items.Add(capacity - 0.01 & "TB")
                ElseIf disk.TotalSize >= 1073741824 And disk.TotalSize < 1099511627776 Then
                    capacity = FormatNumber(disk.TotalSize / 1024 / 1024 / 1024, 0)
                    ' A 500 GiB disk divides to 500 and is listed as "499GB".
                    cboCapacity.Items.Add(capacity - 1 & "GB")
                ElseIf disk.TotalSize < 1073741824 Then
                    capacity = FormatNumber(disk.TotalSize / 1024 / 1024, 0)
                    cboCapacity.Items.Add(capacity - 1 & "MB")
                End If
            End If

            ' Removable drives are listed like fixed ones, with "Removable Disk" as the default
            ' name.
            If disk.DriveType = IO.DriveType.Removable And disk.IsReady = True Then
                If disk.VolumeLabel = "" Then
                    cboDrive.Items.Add("Removable Disk (" & disk.Name & ")")
                Else
                    cboDrive.Items.Add(disk.VolumeLabel & " (" & disk.Name & ")")
                End If

                If disk.TotalSize >= 1099511627776 Then
                    capacity = FormatNumber(disk.TotalSize / 1024 / 1024 / 1024 / 1024, 2)
                    cboCapacity.Items.Add(capacity - 0.01 & "TB")
                ElseIf disk.TotalSize >= 1073741824 And disk.TotalSize < 1099511627776 Then
                    capacity = FormatNumber(disk.TotalSize / 1024 / 1024 / 1024, 0)
                    cboCapacity.Items.Add(capacity - 1 & "GB")
                ElseIf disk.TotalSize < 1073741824 Then
                    capacity = FormatNumber(disk.TotalSize / 1024 / 1024, 0)
                    cboCapacity.Items.Add(capacity - 1 & "MB")
                End If
            End If
        Next

        ' Moving cboDrive to index 0 raises SelectedIndexChanged, which also sets cboCapacity to
        ' index 0.
        cboDrive.SelectedIndex = 0
        cboCapacity.SelectedIndex = 0
        cboFileSystem.SelectedIndex = 0
        cboAllocation.SelectedIndex = 0

    End Sub

    Private Sub cboDrive_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDrive.SelectedIndexChanged
        cboCapacity.SelectedIndex = cboDrive.SelectedIndex
    End Sub

    Private Sub btnCreateFormat_Click(sender As Object, e As EventArgs) Handles btnCreateFormat.Click
        frmFormat.Text = "Formatting " & cboDrive.SelectedItem
        ' frmFormat's boxes are given the chosen values, and index 0 below selects the first item
        ' added.
        frmFormat.cboCapacity.Items.Add(cboCapacity.SelectedItem)
        frmFormat.cboFileSystem.Items.Add(cboFileSystem.SelectedItem)
        frmFormat.cboAllocation.Items.Add(cboAllocation.SelectedItem)
        frmFormat.txtVolumeLabel.Text = txtVolumeLabel.Text

        frmFormat.cboCapacity.SelectedIndex = 0
        frmFormat.cboFileSystem.SelectedIndex = 0
        frmFormat.cboAllocation.SelectedIndex = 0

        ' Text that is empty or not all digits leaves the bar at 0, and MaxLength 2 keeps it to two digits.
        Dim progressMade As Integer
        Integer.TryParse(txtProgressMade.Text, Globalization.NumberStyles.None, Nothing, progressMade)
        frmFormat.progBar.Value = progressMade
        frmFormat.Visible = True
        Me.Visible = False

    End Sub

    ''' <summary>
    ''' This has the same effect as closing the window: frmMain comes back and this form is hidden.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        frmMain.Visible = True
        Me.Visible = False
    End Sub

End Class
