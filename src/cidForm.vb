''' <summary>
''' Sets the caller-ID display name. OK saves it and enables MainForm's CallerIDChange, which
''' re-registers and closes this window.
''' </summary>
Public Class cidForm

    Private Sub cidForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cidNameTxT.Text = MainForm.EditAccountDisplayName.Text
    End Sub

    Private Sub OKCmd_Click(sender As System.Object, e As System.EventArgs) Handles OKCmd.Click
        MainForm.EditAccountDisplayName.Text = cidNameTxT.Text
        MainForm.SaveIniData()
        MainForm.CallerIDChange.Enabled = True
    End Sub
End Class
