Imports System.IO
Imports System.Net.Mail
Imports System.Net

Public Class SendEmailfrm

    ''' <summary>
    ''' These fields carry the parts of one log row between calls. SendEmailNow_Click sets wdir
    ''' before it calls SaveLog, and SaveLog fills the rest from the clock and the form.
    ''' </summary>
    Dim timee As String
    Dim datee As String
    Dim logtime As String
    Dim miltimee As String
    Dim logname As String
    Dim recpost As String
    Dim file_name As String
    Dim namee As String
    Dim phonee As String
    Dim wdir As String
    Dim timeline As String

    ''' <summary>
    ''' The order matters. LoadIniData runs first so that msgNumTxT holds the saved message number.
    ''' Then the subject file is made if needed and loaded into the list, and the saved subject is
    ''' restored. Last, the matching message button is clicked so the body is filled.
    ''' </summary>
    Private Sub SendEmailfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadIniData()

        ' On first run this writes a placeholder line to the subject file, so the ReadAllText call
        ' and LoadComboBox below always find a file.
        If My.Computer.FileSystem.FileExists("C:\SpPhone\bin\emailsubject.txt") Then
        Else
            Dim file As String
            file = "C:\SpPhone\bin\emailsubject.txt"
            Dim myStream As New StreamWriter(file, True)
            myStream.WriteLine("Enter your first subject on this line.")
            myStream.Close()
            txtSubject.Text = "To edit the subject line choose Edit Subject above."
        End If

        If My.Computer.FileSystem.FileExists("C:\SpPhone\bin\smsselect.txt") Then
        Else
        End If

        ' SubjectTxT keeps the whole subject file, one subject per line, for editing in the
        ' subject panel. SubjectCmd writes it back.
        SubjectTxT.Text = ""
        SubjectTxT.Text = System.IO.File.ReadAllText("C:\SpPhone\bin\emailsubject.txt")
        LoadComboBox(txtSubject, "emailsubject", ".txt")
        Dim file1 As String
        file1 = "C:\SpPhone\bin\emailSettings.ini"
        ' This is set after the list is loaded, so the subject last saved by SaveIniData or
        ' txtSubject_SelectedIndexChanged is the one shown.
        txtSubject.Text = ReadINI("System", "subject", file1)

        ' msgNumTxT comes from the msgnum key. Only "1" to "6" click a button; any other value,
        ' empty included, leaves the body as it is.
        If msgNumTxT.Text = "1" Then
            E1.PerformClick()
        End If
        If msgNumTxT.Text = "2" Then
            E2.PerformClick()
        End If
        If msgNumTxT.Text = "3" Then
            E3.PerformClick()
        End If
        If msgNumTxT.Text = "4" Then
            E4.PerformClick()
        End If
        If msgNumTxT.Text = "5" Then
            E5.PerformClick()
        End If
        If msgNumTxT.Text = "6" Then
            E6.PerformClick()
        End If

    End Sub

    Private Sub SendEmailNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendEmailNow.Click
        ' An empty To field only gives a warning here; the next check is what skips the send.
        If txtTo.Text = "" Then
            MsgBox("No address to send to?")
        End If
        If txtTo.Text = "" Then
        Else

            Dim smtpUserName As String = Trim(UserNameTxT.Text)
            Dim smtpPassword As String = Trim(txtPwd.Text)

            ' The button stays disabled while the blocking Send runs, so a second click cannot
            ' start another send. Both the success path and the Catch turn it back on.
            SendEmailNow.Enabled = False

            Try
                Dim smtp As New Net.Mail.SmtpClient()
                Dim message As New System.Net.Mail.MailMessage()
                smtp.UseDefaultCredentials = False
                smtp.Credentials = New Net.NetworkCredential(smtpUserName, smtpPassword)
                ' The port text is converted to an Integer implicitly. Text that is not a number
                ' throws and ends in the Catch below.
                smtp.Port = Trim(portTxT.Text)
                ' SSL is on only when the trimmed text is TRUE or YES, in any case. For example, "
                ' yes " gives True, while "1" or an empty box gives False.
                smtp.EnableSsl = UCase(Trim(SSlCombo.Text)) = "TRUE" Or UCase(Trim(SSlCombo.Text)) = "YES"
                smtp.Host = Trim(SmtpTxT.Text)

                Dim mail As New System.Net.Mail.MailMessage()
                mail.From = New System.Net.Mail.MailAddress(txtFrom.Text)
                ' Several addresses separated by commas are accepted. An address that is not well
                ' formed throws into the Catch.
                mail.To.Add(txtTo.Text)
                mail.Subject = txtSubject.Text
                mail.IsBodyHtml = False
                mail.Body = txtBody.Text

                ' Send blocks the form until the server answers or fails. The success message and
                ' the log row come only after a send that went through.
                smtp.Send(mail)
                MsgBox("Sent Successfully.", vbInformation)
                SendEmailNow.Enabled = True

                ' wdir is the direction column of the log: "E" by default, and "T" when smsTxT has
                ' any text, because > "" is True for any non-empty string. SaveLog may still
                ' override it from FromLogTxT.
                wdir = "E"
                If smsTxT.Text > "" Then
                    wdir = "T"
                End If
                SaveLog()

            Catch ex As System.Exception
                ' Every failure gives this one message: a bad address, port, credentials or host.
                ' Button1 is then clicked to bring the settings panel into view, and no log row is
                ' written.
                MsgBox("Check your SMTP information!", vbInformation)
                SendEmailNow.Enabled = True
                Button1.PerformClick()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds one CSV row and appends it to two files: the month file (MM + calllog.csv) and the
    ''' day file (MMdd + calllog.csv). The first column is a ten-digit MMddHHmmss stamp using the
    ''' 24-hour clock.
    ''' </summary>
    Sub SaveLog()
        ' The mail is already sent, so a log that cannot be written does not report a send error.
        On Error Resume Next
        ' "hh:mm tt" gives a 12-hour time with AM/PM. The "/" and ":" in these patterns are
        ' replaced by the current culture's separators.
        Dim format As String = "hh:mm tt"
        Dim sdate As String = "MM/dd/yy"
        Dim mm As String = "MM"
        Dim dd As String = "dd"
        Dim mil As String = "MMddHHmmss"
        ' The last column of every row written here is always 1.
        Dim faxstyle As Integer = 1

        Dim testdate As DateTime = DateTime.Now

        namee = ""
        phonee = ""
        timee = testdate.ToString(format)
        datee = testdate.ToString(sdate)
        logname = testdate.ToString(mm)
        miltimee = testdate.ToString(mil)
        Dim divname As String
        divname = testdate.ToString(mm) & testdate.ToString(dd)

        ' The third column is always "0" for rows written here.
        timeline = "0"

        phonee = txtTo.Text

        If namee = "" Then
            namee = "NA"
        End If

        ' FromLogTxT, when it holds exactly "T" or "E", overrides the direction chosen by the
        ' caller. Any other value leaves wdir as it was.
        If FromLogTxT.Text = "T" Then
            wdir = "T"
        End If
        If FromLogTxT.Text = "E" Then
            wdir = "E"
        End If

        ' The name column carries the subject and the phone column carries the To text, replacing
        ' the "NA" default above.
        namee = txtSubject.Text
        phonee = txtTo.Text

        ' Column order: stamp, address, "0", subject, date, time, direction, 1. Commas in the
        ' subject become spaces so the row keeps its columns; for example, "Hi, all" is written as
        ' "Hi  all".
        recpost = miltimee & "," & Trim(phonee) & "," & timeline & "," & Replace(Trim(namee), ",", " ") & "," & datee & "," & timee & "," & wdir & "," & faxstyle
        file_name = "C:\SpPhone\logs\" + logname + "calllog.csv"
        ' With append set to True, each call adds a line to the end of the file, and the file is
        ' created if it does not exist. Under On Error Resume Next, a failed write goes on
        ' silently to the next step.
        Dim mysStream As New StreamWriter(file_name, True)
        mysStream.WriteLine(recpost)
        mysStream.Close()

        file_name = "C:\SpPhone\logs\" + divname + "calllog.csv"
        Dim myStream1 As New StreamWriter(file_name, True)
        myStream1.WriteLine(recpost)
        myStream1.Close()

        ' Clearing both boxes means the next send logs "E" unless they are set again.
        smsTxT.Text = ""
        FromLogTxT.Text = ""

    End Sub
    ''' <summary>
    ''' Saves every mail setting to the System section of the INI file. Under On Error Resume Next,
    ''' a key that fails to write is skipped and the rest are still written.
    ''' </summary>
    Sub SaveIniData()
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\bin\emailSettings.ini"
        WriteINI("System", "txtFrom", Trim(txtFrom.Text), file)
        WriteINI("System", "Smtp", Trim(SmtpTxT.Text), file)
        ' The password is kept encrypted for the Windows user (DPAPI), not in plain text.
        WriteINI("System", "password", Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(Trim(txtPwd.Text)), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)), file)
        WriteINI("System", "port", Trim(portTxT.Text), file)
        WriteINI("System", "SSL", Trim(SSlCombo.Text), file)
        WriteINI("System", "username", Trim(UserNameTxT.Text), file)
        WriteINI("System", "subject", Trim(txtSubject.Text), file)

    End Sub
    Sub LoadIniData()
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\bin\emailSettings.ini"
        txtFrom.Text = ReadINI("System", "txtFrom", file)
        SmtpTxT.Text = ReadINI("System", "smtp", file)
        ' The raw stored value is read first, then decrypted on the next line.
        txtPwd.Text = ReadINI("System", "password", file)
        ' A password saved in plain text before does not decrypt and is kept as it is.
        txtPwd.Text = System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(txtPwd.Text), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
        portTxT.Text = ReadINI("System", "port", file)
        SSlCombo.Text = ReadINI("System", "SSL", file)
        UserNameTxT.Text = ReadINI("System", "username", file)
        txtSubject.Text = ReadINI("System", "subject", file)
        ' msgnum is the message number saved by Button5. The Load handler uses it to pick which
        ' message button to click.
        msgNumTxT.Text = ReadINI("System", "msgnum", file)
        ' An empty port defaults to 587. Any value that is present, valid or not, is kept as it
        ' is.
        If portTxT.Text = "" Then
            portTxT.Text = "587"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Panels are shown and hidden by moving them. Left 12 places the settings panel in view,
        ' and Button4 moves it to 512 to put it away.
        emailsettings.Left = 12
        emailsettings.Top = 30
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        emailsettings.Left = 512
        emailsettings.Top = 30
        ' Hiding the settings panel also masks the password again, in case passwordlb had shown
        ' it.
        txtPwd.PasswordChar = "*"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Disposing closes the form without saving any settings.
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SaveIniData()
        MsgBox("Saved Successfully", vbInformation)
    End Sub

    Private Sub smsTxT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smsTxT.TextChanged
        If smsTxT.Text > "" Then
            ' Text arriving in smsTxT starts SmsTimer, so the send is triggered from the timer
            ' tick rather than from inside this event.
            SmsTimer.Enabled = True
        End If
    End Sub

    Private Sub SmsTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmsTimer.Tick
        ' The timer is stopped first so it fires only once per arrival. SmSCmd is clicked only if
        ' smsTxT still holds text at that moment.
        SmsTimer.Enabled = False
        If smsTxT.Text > "" Then
            SmSCmd.PerformClick()
        End If
    End Sub

    Private Sub SubjectCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubjectCmd.Click
        ' Rewrites the whole subject file from SubjectTxT. Kill runs first because the writer
        ' appends; on a missing file Kill fails and is skipped.
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\bin\emailsubject.txt"
        Kill("C:\SpPhone\bin\emailsubject.txt")
        Dim myStream As New StreamWriter(file, True)
        myStream.WriteLine(SubjectTxT.Text)
        myStream.Close()

        ' The list is cleared before it is reloaded from the new file, so it shows only the saved
        ' lines.
        txtSubject.Items.Clear()
        LoadComboBox(txtSubject, "emailsubject", ".txt")

        Dim file1 As String
        file1 = "C:\SpPhone\bin\emailSettings.ini"
        ' After the reload, the subject saved in the INI file is shown again, not a line from the
        ' edited list.
        txtSubject.Text = ReadINI("System", "subject", file1)
        MsgBox("Saved Successfully", vbInformation)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Dispose()
    End Sub

    Private Sub HideSubPan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideSubPan.Click
        ' Left 900 moves the subject panel out of view. The editor is then reloaded from the file,
        ' so unsaved edits are dropped.
        subPan.Left = 900
        subPan.Top = 112
        SubjectTxT.Text = ""
        SubjectTxT.Text = System.IO.File.ReadAllText("C:\SpPhone\bin\emailsubject.txt")
    End Sub

    Private Sub EditSubjectDropdownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditSubjectDropdownToolStripMenuItem.Click
        subPan.Left = 12
        subPan.Top = 112
        SubjectTxT.Select()
        ' The message panel is moved out of view so the two editing panels are not shown together.
        EmailPanel.Top = 520
        EmailPanel.Left = 15
    End Sub

    Private Sub txtSubject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubject.SelectedIndexChanged
        txtBody.Select()
        Dim file As String
        file = "C:\SpPhone\bin\emailSettings.ini"
        ' Choosing a subject saves it at once, so the same subject comes back on the next load.
        ' Focus moves to the body.
        WriteINI("System", "subject", Trim(txtSubject.Text), file)
    End Sub

    Private Sub email1Cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtBody.Text = ""
        txtBody.Text = System.IO.File.ReadAllText("C:\SpPhone\bin\email1.txt")
    End Sub

    Private Sub SaveMgsCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveMgsCmd.Click
        On Error Resume Next
        ' The file is messageN.txt, where N is msgNumTxT. It is deleted first because the writer
        ' appends. WriteLine adds a line break, so a body saved as "Hi" is stored as "Hi" plus a
        ' newline.
        Kill("C:\SpPhone\emailmessages\message" & msgNumTxT.Text & ".txt")
        Dim file As String
        file = "C:\SpPhone\emailmessages\message" & msgNumTxT.Text & ".txt"
        Dim myStream As New StreamWriter(file, True)
        myStream.WriteLine(EbodyTxT.Text)
        myStream.Close()
        MsgBox("Saved Successfully", vbInformation)
    End Sub

    ''' <summary>
    ''' E1 to E6 differ only in the number. Each one sets msgNumTxT, reads messageN.txt into the
    ''' editor and copies it into txtBody. If the file is missing, the failing lines are skipped and
    ''' txtBody ends up empty.
    ''' </summary>
    Private Sub E1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1.Click
        EbodyTxT.Text = ""
        msgNumTxT.Text = "1"
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\emailmessages\message" & msgNumTxT.Text & ".txt"
        Dim myStream As New StreamReader(file)
        EbodyTxT.Text = myStream.ReadToEnd()
        myStream.Close()
        txtBody.Text = EbodyTxT.Text
    End Sub

    Private Sub E2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E2.Click
        EbodyTxT.Text = ""
        msgNumTxT.Text = "2"
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\emailmessages\message" & msgNumTxT.Text & ".txt"
        Dim myStream As New StreamReader(file)
        EbodyTxT.Text = myStream.ReadToEnd()
        myStream.Close()
        txtBody.Text = EbodyTxT.Text
    End Sub

    Private Sub E3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E3.Click
        EbodyTxT.Text = ""
        msgNumTxT.Text = "3"
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\emailmessages\message" & msgNumTxT.Text & ".txt"
        Dim myStream As New StreamReader(file)
        EbodyTxT.Text = myStream.ReadToEnd()
        myStream.Close()
        txtBody.Text = EbodyTxT.Text
    End Sub

    Private Sub E4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E4.Click
        EbodyTxT.Text = ""
        msgNumTxT.Text = "4"
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\emailmessages\message" & msgNumTxT.Text & ".txt"
        Dim myStream As New StreamReader(file)
        EbodyTxT.Text = myStream.ReadToEnd()
        myStream.Close()
        txtBody.Text = EbodyTxT.Text
    End Sub

    Private Sub E5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E5.Click
        EbodyTxT.Text = ""
        msgNumTxT.Text = "5"
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\emailmessages\message" & msgNumTxT.Text & ".txt"
        Dim myStream As New StreamReader(file)
        EbodyTxT.Text = myStream.ReadToEnd()
        myStream.Close()
        txtBody.Text = EbodyTxT.Text
    End Sub

    Private Sub E6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E6.Click
        EbodyTxT.Text = ""
        msgNumTxT.Text = "6"
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\emailmessages\message" & msgNumTxT.Text & ".txt"
        Dim myStream As New StreamReader(file)
        EbodyTxT.Text = myStream.ReadToEnd()
        myStream.Close()
        txtBody.Text = EbodyTxT.Text
    End Sub

    Private Sub emCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emCmd.Click
        ' Moves the message editor panel into view at the same spot the subject panel uses.
        EmailPanel.Top = 132
        EmailPanel.Left = 12
    End Sub

    ''' <summary>
    ''' Hides the message panel and saves the current message number as msgnum, so this message is
    ''' loaded into the body on the next start.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        EmailPanel.Top = 520
        EmailPanel.Left = 15
        On Error Resume Next
        Dim file As String
        file = "C:\SpPhone\bin\emailSettings.ini"
        WriteINI("System", "msgnum", msgNumTxT.Text, file)
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim url As String = "https://myaccount.google.com/u/0/lesssecureapps?hl=en"
        ' Opens the page in the default browser, then hides both this form and contactsFrm.
        Process.Start(url)
        contactsFrm.Hide()
        Me.Hide()
    End Sub

    Private Sub UserNameTxT_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserNameTxT.Move
        ' The tooltip text is set each time the event fires; setting it again only replaces the
        ' same text.
        ToolTip1.SetToolTip(UserNameTxT, "Enter your Gmail User Name minus the @gmail.com.")

    End Sub

    Private Sub SmtpTxT_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmtpTxT.MouseEnter
        ToolTip1.SetToolTip(SmtpTxT, "Using Gmail enter -  smtp.gmail.com  ")
    End Sub

    Private Sub txtFrom_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFrom.MouseEnter
        ToolTip1.SetToolTip(txtFrom, "Using Gmail enter -  your user name @gmail.com  ")
    End Sub

    Private Sub portTxT_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles portTxT.MouseEnter
        ToolTip1.SetToolTip(portTxT, "Using Gmail enter -  587")
    End Sub

    Private Sub SSlCombo_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSlCombo.MouseEnter
        ToolTip1.SetToolTip(SSlCombo, "Using Gmail enter -  YES")
    End Sub

    Private Sub passwordlb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles passwordlb.Click
        ' Clicking the password label shows the password in plain text. Moving the mouse over
        ' Label12, or clicking Button4, masks it again.
        txtPwd.PasswordChar = ""
    End Sub

    Private Sub Label12_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label12.MouseMove
        txtPwd.PasswordChar = "*"
    End Sub

    Private Sub msgNumTxT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msgNumTxT.TextChanged

    End Sub

    Private Sub txtBody_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBody.TextChanged

    End Sub
End Class
