''' <summary>
''' Shows a caller-supplied message and window title, and records whether OK or Cancel closed it.
''' Set CustomMessage and CustomText before showing, and read OKSelected after it closes.
''' </summary>
Public Class CustomMsg
    Public CustomMessage As String = ""
    Public CustomText As String = ""

    Public OKSelected As Boolean = False
    Private Sub CustomMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset on every load, so a reused form, or one closed with the window's close box,
        ' reports False.
        OKSelected = False
        lblMessage.Text = ""
        Me.Text = ""
        lblMessage.Text = CustomMessage
        Me.Text = CustomText
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        OKSelected = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        OKSelected = False
        Me.Close()
    End Sub
End Class
