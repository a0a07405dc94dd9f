Imports VIBlend.WinForms.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomMsg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomMsg))
        Me.lblMessage = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnOK = New VIBlend.WinForms.Controls.vButton
        Me.btnCancel = New VIBlend.WinForms.Controls.vButton
        Me.comboDriveLetter = New System.Windows.Forms.ComboBox
        Me.comboDiskNo = New System.Windows.Forms.ComboBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.AutoSize = True
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Bodoni MT", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.White
        Me.lblMessage.Location = New System.Drawing.Point(86, 5)
        Me.lblMessage.MaximumSize = New System.Drawing.Size(250, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Padding = New System.Windows.Forms.Padding(0, 0, 0, 45)
        Me.lblMessage.Size = New System.Drawing.Size(0, 63)
        Me.lblMessage.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.info
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(67, 59)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.AllowAnimations = True
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.Location = New System.Drawing.Point(273, 97)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RoundedCornersMask = CType(15, Byte)
        Me.btnOK.ShowFocusRectangle = False
        Me.btnOK.Size = New System.Drawing.Size(64, 26)
        Me.btnOK.TabIndex = 13
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'btnCancel
        '
        Me.btnCancel.AllowAnimations = True
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Location = New System.Drawing.Point(203, 97)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RoundedCornersMask = CType(15, Byte)
        Me.btnCancel.ShowFocusRectangle = False
        Me.btnCancel.Size = New System.Drawing.Size(64, 26)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'comboDriveLetter
        '
        Me.comboDriveLetter.FormattingEnabled = True
        Me.comboDriveLetter.Items.AddRange(New Object() {"Drive", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.comboDriveLetter.Location = New System.Drawing.Point(1, 75)
        Me.comboDriveLetter.Name = "comboDriveLetter"
        Me.comboDriveLetter.Size = New System.Drawing.Size(67, 21)
        Me.comboDriveLetter.TabIndex = 15
        Me.comboDriveLetter.Text = "Drive"
        Me.comboDriveLetter.Visible = False
        '
        'comboDiskNo
        '
        Me.comboDiskNo.FormattingEnabled = True
        Me.comboDiskNo.Items.AddRange(New Object() {"Disk No", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.comboDiskNo.Location = New System.Drawing.Point(1, 102)
        Me.comboDiskNo.Name = "comboDiskNo"
        Me.comboDiskNo.Size = New System.Drawing.Size(67, 21)
        Me.comboDiskNo.TabIndex = 16
        Me.comboDiskNo.Text = "Disk No"
        Me.comboDiskNo.Visible = False
        '
        'CustomMsg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(347, 129)
        Me.Controls.Add(Me.comboDiskNo)
        Me.Controls.Add(Me.comboDriveLetter)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CustomMsg"
        Me.Opacity = 0.95
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnOK As VIBlend.WinForms.Controls.vButton
    Friend WithEvents btnCancel As VIBlend.WinForms.Controls.vButton
    Friend WithEvents comboDriveLetter As System.Windows.Forms.ComboBox
    Friend WithEvents comboDiskNo As System.Windows.Forms.ComboBox
End Class
