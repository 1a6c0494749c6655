<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateBSOD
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
        Me.txtError = New System.Windows.Forms.TextBox()
        Me.btnCreateBSOD = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.ttHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Error Text:"
        '
        'txtError
        '
        Me.txtError.Location = New System.Drawing.Point(8, 32)
        Me.txtError.Multiline = True
        Me.txtError.Name = "txtError"
        Me.txtError.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtError.Size = New System.Drawing.Size(264, 160)
        Me.txtError.TabIndex = 1
        Me.ttHelp.SetToolTip(Me.txtError, "The text shown on the blue screen.")
        '
        'btnCreateBSOD
        '
        Me.btnCreateBSOD.Location = New System.Drawing.Point(8, 200)
        Me.btnCreateBSOD.Name = "btnCreateBSOD"
        Me.btnCreateBSOD.Size = New System.Drawing.Size(128, 32)
        Me.btnCreateBSOD.TabIndex = 2
        Me.btnCreateBSOD.Text = "Create"
        Me.ttHelp.SetToolTip(Me.btnCreateBSOD, "Create the blue screen. Press Enter on it to return here.")
        Me.btnCreateBSOD.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(144, 200)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(128, 32)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close Window"
        Me.ttHelp.SetToolTip(Me.btnClose, "Return to the Main Screen.")
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmCreateBSOD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(281, 241)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCreateBSOD)
        Me.Controls.Add(Me.txtError)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCreateBSOD"
        Me.ShowIcon = False
        Me.Text = "Create BSOD"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtError As System.Windows.Forms.TextBox
    Friend WithEvents btnCreateBSOD As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents ttHelp As System.Windows.Forms.ToolTip
End Class
