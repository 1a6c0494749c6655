<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.iconList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtButtonLeft = New System.Windows.Forms.TextBox()
        Me.txtButtonCentre = New System.Windows.Forms.TextBox()
        Me.txtButtonRight = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboCustomIcon = New System.Windows.Forms.ComboBox()
        Me.btnCreateMsgBox = New System.Windows.Forms.Button()
        Me.btnCreateFormat = New System.Windows.Forms.Button()
        Me.btnCreateBSOD = New System.Windows.Forms.Button()
        Me.btnManageCustom = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.statusStripError = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'iconList
        '
        Me.iconList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.iconList.ImageSize = New System.Drawing.Size(48, 48)
        Me.iconList.TransparentColor = System.Drawing.Color.Transparent
        ' The icon art is missing: one blank placeholder stands for each of the 29 built-in icons.
        For index = 0 To 28
            Me.iconList.Images.Add(New System.Drawing.Bitmap(48, 48))
        Next
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Title:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(104, 8)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(256, 20)
        Me.txtTitle.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Message:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(104, 40)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(256, 80)
        Me.txtMessage.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Buttons:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtButtonLeft
        '
        Me.txtButtonLeft.Location = New System.Drawing.Point(104, 128)
        Me.txtButtonLeft.Name = "txtButtonLeft"
        Me.txtButtonLeft.Size = New System.Drawing.Size(80, 20)
        Me.txtButtonLeft.TabIndex = 5
        '
        'txtButtonCentre
        '
        Me.txtButtonCentre.Location = New System.Drawing.Point(192, 128)
        Me.txtButtonCentre.Name = "txtButtonCentre"
        Me.txtButtonCentre.Size = New System.Drawing.Size(80, 20)
        Me.txtButtonCentre.TabIndex = 6
        '
        'txtButtonRight
        '
        Me.txtButtonRight.Location = New System.Drawing.Point(280, 128)
        Me.txtButtonRight.Name = "txtButtonRight"
        Me.txtButtonRight.Size = New System.Drawing.Size(80, 20)
        Me.txtButtonRight.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 21)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Icon:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboCustomIcon
        '
        Me.cboCustomIcon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomIcon.FormattingEnabled = True
        Me.cboCustomIcon.Location = New System.Drawing.Point(104, 160)
        Me.cboCustomIcon.Name = "cboCustomIcon"
        Me.cboCustomIcon.Size = New System.Drawing.Size(256, 21)
        Me.cboCustomIcon.TabIndex = 9
        '
        'btnCreateMsgBox
        '
        Me.btnCreateMsgBox.Location = New System.Drawing.Point(8, 192)
        Me.btnCreateMsgBox.Name = "btnCreateMsgBox"
        Me.btnCreateMsgBox.Size = New System.Drawing.Size(352, 32)
        Me.btnCreateMsgBox.TabIndex = 10
        Me.btnCreateMsgBox.Text = "Create"
        Me.btnCreateMsgBox.UseVisualStyleBackColor = True
        '
        'btnCreateFormat
        '
        Me.btnCreateFormat.Location = New System.Drawing.Point(8, 232)
        Me.btnCreateFormat.Name = "btnCreateFormat"
        Me.btnCreateFormat.Size = New System.Drawing.Size(112, 32)
        Me.btnCreateFormat.TabIndex = 11
        Me.btnCreateFormat.Text = "Create Format Dialog"
        Me.btnCreateFormat.UseVisualStyleBackColor = True
        '
        'btnCreateBSOD
        '
        Me.btnCreateBSOD.Location = New System.Drawing.Point(128, 232)
        Me.btnCreateBSOD.Name = "btnCreateBSOD"
        Me.btnCreateBSOD.Size = New System.Drawing.Size(112, 32)
        Me.btnCreateBSOD.TabIndex = 12
        Me.btnCreateBSOD.Text = "Create BSOD"
        Me.btnCreateBSOD.UseVisualStyleBackColor = True
        '
        'btnManageCustom
        '
        Me.btnManageCustom.Location = New System.Drawing.Point(248, 232)
        Me.btnManageCustom.Name = "btnManageCustom"
        Me.btnManageCustom.Size = New System.Drawing.Size(112, 32)
        Me.btnManageCustom.TabIndex = 13
        Me.btnManageCustom.Text = "Manage Custom Icons"
        Me.btnManageCustom.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusStripError})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 274)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(368, 22)
        Me.StatusStrip1.TabIndex = 14
        '
        'statusStripError
        '
        Me.statusStripError.Name = "statusStripError"
        Me.statusStripError.Size = New System.Drawing.Size(0, 17)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 296)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnManageCustom)
        Me.Controls.Add(Me.btnCreateBSOD)
        Me.Controls.Add(Me.btnCreateFormat)
        Me.Controls.Add(Me.btnCreateMsgBox)
        Me.Controls.Add(Me.cboCustomIcon)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtButtonRight)
        Me.Controls.Add(Me.txtButtonCentre)
        Me.Controls.Add(Me.txtButtonLeft)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.ShowIcon = False
        Me.Text = "Error Message Creator"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents iconList As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtButtonLeft As System.Windows.Forms.TextBox
    Friend WithEvents txtButtonCentre As System.Windows.Forms.TextBox
    Friend WithEvents txtButtonRight As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboCustomIcon As System.Windows.Forms.ComboBox
    Friend WithEvents btnCreateMsgBox As System.Windows.Forms.Button
    Friend WithEvents btnCreateFormat As System.Windows.Forms.Button
    Friend WithEvents btnCreateBSOD As System.Windows.Forms.Button
    Friend WithEvents btnManageCustom As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents statusStripError As System.Windows.Forms.ToolStripStatusLabel
End Class
