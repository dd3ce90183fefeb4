''' <summary>Jobs 25 and 28: the email window, opened from the contacts window, and Help's buttons.</summary>
Public Class EmailTests

    ''' <summary>
    ''' The seeded settings file points SMTP at the loopback address with the given port and SSL
    ''' off. The email window is reached through the contacts window, and its default instance is
    ''' returned.
    ''' </summary>
    Private Shared Function EmailWindow(ByVal port As Integer) As TasPhone.SendEmailfrm
        Dim main = Start(New Dictionary(Of String, String) From {{"C:\SpPhone\bin\emailSettings.ini",
            "[System]" & vbCrLf & "txtFrom=desk@tasphone.test" & vbCrLf & "Smtp=127.0.0.1" & vbCrLf & "port=" & port & vbCrLf & "SSL=False" & vbCrLf}})
        main.ContactsToolStripMenuItem.PerformClick()
        TasPhone.My.MyProject.Forms.contactsFrm.EmailCmd.PerformClick()
        Return TasPhone.My.MyProject.Forms.SendEmailfrm
    End Function

    <Fact>
    Public Sub EmailIsSentThroughTheLocalServerAndLogged()
        OnUI(Sub()
                 Dim server As New SmtpListener()
                 Dim email = EmailWindow(server.Port)
                 email.txtTo.Text = "jane@tasphone.test"
                 email.txtSubject.Text = "Your call"
                 email.txtBody.Text = "Please call back."
                 email.SSlCombo.Text = "NO"
                 ' A send that succeeds shows one message, and the local server records the
                 ' envelope sender and recipient.
                 email.SendEmailNow.PerformClick()
                 Assert.Equal({"Sent Successfully."}, Messages.ToArray())
                 Assert.Equal({"MAIL FROM:<desk@tasphone.test>", "RCPT TO:<jane@tasphone.test>"}, server.Envelope.ToArray())
                 Assert.Contains("Subject: Your call", server.Data)
                 Assert.Contains("Please call back.", server.Data)
                 ' Sent mail is logged with the address in field 2, "0" in field 3, the subject in
                 ' field 4, "E" in field 7 and "1" in field 8. The day and month logs match.
                 Dim record() As String = MonthLog()(0).Split(","c)
                 Assert.Equal({"jane@tasphone.test", "0", "Your call", "E", "1"}, {record(1), record(2), record(3), record(6), record(7)})
                 Assert.Equal(DayLog(), MonthLog())
             End Sub)
    End Sub

    <Fact>
    Public Sub EmptyAddressAndRefusedSendAreReported()
        OnUI(Sub()
                 ' Binding port 0 gets a free port from the system. Stopping the listener leaves
                 ' nothing on that port, so the send is refused.
                 Dim closed As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
                 closed.Start()
                 Dim port As Integer = CType(closed.LocalEndpoint, Net.IPEndPoint).Port
                 closed.Stop()
                 Dim email = EmailWindow(port)
                 ' With no recipient, the send stops at a question before any connection is tried.
                 email.SendEmailNow.PerformClick()
                 Assert.Equal({"No address to send to?"}, Messages.ToArray())
                 email.txtTo.Text = "jane@tasphone.test"
                 email.SendEmailNow.PerformClick()
                 ' After a failed send, the settings panel moves into view at Left 12, the send
                 ' button is enabled again and no log file is made.
                 Assert.Equal("Check your SMTP information!", Messages.Last())
                 Assert.Equal(12, email.emailsettings.Left)
                 Assert.True(email.SendEmailNow.Enabled)
                 Assert.False(File.Exists("C:\SpPhone\logs\" & Now.ToString("MM") & "calllog.csv"))
             End Sub)
    End Sub

    <Fact>
    Public Sub SettingsAndSubjectsAreSavedAndLoaded()
        OnUI(Sub()
                 Dim email = EmailWindow(2525)
                 ' Opening the window seeds the subject file with a first placeholder line, and
                 ' the port box shows the value from the settings file.
                 Assert.Equal("Enter your first subject on this line.", File.ReadAllText("C:\SpPhone\bin\emailsubject.txt").Trim())
                 Assert.Equal("2525", email.portTxT.Text)
                 ' A password written as plain text straight into the file is loaded unchanged.
                 ' After the settings button saves "secret", the file no longer holds that text,
                 ' yet a fresh window shows "secret" again.
                 TasPhone.WriteINI("System", "password", "plain", "C:\SpPhone\bin\emailSettings.ini")
                 ' Disposing the form makes the next default-instance lookup build a new window,
                 ' which reloads everything from the files.
                 email.Dispose()
                 email = TasPhone.My.MyProject.Forms.SendEmailfrm
                 email.Show()
                 Assert.Equal("plain", email.txtPwd.Text)
                 email.UserNameTxT.Text = "desk"
                 email.SSlCombo.Text = "True"
                 email.txtPwd.Text = "secret"
                 email.Button2.PerformClick()
                 Assert.DoesNotContain("secret", File.ReadAllText("C:\SpPhone\bin\emailSettings.ini"))
                 ' Each line of the subject box becomes one entry in the subject list.
                 email.SubjectTxT.Text = "Your call" & vbCrLf & "Your order"
                 email.SubjectCmd.PerformClick()
                 Assert.Equal({"Your call", "Your order"}, email.txtSubject.Items.Cast(Of String).ToArray())
                 email.Dispose()
                 email = TasPhone.My.MyProject.Forms.SendEmailfrm
                 email.Show()
                 Assert.Equal("desk", email.UserNameTxT.Text)
                 Assert.Equal("True", email.SSlCombo.Text)
                 Assert.Equal("secret", email.txtPwd.Text)
                 Assert.Equal("127.0.0.1", email.SmtpTxT.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CannedMessagesAreSavedAndLoaded()
        OnUI(Sub()
                 Dim email = EmailWindow(2525)
                 email.E3.PerformClick()
                 email.EbodyTxT.Text = "Thank you for calling."
                 ' Saving with the third message chosen writes message3.txt.
                 email.SaveMgsCmd.PerformClick()
                 Assert.Equal("Thank you for calling.", File.ReadAllText("C:\SpPhone\emailmessages\message3.txt").Trim())
                 email.Button5.PerformClick()
                 email.E1.PerformClick()
                 Assert.Equal("", email.txtBody.Text)
                 ' Reopening loads message 3's saved text into the body, even though E1 left the
                 ' body empty in the old window.
                 email.Dispose()
                 email = TasPhone.My.MyProject.Forms.SendEmailfrm
                 email.Show()
                 Assert.Equal("Thank you for calling.", email.txtBody.Text.Trim())
             End Sub)
    End Sub

    <Fact>
    Public Sub HelpButtonsRunToTheirDispose()
        OnUI(Sub()
                 Dim main = Start()
                 Dim forms = TasPhone.My.MyProject.Forms
                 ' Each of these five buttons disposes the help window. The window is therefore
                 ' opened again from the menu before each click.
                 For Each button As Func(Of TasPhone.helpfrm, Button) In {Function(h) h.soundCard, Function(h) h.controlCmd, Function(h) h.Button5, Function(h) h.Button6, Function(h) h.Button7}
                     main.HelpToolStripMenuItem.PerformClick()
                     Dim help = forms.helpfrm
                     button(help).PerformClick()
                     Assert.True(help.IsDisposed)
                 Next
                 main.HelpToolStripMenuItem.PerformClick()
                 ' Button2 shows exactly one message and leaves the main form open.
                 forms.helpfrm.Button2.PerformClick()
                 Assert.Single(Messages)
                 Assert.False(main.IsDisposed)
             End Sub)
    End Sub
End Class
