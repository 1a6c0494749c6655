<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormat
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboCapacity = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboFileSystem = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboAllocation = New System.Windows.Forms.ComboBox()
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtVolumeLabel = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkCreateStartup = New System.Windows.Forms.CheckBox()
        Me.chkQuickFormat = New System.Windows.Forms.CheckBox()
        Me.progBar = New System.Windows.Forms.ProgressBar()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.ttHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Capacity:"
        '
        'cboCapacity
        '
        Me.cboCapacity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCapacity.Enabled = False
        Me.cboCapacity.FormattingEnabled = True
        Me.cboCapacity.Location = New System.Drawing.Point(8, 24)
        Me.cboCapacity.Name = "cboCapacity"
        Me.cboCapacity.Size = New System.Drawing.Size(232, 21)
        Me.cboCapacity.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "File system"
        '
        'cboFileSystem
        '
        Me.cboFileSystem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFileSystem.Enabled = False
        Me.cboFileSystem.FormattingEnabled = True
        Me.cboFileSystem.Location = New System.Drawing.Point(8, 72)
        Me.cboFileSystem.Name = "cboFileSystem"
        Me.cboFileSystem.Size = New System.Drawing.Size(232, 21)
        Me.cboFileSystem.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Allocation unit size"
        '
        'cboAllocation
        '
        Me.cboAllocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAllocation.Enabled = False
        Me.cboAllocation.FormattingEnabled = True
        Me.cboAllocation.Location = New System.Drawing.Point(8, 120)
        Me.cboAllocation.Name = "cboAllocation"
        Me.cboAllocation.Size = New System.Drawing.Size(232, 21)
        Me.cboAllocation.TabIndex = 5
        '
        'btnRestore
        '
        Me.btnRestore.Enabled = False
        Me.btnRestore.Location = New System.Drawing.Point(8, 160)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(128, 24)
        Me.btnRestore.TabIndex = 6
        Me.btnRestore.Text = "Restore device defaults"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Volume label"
        '
        'txtVolumeLabel
        '
        Me.txtVolumeLabel.Enabled = False
        Me.txtVolumeLabel.Location = New System.Drawing.Point(8, 216)
        Me.txtVolumeLabel.Name = "txtVolumeLabel"
        Me.txtVolumeLabel.Size = New System.Drawing.Size(232, 20)
        Me.txtVolumeLabel.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkCreateStartup)
        Me.GroupBox1.Controls.Add(Me.chkQuickFormat)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 248)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 72)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Format options"
        '
        'chkCreateStartup
        '
        Me.chkCreateStartup.AutoSize = True
        Me.chkCreateStartup.Enabled = False
        Me.chkCreateStartup.Location = New System.Drawing.Point(8, 48)
        Me.chkCreateStartup.Name = "chkCreateStartup"
        Me.chkCreateStartup.Size = New System.Drawing.Size(174, 17)
        Me.chkCreateStartup.TabIndex = 1
        Me.chkCreateStartup.Text = "Create an MS-DOS startup disk"
        Me.chkCreateStartup.UseVisualStyleBackColor = True
        '
        'chkQuickFormat
        '
        Me.chkQuickFormat.AutoSize = True
        Me.chkQuickFormat.Enabled = False
        Me.chkQuickFormat.Location = New System.Drawing.Point(8, 24)
        Me.chkQuickFormat.Name = "chkQuickFormat"
        Me.chkQuickFormat.Size = New System.Drawing.Size(89, 17)
        Me.chkQuickFormat.TabIndex = 0
        Me.chkQuickFormat.Text = "Quick Format"
        Me.chkQuickFormat.UseVisualStyleBackColor = True
        '
        'progBar
        '
        Me.progBar.Location = New System.Drawing.Point(8, 336)
        Me.progBar.Name = "progBar"
        Me.progBar.Size = New System.Drawing.Size(232, 16)
        Me.progBar.TabIndex = 10
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(168, 376)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 24)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.ttHelp.SetToolTip(Me.btnCancel, "Cancels the format operation.")
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Enabled = False
        Me.btnStart.Location = New System.Drawing.Point(80, 376)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(80, 24)
        Me.btnStart.TabIndex = 12
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'frmFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(251, 425)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.progBar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtVolumeLabel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.cboAllocation)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboFileSystem)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboCapacity)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFormat"
        Me.ShowIcon = False
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboCapacity As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboFileSystem As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboAllocation As System.Windows.Forms.ComboBox
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtVolumeLabel As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkCreateStartup As System.Windows.Forms.CheckBox
    Friend WithEvents chkQuickFormat As System.Windows.Forms.CheckBox
    Friend WithEvents progBar As System.Windows.Forms.ProgressBar
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents ttHelp As System.Windows.Forms.ToolTip
End Class
