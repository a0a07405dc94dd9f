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
        Me.chkregedit = New System.Windows.Forms.CheckBox
        Me.btnTestDevice = New VIBlend.WinForms.Controls.vButton
        Me.btnRepairDevice = New VIBlend.WinForms.Controls.vButton
        Me.SuspendLayout()
        '
        'chkregedit
        '
        Me.chkregedit.AutoSize = True
        Me.chkregedit.Location = New System.Drawing.Point(12, 12)
        Me.chkregedit.Name = "chkregedit"
        Me.chkregedit.Size = New System.Drawing.Size(235, 17)
        Me.chkregedit.TabIndex = 0
        Me.chkregedit.Text = "Clear the write protection in the registry"
        Me.chkregedit.UseVisualStyleBackColor = True
        '
        'btnTestDevice
        '
        Me.btnTestDevice.AllowAnimations = True
        Me.btnTestDevice.BackColor = System.Drawing.Color.Transparent
        Me.btnTestDevice.Location = New System.Drawing.Point(12, 45)
        Me.btnTestDevice.Name = "btnTestDevice"
        Me.btnTestDevice.RoundedCornersMask = CType(15, Byte)
        Me.btnTestDevice.ShowFocusRectangle = False
        Me.btnTestDevice.Size = New System.Drawing.Size(110, 26)
        Me.btnTestDevice.TabIndex = 1
        Me.btnTestDevice.Text = "Test Device"
        Me.btnTestDevice.UseVisualStyleBackColor = False
        Me.btnTestDevice.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'btnRepairDevice
        '
        Me.btnRepairDevice.AllowAnimations = True
        Me.btnRepairDevice.BackColor = System.Drawing.Color.Transparent
        Me.btnRepairDevice.Location = New System.Drawing.Point(137, 45)
        Me.btnRepairDevice.Name = "btnRepairDevice"
        Me.btnRepairDevice.RoundedCornersMask = CType(15, Byte)
        Me.btnRepairDevice.ShowFocusRectangle = False
        Me.btnRepairDevice.Size = New System.Drawing.Size(110, 26)
        Me.btnRepairDevice.TabIndex = 2
        Me.btnRepairDevice.Text = "Repair Device"
        Me.btnRepairDevice.UseVisualStyleBackColor = False
        Me.btnRepairDevice.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(259, 83)
        Me.Controls.Add(Me.btnRepairDevice)
        Me.Controls.Add(Me.btnTestDevice)
        Me.Controls.Add(Me.chkregedit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Disk Repair"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkregedit As System.Windows.Forms.CheckBox
    Friend WithEvents btnTestDevice As VIBlend.WinForms.Controls.vButton
    Friend WithEvents btnRepairDevice As VIBlend.WinForms.Controls.vButton
End Class
