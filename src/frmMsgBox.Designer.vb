<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMsgBox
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
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btnCustomLeft = New System.Windows.Forms.Button()
        Me.btnCustomCentre = New System.Windows.Forms.Button()
        Me.btnCustomRight = New System.Windows.Forms.Button()
        Me.picIcon = New System.Windows.Forms.PictureBox()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(64, 8)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(280, 96)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "Message Here"
        '
        'btnCustomLeft
        '
        Me.btnCustomLeft.Location = New System.Drawing.Point(64, 112)
        Me.btnCustomLeft.Name = "btnCustomLeft"
        Me.btnCustomLeft.Size = New System.Drawing.Size(88, 24)
        Me.btnCustomLeft.TabIndex = 4
        Me.btnCustomLeft.UseVisualStyleBackColor = True
        '
        'btnCustomCentre
        '
        Me.btnCustomCentre.Location = New System.Drawing.Point(160, 112)
        Me.btnCustomCentre.Name = "btnCustomCentre"
        Me.btnCustomCentre.Size = New System.Drawing.Size(88, 24)
        Me.btnCustomCentre.TabIndex = 5
        Me.btnCustomCentre.UseVisualStyleBackColor = True
        '
        'btnCustomRight
        '
        Me.btnCustomRight.Location = New System.Drawing.Point(256, 112)
        Me.btnCustomRight.Name = "btnCustomRight"
        Me.btnCustomRight.Size = New System.Drawing.Size(88, 24)
        Me.btnCustomRight.TabIndex = 6
        Me.btnCustomRight.UseVisualStyleBackColor = True
        '
        'picIcon
        '
        Me.picIcon.Location = New System.Drawing.Point(8, 8)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(48, 48)
        Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIcon.TabIndex = 0
        Me.picIcon.TabStop = False
        '
        'frmMsgBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(351, 144)
        Me.Controls.Add(Me.btnCustomRight)
        Me.Controls.Add(Me.btnCustomCentre)
        Me.Controls.Add(Me.btnCustomLeft)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.picIcon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMsgBox"
        Me.ShowIcon = False
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnCustomLeft As System.Windows.Forms.Button
    Friend WithEvents btnCustomCentre As System.Windows.Forms.Button
    Friend WithEvents btnCustomRight As System.Windows.Forms.Button
End Class
