''' <summary>
''' Acts as a help menu in which each button opens a web page, a Windows settings panel or a local
''' program, and then usually closes the form with Dispose. The handlers share no state with each
''' other. Some read or close the main form through MainForm, so that form must exist when they run.
''' When the updater launch fails, the form reports the error and stays open instead of closing.
''' </summary>
Public Class helpfrm
    Dim INIFile As String = "C:\SpPhone\bin\sphonesys.ini"
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim openWeb As String
        openWeb = "www.ipchicken.com"
        Process.Start(openWeb)
        ' Disposing right after the launch closes the help form, while the browser keeps running
        ' on its own.
        Dispose()
    End Sub

    Private Sub TutorialsCmd_Click(sender As System.Object, e As System.EventArgs)
        Dim tutorialWeb As String
        tutorialWeb = ""
        ' Only the first character of the customer number picks the tutorial site, so "K123" opens
        ' the koala page. The three letters cannot match at once, so at most one assignment runs.
        If Mid(MainForm.cusNumber.Text, 1, 1) = "L" Then
            tutorialWeb = "http://www.support-portal.example/leadmaster-voice-tutorials"
        End If
        If Mid(MainForm.cusNumber.Text, 1, 1) = "K" Then
            tutorialWeb = "http://www.support-portal.example/koala-tutorials"
        End If
        If Mid(MainForm.cusNumber.Text, 1, 1) = "C" Then
            tutorialWeb = "http://www.support-portal.example/cricket-tutorials"
        End If

        Process.Start(tutorialWeb)
        Dispose()
    End Sub

    Private Sub soundCard_Click(sender As System.Object, e As System.EventArgs) Handles soundCard.Click
        ' A failing Shell call is skipped here, so Dispose still runs and the form closes even if
        ' the panel did not open.
        On Error Resume Next
        Shell("rundll32.exe shell32.dll,Control_RunDLL mmsys.cpl,,0", vbMinimizedFocus)
        Dispose()
    End Sub

    Private Sub controlCmd_Click(sender As System.Object, e As System.EventArgs) Handles controlCmd.Click
        On Error Resume Next
        Shell("rundll32.exe shell32.dll,Control_RunDLL", vbMinimizedFocus)
        Dispose()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim openWeb As String
        openWeb = "http://www.support-portal.example/legal"
        Process.Start(openWeb)
        Dispose()
    End Sub

    Private Sub Label4_DoubleClick(sender As System.Object, e As System.EventArgs)
        On Error Resume Next
        ' Errors such as the file already being gone are ignored. The form stays open because this
        ' handler does not call Dispose.
        Kill("C:\SpPhone\bin\counter.dat")
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim openWeb As String
        openWeb = "https://chrome.google.com/webstore/detail/calraro-click-to-call/bpljeibfknnhppeohpknaeknjdgbllfl?hl=en-US"
        Process.Start(openWeb)
        Dispose()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim openWeb As String
        openWeb = "https://addons.mozilla.org/en-US/firefox/addon/calraro-click-to-call/"
        Process.Start(openWeb)
        Dispose()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        On Error Resume Next
        Shell("C:\Windows\System32\UserAccountControlSettings.exe", vbMinimizedFocus)
        Dispose()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        On Error Resume Next
        Shell("RunDll32.exe shell32.dll,Control_RunDLL firewall.cpl", vbMinimizedFocus)
        Dispose()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Dim openWeb As String
        openWeb = "www.speedtest.net/?r=f"
        Process.Start(openWeb)
        Dispose()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dispose()
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs)
        Dim openWeb As String
        openWeb = "https://www.product-store.example/product/cricket-click-dialer"
        Process.Start(openWeb)
        ' Here the main form is disposed instead of this help form.
        MainForm.Dispose()

    End Sub

    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        ' When the updater cannot be started, such as when it is missing, the error is shown and
        ' both forms stay open.
        Process.Start("C:\SpPhone\apps\SpPhoneupdate.exe")
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            Exit Sub
        End If
        Dispose()
        ' The main form is closed only after the updater has started.
        MainForm.Dispose()
    End Sub

    Private Sub helpfrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
