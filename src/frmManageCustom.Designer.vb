<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmManageCustom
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
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboCustomIcon = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCustomPath = New System.Windows.Forms.TextBox()
        Me.btnLoadCustom = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnRecreateINI = New System.Windows.Forms.Button()
        Me.picPreview = New System.Windows.Forms.PictureBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        CType(Me.picPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OFD
        '
        Me.OFD.Filter = "Image Files|*.jpg;*.png;*.gif"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Available Icons:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboCustomIcon
        '
        Me.cboCustomIcon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomIcon.FormattingEnabled = True
        Me.cboCustomIcon.Location = New System.Drawing.Point(104, 8)
        Me.cboCustomIcon.Name = "cboCustomIcon"
        Me.cboCustomIcon.Size = New System.Drawing.Size(232, 21)
        Me.cboCustomIcon.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Path to Custom:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCustomPath
        '
        Me.txtCustomPath.Location = New System.Drawing.Point(104, 40)
        Me.txtCustomPath.Name = "txtCustomPath"
        Me.txtCustomPath.Size = New System.Drawing.Size(232, 20)
        Me.txtCustomPath.TabIndex = 3
        '
        'btnLoadCustom
        '
        Me.btnLoadCustom.Location = New System.Drawing.Point(8, 72)
        Me.btnLoadCustom.Name = "btnLoadCustom"
        Me.btnLoadCustom.Size = New System.Drawing.Size(96, 32)
        Me.btnLoadCustom.TabIndex = 4
        Me.btnLoadCustom.Text = "Load Custom"
        Me.btnLoadCustom.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(216, 72)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 32)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Delete Selected"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnRecreateINI
        '
        Me.btnRecreateINI.Location = New System.Drawing.Point(320, 72)
        Me.btnRecreateINI.Name = "btnRecreateINI"
        Me.btnRecreateINI.Size = New System.Drawing.Size(88, 32)
        Me.btnRecreateINI.TabIndex = 6
        Me.btnRecreateINI.Text = "Recreate INI"
        Me.btnRecreateINI.UseVisualStyleBackColor = True
        '
        'picPreview
        '
        Me.picPreview.Location = New System.Drawing.Point(352, 8)
        Me.picPreview.Name = "picPreview"
        Me.picPreview.Size = New System.Drawing.Size(48, 48)
        Me.picPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPreview.TabIndex = 21
        Me.picPreview.TabStop = False
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(112, 72)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 32)
        Me.btnAdd.TabIndex = 22
        Me.btnAdd.Text = "Add to List"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'frmManageCustom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 111)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.picPreview)
        Me.Controls.Add(Me.btnRecreateINI)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnLoadCustom)
        Me.Controls.Add(Me.txtCustomPath)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboCustomIcon)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmManageCustom"
        Me.ShowIcon = False
        Me.Text = "Manage Custom Icons"
        CType(Me.picPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboCustomIcon As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCustomPath As System.Windows.Forms.TextBox
    Friend WithEvents btnLoadCustom As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnRecreateINI As System.Windows.Forms.Button
    Friend WithEvents picPreview As System.Windows.Forms.PictureBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
End Class
