''' <summary>
''' Shows the SIP account in use.
''' </summary>
Public Class sipFrm

    Private Sub sipFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The text is built once in Load, so later changes to the account or status on MainForm do
        ' not show while this window stays open.
        sipInfoLab.Text = "User: " & MainForm.EditAccountUserName.Text & vbCrLf & _
            "Domain: " & MainForm.EditAccountDomain.Text & vbCrLf & _
            "SIP Proxy: " & MainForm.EditAccountSIPProxy.Text & vbCrLf & _
            "Port: " & MainForm.portLabel.Text & vbCrLf & _
            "Status: " & MainForm.BtnOnline.Text
    End Sub
End Class
