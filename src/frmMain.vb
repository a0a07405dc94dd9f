Public Class frmMain
    ' Set by DlgRepair when a run reaches 100%.
    Public _TestPassed As Boolean = False

    Private Sub btnTestDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestDevice.Click
        RunDlgRepair(True)
    End Sub

    Private Sub btnRepairDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepairDevice.Click
        RunDlgRepair(False)
    End Sub

    ''' <summary>
    ''' Ask for the disk number in CustomMsg, then test or repair that disk in DlgRepair
    ''' </summary>
    Private Sub RunDlgRepair(ByVal TestDevice As Boolean)
        CustomMsg.btnCancel.Visible = True
        CustomMsg.comboDiskNo.Visible = True
        CustomMsg.CustomMessage = "The selected disk will be erased!"
        CustomMsg.CustomText = " Disk Repair"
        CustomMsg.ShowDialog()
        ' DlgRepair reuses CustomMsg for its own messages, which have no disk number.
        CustomMsg.comboDiskNo.Visible = False
        If CustomMsg.OKSelected Then
            ' The constructor closes the dialog itself when no disk number was picked (MS-201).
            Dim dlgRepair As New DlgRepair(CustomMsg.comboDiskNo.Text, TestDevice)
            If Not dlgRepair.IsDisposed Then dlgRepair.ShowDialog(Me)
        End If
    End Sub
End Class
