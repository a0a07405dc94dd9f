<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DlgRepair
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DlgRepair))
        Me.lblMessage = New System.Windows.Forms.Label
        Me.lblNote = New System.Windows.Forms.Label
        Me.progressBar = New System.Windows.Forms.ProgressBar
        Me.lblPercentCompleted = New System.Windows.Forms.Label
        Me.bgWorkerDiskRepair = New System.ComponentModel.BackgroundWorker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.imgSucceeded = New System.Windows.Forms.PictureBox
        Me.imgRed = New System.Windows.Forms.PictureBox
        Me.imgBlue = New System.Windows.Forms.PictureBox
        Me.imgGreen = New System.Windows.Forms.PictureBox
        Me.btnClose = New VIBlend.WinForms.Controls.vButton
        CType(Me.imgSucceeded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.ForeColor = System.Drawing.Color.Black
        Me.lblMessage.Location = New System.Drawing.Point(7, 12)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(183, 13)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Text = "Repairing Device, Please be patient.."
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.Black
        Me.lblNote.Location = New System.Drawing.Point(7, 35)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(216, 13)
        Me.lblNote.TabIndex = 1
        Me.lblNote.Text = "NOTE: Do not remove or unplug the device."
        '
        'progressBar
        '
        Me.progressBar.Location = New System.Drawing.Point(202, 6)
        Me.progressBar.Name = "progressBar"
        Me.progressBar.Size = New System.Drawing.Size(178, 23)
        Me.progressBar.TabIndex = 2
        '
        'lblPercentCompleted
        '
        Me.lblPercentCompleted.AutoSize = True
        Me.lblPercentCompleted.Location = New System.Drawing.Point(297, 35)
        Me.lblPercentCompleted.Name = "lblPercentCompleted"
        Me.lblPercentCompleted.Size = New System.Drawing.Size(80, 13)
        Me.lblPercentCompleted.TabIndex = 3
        Me.lblPercentCompleted.Text = "  0% Completed"
        '
        'bgWorkerDiskRepair
        '
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'imgSucceeded
        '
        Me.imgSucceeded.BackgroundImage = My.Resources.Resources.Delete
        Me.imgSucceeded.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgSucceeded.Location = New System.Drawing.Point(161, 5)
        Me.imgSucceeded.Name = "imgSucceeded"
        Me.imgSucceeded.Size = New System.Drawing.Size(29, 24)
        Me.imgSucceeded.TabIndex = 9
        Me.imgSucceeded.TabStop = False
        Me.imgSucceeded.Visible = False
        '
        'imgRed
        '
        Me.imgRed.BackgroundImage = My.Resources.Resources._1532_Flag_Red
        Me.imgRed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imgRed.Location = New System.Drawing.Point(20, 91)
        Me.imgRed.Name = "imgRed"
        Me.imgRed.Size = New System.Drawing.Size(41, 33)
        Me.imgRed.TabIndex = 7
        Me.imgRed.TabStop = False
        Me.imgRed.Visible = False
        '
        'imgBlue
        '
        Me.imgBlue.BackgroundImage = My.Resources.Resources._1532_Flag_Blue
        Me.imgBlue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imgBlue.Location = New System.Drawing.Point(64, 91)
        Me.imgBlue.Name = "imgBlue"
        Me.imgBlue.Size = New System.Drawing.Size(41, 33)
        Me.imgBlue.TabIndex = 6
        Me.imgBlue.TabStop = False
        Me.imgBlue.Visible = False
        '
        'imgGreen
        '
        Me.imgGreen.BackgroundImage = My.Resources.Resources._1532_Flag_Green
        Me.imgGreen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imgGreen.Location = New System.Drawing.Point(110, 91)
        Me.imgGreen.Name = "imgGreen"
        Me.imgGreen.Size = New System.Drawing.Size(41, 33)
        Me.imgGreen.TabIndex = 5
        Me.imgGreen.TabStop = False
        Me.imgGreen.Visible = False
        '
        'btnClose
        '
        Me.btnClose.AllowAnimations = True
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Location = New System.Drawing.Point(305, 101)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.RoundedCornersMask = CType(15, Byte)
        Me.btnClose.ShowFocusRectangle = False
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        Me.btnClose.VIBlendTheme = CType(23, VIBlend.Utilities.VIBLEND_THEME)
        '
        'DlgRepair
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(401, 149)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.imgSucceeded)
        Me.Controls.Add(Me.imgRed)
        Me.Controls.Add(Me.imgBlue)
        Me.Controls.Add(Me.imgGreen)
        Me.Controls.Add(Me.lblPercentCompleted)
        Me.Controls.Add(Me.progressBar)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(401, 149)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(401, 149)
        Me.Name = "DlgRepair"
        Me.Opacity = 0.9
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.imgSucceeded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgGreen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents progressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblPercentCompleted As System.Windows.Forms.Label
    Friend WithEvents imgGreen As System.Windows.Forms.PictureBox
    Friend WithEvents imgBlue As System.Windows.Forms.PictureBox
    Friend WithEvents imgRed As System.Windows.Forms.PictureBox
    Friend WithEvents bgWorkerDiskRepair As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents imgSucceeded As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As VIBlend.WinForms.Controls.vButton
End Class
