''' <summary>
''' Names the next recording: BtnSaveToWaveFile reads recordnameTxT for the saved file's name and
''' clears it.
''' </summary>
Public Class recordnamefrm

    Private Sub OKCmd_Click(sender As System.Object, e As System.EventArgs) Handles OKCmd.Click
        Hide()
    End Sub
End Class
