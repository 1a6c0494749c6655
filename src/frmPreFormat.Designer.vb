<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreFormat
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreFormat))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDrive = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboCapacity = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboFileSystem = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtVolumeLabel = New System.Windows.Forms.TextBox()
        Me.btnCreateFormat = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboAllocation = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtProgressMade = New System.Windows.Forms.TextBox()
        Me.ttHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select a Drive:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboDrive
        '
        Me.cboDrive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrive.FormattingEnabled = True
        Me.cboDrive.Location = New System.Drawing.Point(120, 8)
        Me.cboDrive.Name = "cboDrive"
        Me.cboDrive.Size = New System.Drawing.Size(152, 21)
        Me.cboDrive.TabIndex = 1
        Me.ttHelp.SetToolTip(Me.cboDrive, resources.GetString("cboDrive.ToolTip"))
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Drive Capacity (GB):"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboCapacity
        '
        Me.cboCapacity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCapacity.Enabled = False
        Me.cboCapacity.FormattingEnabled = True
        Me.cboCapacity.Location = New System.Drawing.Point(120, 40)
        Me.cboCapacity.Name = "cboCapacity"
        Me.cboCapacity.Size = New System.Drawing.Size(152, 21)
        Me.cboCapacity.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 21)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "File System:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboFileSystem
        '
        Me.cboFileSystem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFileSystem.FormattingEnabled = True
        Me.cboFileSystem.Items.AddRange(New Object() {"NTFS", "FAT32", "FAT"})
        Me.cboFileSystem.Location = New System.Drawing.Point(120, 72)
        Me.cboFileSystem.Name = "cboFileSystem"
        Me.cboFileSystem.Size = New System.Drawing.Size(152, 21)
        Me.cboFileSystem.TabIndex = 3
        Me.ttHelp.SetToolTip(Me.cboFileSystem, "Select the appropriate file system.")
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 21)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Volume Label:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVolumeLabel
        '
        Me.txtVolumeLabel.Location = New System.Drawing.Point(120, 136)
        Me.txtVolumeLabel.MaxLength = 64
        Me.txtVolumeLabel.Name = "txtVolumeLabel"
        Me.txtVolumeLabel.Size = New System.Drawing.Size(152, 20)
        Me.txtVolumeLabel.TabIndex = 5
        Me.ttHelp.SetToolTip(Me.txtVolumeLabel, "Defines the new name of the 'formatted' drive.")
        '
        'btnCreateFormat
        '
        Me.btnCreateFormat.Location = New System.Drawing.Point(8, 200)
        Me.btnCreateFormat.Name = "btnCreateFormat"
        Me.btnCreateFormat.Size = New System.Drawing.Size(128, 32)
        Me.btnCreateFormat.TabIndex = 7
        Me.btnCreateFormat.Text = "Create"
        Me.ttHelp.SetToolTip(Me.btnCreateFormat, "Create the Format dialog using these settings.")
        Me.btnCreateFormat.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(144, 200)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(128, 32)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close Window"
        Me.ttHelp.SetToolTip(Me.btnClose, "Return to the Main Screen.")
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 21)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Allocation Unit Size:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboAllocation
        '
        Me.cboAllocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAllocation.FormattingEnabled = True
        Me.cboAllocation.Items.AddRange(New Object() {"Default allocation size", "512 bytes", "1024 bytes", "2048 bytes", "4096 bytes", "8192 bytes", "16 kilobytes", "32 kilobytes", "64 kilobytes"})
        Me.cboAllocation.Location = New System.Drawing.Point(120, 104)
        Me.cboAllocation.Name = "cboAllocation"
        Me.cboAllocation.Size = New System.Drawing.Size(152, 21)
        Me.cboAllocation.TabIndex = 4
        Me.ttHelp.SetToolTip(Me.cboAllocation, "Select the allocation unit size.")
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 21)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Progress Made:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProgressMade
        '
        Me.txtProgressMade.Location = New System.Drawing.Point(120, 168)
        Me.txtProgressMade.MaxLength = 2
        Me.txtProgressMade.Name = "txtProgressMade"
        Me.txtProgressMade.Size = New System.Drawing.Size(152, 20)
        Me.txtProgressMade.TabIndex = 6
        Me.ttHelp.SetToolTip(Me.txtProgressMade, "Sets how far along the progress bar is." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This value can be anything between 1 and 99.")
        '
        'frmPreFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(281, 241)
        Me.Controls.Add(Me.txtProgressMade)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboAllocation)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCreateFormat)
        Me.Controls.Add(Me.txtVolumeLabel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboFileSystem)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboCapacity)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboDrive)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPreFormat"
        Me.ShowIcon = False
        Me.Text = "Create Format Dialog"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDrive As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCapacity As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboFileSystem As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtVolumeLabel As System.Windows.Forms.TextBox
    Friend WithEvents btnCreateFormat As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboAllocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtProgressMade As System.Windows.Forms.TextBox
    Friend WithEvents ttHelp As System.Windows.Forms.ToolTip
End Class
