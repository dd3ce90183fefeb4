' Handlers on the phone's main window that connect the SIP user agent control to the clipboard,
' redial, voicemail, transfer and call-timer features. Going online builds the per-line state
' arrays and consult-line lists that the hold, transfer and join handlers later index by line
' number. Phone numbers from the clipboard, the redial file or the transfer box are reduced to
' ASCII digits before dialing. Several handlers drive others through PerformClick, and a few small
' ini files under C:\SpPhone\bin carry values between handlers and runs.
Imports System.Text
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves settings through SaveIniData, confirms, then returns the form to its normal width held
    ''' in wide.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SaveIniData()
        MsgBox("Your Changes Have been Saved.")
        Me.Width = wide
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        My.Computer.Clipboard.Clear()
    End Sub

    ''' <summary>
    ''' Copying fails quietly because of On Error Resume Next, for instance when the clipboard is
    ''' held by another process.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        On Error Resume Next
        My.Computer.Clipboard.SetText(EditPhoneNo.Text)
    End Sub

    Private Sub clipboard_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clipboard.Tick
        If cidLine1.Text = "Line-1 : BUSY" Then
            Exit Sub
        End If
        If ClickCheck.Checked = False Then
            Exit Sub
        Else
            btnRead.PerformClick()
        End If
    End Sub

    Private Sub btnRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead.Click

        ' Empty clipboard text does nothing. Text longer than the byteTxT limit is skipped so that
        ' copied paragraphs are not read as numbers.
        If My.Computer.Clipboard.GetText = "" Then

        Else
            On Error Resume Next
            Dim k As String = My.Computer.Clipboard.GetText
            ' A blank limit is reset to 15 before the length check, so the default also shows in
            ' the box.
            If byteTxT.Text = "" Then byteTxT.Text = "15"
            If Len(k) > Val(byteTxT.Text) Then Exit Sub
            Dim i As Integer 'counter
            Dim r As Integer 'count lenght of string
            Dim c As Integer
            Dim f As String
            Dim enc As String 'the resulting string
            r = Len(k)
            f = ""
            enc = ""
            ' Keeps only ASCII codes 48 to 57, the digits 0 to 9. For example "(555) 123-4567" is
            ' 14 characters, passes the default limit of 15, and becomes "5551234567".
            For i = 1 To r
                f = Mid(k, i, 1)
                c = Asc(f)
                If c < 48 Or c > 57 Then f = ""
                enc = enc & f
            Next i
            EditPhoneNo.Text = enc
            PhoneNumTxT.Text = enc
            ' Ten or more digits dial at once. Shorter results are only placed in the number
            ' boxes.
            If Len(EditPhoneNo.Text) >= 10 Then BtnDial.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' The button text holds the current state: "Online" means connected, so a click goes offline.
    ''' Any other text starts the full go-online sequence below.
    ''' </summary>
    Private Sub BtnOnline_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOnline.Click
        If BtnOnline.Text = "Online" Then
            ' Timers stop and the level bars are zeroed before UnInitialize, so no tick reads the
            ' control after it has shut down.
            TimerTick.Enabled = False
            ProgressTimer.Enabled = False
            SpkProgBar.Value = 0
            MicProgBar.Value = 0
            VaxSIPUserAgentOCX.UnInitialize()
            BtnOnline.Text = "Offline"
            BtnOnline.BackColor = Color.Transparent
            Statustxt.Text = "Off Line..."
        Else
            If EditAccountUserName.Text = "" Then
                MsgBox("Please enter your customer number.")
                Exit Sub
            End If
            If EditAccountSIPProxy.Text = "" Then
                MsgBox("Please enter your customer number.")
                Exit Sub
            End If

            ' Val gives 0 for empty or non-numeric text, which the check below refuses.
            m_nTotalLine = Val(EditTotalLine.Text)

            If m_nTotalLine <= 0 Then
                MsgBox("Total number of lines must be greater than 0.")
                Exit Sub
            End If

            'check the license key need to be set once
            VaxSIPUserAgentOCX.SetLicenceKey("YOUR_VAXVOIP_LICENSE_KEY")

            Dim strLocalIP As String = VaxSIPUserAgentOCX.GetMyIP()
            ' Order matters: the control is initialized with the local IP, then the lines are
            ' opened, then registration is made. Each failed step stops the sequence and leaves
            ' the button showing offline.
            Dim bSuccess As Boolean = InitVaxVoIPObject(strLocalIP)
            If bSuccess = False Then
                Exit Sub
            End If

            bSuccess = OpenLines(strLocalIP, m_nTotalLine)
            If bSuccess = False Then
                Exit Sub
            End If

            ' Registration is optional. Its failure is reported through ErrorMessages, and the
            ' lines opened above are not closed.
            If CheckRegisterToProxy.Checked = True Then
                bSuccess = VaxSIPUserAgentOCX.RegisterToProxy(1800)
                If bSuccess = False Then
                    ErrorMessages()
                    Exit Sub
                End If
                AddToStatusLog("Registering to SIP Proxy.")
            End If
            VaxSIPUserAgentOCX.EnableKeepAlive(30)
            Dim CusttStr As String
            ' The first two characters of the customer number are added to the user-agent string
            ' sent in SIP headers.
            CusttStr = Mid(cusNumber.Text, 1, 2)
            'use to set header shows what model of ss number and country in device headers
            VaxSIPUserAgentOCX.SetUserAgentSIP("Softphone v2046" & CusttStr)
            If CheckEchoCancel.Checked = True Then
                VaxSIPUserAgentOCX.EnableEchoNoiseCancellation()
            Else
                VaxSIPUserAgentOCX.DisableEchoNoiseCancellation()
            End If

            ' All codecs are cleared first so that only the checked boxes remain selected, in the
            ' order their checks are made.
            VaxSIPUserAgentOCX.DeselectAllVoiceCodec()

            If CheckG711U.Checked = True Then
                VaxSIPUserAgentOCX.SelectVoiceCodec(3)
            End If

            If CheckG729.Checked = True Then
                VaxSIPUserAgentOCX.SelectVoiceCodec(4)
            End If

            If CheckG711A.Checked = True Then
                VaxSIPUserAgentOCX.SelectVoiceCodec(2)
            End If

            If CheckGSM610.Checked = True Then
                VaxSIPUserAgentOCX.SelectVoiceCodec(0)
            End If
            If CheckiLBC.Checked = True Then
                VaxSIPUserAgentOCX.SelectVoiceCodec(1)
            End If

            ComboConsultLineA.Items.Clear()
            ComboConsultLineB.Items.Clear()

            ' One slot per line, from index 0 to m_nTotalLine-1. The loop below resets every slot,
            ' so values kept by Preserve from an earlier session are overwritten.
            ReDim Preserve m_arrayMuteLineSPK(m_nTotalLine - 1)
            ReDim Preserve m_arrayMuteLineMIC(m_nTotalLine - 1)
            ReDim Preserve m_arrayListenLeftSpk(m_nTotalLine - 1)
            ReDim Preserve m_arrayListenRightSpk(m_nTotalLine - 1)
            ReDim Preserve m_arrayAllowListenConf(m_nTotalLine - 1)
            ReDim Preserve m_arrayAllowSpeakConf(m_nTotalLine - 1)

            For i As Integer = 0 To m_nTotalLine - 1 Step 1
                m_arrayMuteLineSPK(i) = False
                m_arrayMuteLineMIC(i) = False
                m_arrayListenLeftSpk(i) = True
                m_arrayListenRightSpk(i) = True
                m_arrayAllowListenConf(i) = True
                m_arrayAllowSpeakConf(i) = True
                ComboConsultLineA.Items.Add("Line-" + Convert.ToString(i + 1))
                ComboConsultLineB.Items.Add("Line-" + Convert.ToString(i + 1))
            Next

            CheckAllowListenConf.Checked = True
            CheckAllowSpeakConf.Checked = True
            CheckMuteLineSPK.Checked = False
            CheckMuteLineMIC.Checked = False

            EditForwardCallPhoneNo.Text = " "
            CheckForwardCall.Checked = False
            EditForwardCallPhoneNo.Text = ""
            ' The consult combos have one entry per line, which the check above guarantees is at
            ' least one, so index 0 always exists.
            ComboConsultLineA.SelectedIndex = 0
            ' Line 2 when there are at least two lines, else line 1.
            ComboConsultLineB.SelectedIndex = Math.Min(1, m_nTotalLine - 1)
            ' The dial-tone choice is captured at connect time, so later changes to the checkbox
            ' have no effect until the next connect.
            m_bPlayDialTone = CheckPlayDialTone.Checked
            BtnOnline.Text = "Online"
            BtnOnline.BackColor = Color.LightGray
            UpdateSoundDevices()
            UpdateStatusCombo()
            TimerTick.Enabled = True
            ProgressTimer.Enabled = True
            Me.TopMost = True
            ' Writes open=1 so other readers of smsrun.ini can see that the phone has gone online.
            Dim outFileName As String = "C:\SpPhone\bin\smsrun.ini"
            WriteINI("System", "open", "1", outFileName)
            loadLogsCmd.PerformClick()
            EditPhoneNo.Select()
        End If
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        LoadIniData()
    End Sub


    ''' <summary>
    ''' The selected row of ListLines is used as the line number, so the list order must match the
    ''' control's line numbering. With no selection, -1 is passed.
    ''' </summary>
    Private Sub BtnHold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHold.Click

        Dim nLine As Integer = ListLines.SelectedIndex
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.HoldLine(nLine)
        If bSuccess = False Then
            ErrorMessages()
        End If

    End Sub

    Private Sub BtnUnHold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUnHold.Click
        Dim nLine As Integer = ListLines.SelectedIndex
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.UnHoldLine(nLine)
        If bSuccess = False Then
            ErrorMessages()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the transfer list from the "transfer" .txt source through LoadComboBox.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ComboBox1.Items.Clear()
        LoadComboBox(ComboBox1, "transfer", ".txt")
    End Sub

    ''' <summary>
    ''' Runs once: the timer turns itself off first, so an error or a slow step cannot cause a
    ''' repeat.
    ''' </summary>
    Private Sub StartUpTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartUpTimer.Tick
        On Error Resume Next
        StartUpTimer.Enabled = False

        If filePathTxt.Text = "" Then
            filePathTxt.Text = "C:\SpPhone\messages"
        End If
        If EditAccountUserName.Text = "" Then
            MsgBox("Please enter sip account information.")
        Else
            ' Each PerformClick on BtnOnline switches state according to the button's current
            ' text, so the number of clicks in this method decides whether the phone ends up
            ' online.
            If EditAccountDomain.Text >= "" Then
                BtnOnline.PerformClick()
            End If
            If EditAccountDomain.Text >= "" Then
                Button6.PerformClick()
            End If
            ' With no password saved, the settings panel is opened and widened for entry instead
            ' of connecting.
            If EditAccountAuthPassword.Text = "" Then
                SettingsPanel.Visible = True
                Me.Width = 608
                MoreSettings.Left = 630
            Else
                loadBook.PerformClick()
                loadLogsCmd.PerformClick()
                BtnOnline.PerformClick()
                ' Waits half a second between the two toggles on the UI thread. The window does
                ' not respond during that time.
                Threading.Thread.Sleep(500)
                BtnOnline.PerformClick()
            End If
        End If
    End Sub

    Private Sub Less1Click_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = wide
    End Sub

    ''' <summary>
    ''' Clearing the clipboard on every toggle means text copied earlier is not dialed by the next
    ''' clipboard tick.
    ''' </summary>
    Private Sub ClickCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClickCheck.CheckedChanged
        My.Computer.Clipboard.Clear()
        If ClickCheck.Checked = True Then
            ClickCheck.ForeColor = Color.Black
        End If
        If ClickCheck.Checked = False Then
            ClickCheck.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Width = wide

    End Sub

    Private Sub GetVoiceMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetVoiceMail.Click
        Dim sPhoneNumber As String = vmCodeTxT.Text
        ' FindLine returning -1 means no line is available, so nothing is dialed.
        Dim nLine As Integer = FindLine()

        If nLine = -1 Then
            Exit Sub
        End If

        CheckForceInbandDTMF.Checked = False
        ' The audio combo index is shifted down by one before it is passed, so the first combo
        ' entry becomes -1.
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.DialCall(nLine, sPhoneNumber, ComboAudioIn.SelectedIndex - 1, ComboAudioOut.SelectedIndex - 1)
        If bSuccess = False Then
            ErrorMessages()
        Else
            AddToStatusLog("Line-" & Str(nLine + 1) & ": Dialing.")
            ' The line label changes to CONNECTING only after a successful dial, but the hang-up
            ' button is shown in both cases.
            ListLines.Items.Item(nLine) = "Line-" & Trim(Str(nLine + 1)) & " : CONNECTING"
        End If
        BtnHangUp.Visible = True

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        EditTransferPhoneNo.Text = ComboBox1.Text

    End Sub

    ''' <summary>
    ''' If the file cannot be read, On Error Resume Next leaves strLine empty, so the number boxes
    ''' are cleared and nothing is dialed. The button is disabled here and is not re-enabled in this
    ''' handler.
    ''' </summary>
    Private Sub RedialClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedialClick.Click
        On Error Resume Next
        Dim strPath As String
        strPath = "C:\SpPhone\bin\lastnumbercalled.txt"
        Dim strLine As String
        Dim r As IO.StreamReader
        r = New IO.StreamReader(strPath)
        strLine = r.ReadToEnd

        r.Close()

        RedialClick.Enabled = False

        Dim i As Integer 'counter
        Dim r1 As Integer 'count lenght of string
        Dim c As Integer
        Dim f As String
        Dim enc As String 'the resulting string
        r1 = Len(strLine)
        f = ""
        enc = ""
        ' Uses the same digit filter as btnRead, keeping characters 0 to 9 only.
        For i = 1 To r1
            f = Mid(strLine, i, 1)
            c = Asc(f)
            If c < 48 Or c > 57 Then f = ""
            enc = enc & f
        Next i
        EditPhoneNo.Text = enc
        PhoneNumTxT.Text = enc
        If Len(EditPhoneNo.Text) >= 10 Then BtnDial.PerformClick()

    End Sub

    ''' <summary>
    ''' Runs once per tick. It shows the clock and counts the call length in calllenLab, one per
    ''' tick, as seconds.
    ''' </summary>
    Private Sub timetick_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timetick.Tick
        Dim times As String

        times = Now()

        dateLab.Text = times

        calllenLab.Text = Val(calllenLab.Text) + 1
        calllenLab1.Text = Val(calllenLab1.Text) + 1

        Dim c As String
        Dim mins As String
        Dim hours As String
        c = Val(calllenLab.Text)
        ' Integer division splits seconds into h:m:s. For example 3725 gives hours 1, mins
        ' (3725-3600)\60 = 2 and c = 3725-3600-120 = 5, shown as "01:02:05".
        hours = CStr(CLng(Val(c)) \ 3600)
        mins = CStr(CLng(Val(c - Val(hours * 3600))) \ 60)
        c = c - (Val(hours * 3600) + Val(mins * 60))

        ' Only values 0 to 9 are padded with a leading zero, so hours of 10 or more show as they
        ' are.
        If c = "0" Then c = "00"

        If c = "1" Then c = "01"

        If c = "2" Then c = "02"

        If c = "3" Then c = "03"

        If c = "4" Then c = "04"

        If c = "5" Then c = "05"

        If c = "6" Then c = "06"

        If c = "7" Then c = "07"

        If c = "8" Then c = "08"

        If c = "9" Then c = "09"

        If mins = "0" Then mins = "00"

        If mins = "1" Then mins = "01"

        If mins = "2" Then mins = "02"

        If mins = "3" Then mins = "03"

        If mins = "4" Then mins = "04"

        If mins = "5" Then mins = "05"

        If mins = "6" Then mins = "06"

        If mins = "7" Then mins = "07"

        If mins = "8" Then mins = "08"

        If mins = "9" Then mins = "09"



        If hours = "0" Then hours = "00"

        If hours = "1" Then hours = "01"

        If hours = "2" Then hours = "02"

        If hours = "3" Then hours = "03"

        If hours = "4" Then hours = "04"

        If hours = "5" Then hours = "05"

        If hours = "6" Then hours = "06"

        If hours = "7" Then hours = "07"

        If hours = "8" Then hours = "08"

        If hours = "9" Then hours = "09"

        Statustxt.Text = "Call in progress - " & hours & ":" & mins & ":" & c
        If CheckStartRecording.Checked = True Then
            Statustxt.Text = Statustxt.Text + " Recording"
        End If
        If CheckStartRecording.Checked = False Then
            Statustxt.Text = Statustxt.Text & ""
        End If

    End Sub

    ''' <summary>
    ''' Restores the normal width, hides the transfer panel by moving it off-screen to Left 800,
    ''' clears the caller names and reloads the transfer list.
    ''' </summary>
    Private Sub Less1Click_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Less1Click.Click
        Me.Width = wide
        TransferPanel.Left = 800
        CIDNameLab.Text = ""
        callName.Text = ""
        Button6.PerformClick()
    End Sub


    ''' <summary>
    ''' The caller number and name go to callerId.ini before any check, so they are written even
    ''' when no incoming call is selected.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' To accept incoming call

        On Error Resume Next
        Dim outFileName As String = "C:\SpPhone\bin\callerId.ini"
        WriteINI("System", "CallerId", EditPhoneNo.Text, outFileName)
        WriteINI("System", "callername", CIDNameLab.Text, outFileName)

        Dim nSelectLine As Integer
        Dim sCallId As String

        nSelectLine = ListIncomingCall.SelectedIndex
        If nSelectLine = -1 Then
            Exit Sub
        End If

        ' ListIncomingCall and ListIncomingCallIds are parallel lists: the same index gives the
        ' display row and its call id.
        sCallId = ListIncomingCallIds.Items.Item(nSelectLine)

        Dim nLine As Integer
        nLine = FindLine()
        If nLine = -1 Then
            Exit Sub
        End If

        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.AcceptCall(nLine, sCallId, ComboAudioIn.SelectedIndex - 1, ComboAudioOut.SelectedIndex - 1)

        StopTone()

        ' When the accept fails, the call stays listed and no line is taken.
        If bSuccess = False Then
            ErrorMessages()
            Exit Sub
        End If

        ' The accepted call is removed from the lists. The first remaining call is then selected
        ' so the next accept has a target.
        RemoveCallIdFromList(sCallId)

        If ListIncomingCall.SelectedIndex = -1 And ListIncomingCall.Items.Count > 0 Then
            ListIncomingCall.SelectedIndex = 0
        End If

        ListLines.Items.Item(nLine) = "Line-" & Trim(Str(nLine + 1)) & " : CONNECTING"
        BtnHangUp.Visible = True

        ' wdir and the callt labels mark the call as incoming ("I"). Recording starts
        ' automatically when record-all is on.
        wdir = "I"
        callt1.Text = "I"
        If RecordAllCalls.Checked = True Then
            CheckStartRecording.Checked = True
        End If
        wdir = "I"
        callt.Text = "I"
        recordClick.Enabled = True

        ' Without multi-call, the state is shown as BUSY. That text is what clipboard polling and
        ' the cid labels are compared against elsewhere.
        If multiCallChk.Checked = False Then
            CallStateTxT.Text = "BUSY"
        End If

    End Sub

    Private Sub CallTranClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallTranClick.Click
        If EditTransferPhoneNo.Text = "" Then
            Exit Sub
        End If

        ListLines.SelectedIndex = 1

        Dim nLine As Integer
        nLine = 1

        Dim sPhoneNumber As String

        sPhoneNumber = EditTransferPhoneNo.Text

        Dim i, r5 As Integer
        Dim x As String
        Dim enc As String
        r5 = Len(sPhoneNumber)
        x = ""
        enc = ""
        Dim c As Integer
        ' The transfer number is reduced to digits with the same ASCII 48 to 57 filter before
        ' dialing.
        For i = 1 To r5
            x = Mid(sPhoneNumber, i, 1)

            c = Asc(x)

            If c < 48 Or c > 57 Then x = ""
            enc = enc & x
        Next i

        sPhoneNumber = enc

        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.DialCall(nLine, sPhoneNumber, ComboAudioIn.SelectedIndex - 1, ComboAudioOut.SelectedIndex - 1)
        If bSuccess = False Then
            ErrorMessages()
        Else
            AddToStatusLog("Line-" & Str(nLine + 1) & ": Dialing.")
            ListLines.Items.Item(nLine) = "Line-" & Trim(Str(nLine + 1)) & " : CONNECTING"
        End If
        BtnHangUp.Visible = True

        ' The cid log number boxes are filled according to the line-1 and line-2 label text at
        ' this moment.
        If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
            cidLogNum1.Text = EditPhoneNo.Text
        End If

        If cidLine1.Text = "Line-1 : BUSY" And cidLine2.Text = "Line-2 : FREE" Then
            cidLogNum2.Text = EditTransferPhoneNo.Text
        End If

    End Sub

    Private Sub CloseTranPan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseTranPan.Click
        TransferPanel.Left = 800
        CIDNameLab.Text = ""
        callName.Text = ""
        Button6.PerformClick()
    End Sub

    ''' <summary>
    ''' Moves the transfer panel into view and preloads the last chosen transfer number saved by the
    ''' combo handler below.
    ''' </summary>
    Private Sub TransferPush_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TransferPush.Click
        On Error Resume Next
        TransferPanel.Left = 7
        TransferPanel.Top = 232
        Dim outFileName As String = "C:\SpPhone\bin\transfernum.ini"
        EditTransferPhoneNo.Text = ReadINI("System", "Transfernum", outFileName)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        EditTransferPhoneNo.Text = ComboBox1.Text
        Dim outFileName As String = "C:\SpPhone\bin\transfernum.ini"
        ' Saving to transfernum.ini lets TransferPush restore this choice next time.
        WriteINI("System", "Transfernum", EditTransferPhoneNo.Text, outFileName)

    End Sub

    ''' <summary>
    ''' Joins the two chosen consult lines. Choosing the same line twice is refused before the
    ''' control is called.
    ''' </summary>
    Private Sub BtnConsultTransfer_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConsultTransfer.Click

        If ComboConsultLineA.SelectedIndex = ComboConsultLineB.SelectedIndex Then
            MessageBox.Show("Please select two different lines.", "Help")
            Exit Sub
        End If
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.JoinTwoLine(ComboConsultLineA.SelectedIndex, ComboConsultLineB.SelectedIndex)
        If bSuccess = False Then
            ErrorMessages()
            Exit Sub
        End If
        ListLines.SelectedIndex = 0
        TransferPanel.Left = 800

    End Sub

    Private Sub BtnTransferCall_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTransferCall.Click
        If EditTransferPhoneNo.Text = "" Then
            Exit Sub
        End If

        Dim sInputChar As String
        Dim sInputNumber As String
        Dim i As Integer
        Dim nLen As Integer
        Dim nLine As Integer

        ' A 10-character entry is used whole. Any other length is cut at the first space, for
        ' example "5551234567 Sales" gives "5551234567". If no space is found within 50
        ' characters, nothing is transferred.
        i = 1
        nLen = Len(EditTransferPhoneNo.Text)
        If nLen = 10 Then
            i = 11
        End If
        If nLen <> 10 Then
            While 1
                sInputChar = Mid(EditTransferPhoneNo.Text, i, 1)
                If sInputChar = " " Then
                    Exit While
                End If

                i = i + 1

                If i > 50 Then
                    Exit Sub
                End If

            End While
        End If

        sInputNumber = Mid(EditTransferPhoneNo.Text, 1, i - 1)

        i = 1

        nLine = ListLines.SelectedIndex
        ' Transfers the call on the line selected in ListLines. If none is selected, -1 is passed.
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.TransferCallEx(nLine, sInputNumber)
        If bSuccess = False Then
            ErrorMessages()
        End If

        TransferPanel.Left = 800

    End Sub

    Private Sub loadFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles loadFolder.Click

        FolderBrowserDialog1.Description = "Use the tree below to select a target folder:"
        FolderBrowserDialog1.ShowDialog()
        ' An empty SelectedPath after a cancel is turned back into the default folder by the
        ' TextChanged handler.
        Try
            filePathTxt.Text = FolderBrowserDialog1.SelectedPath
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub recordClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles recordClick.Click
        'check mark start recording checkbox
        CheckStartRecording.Checked = True
    End Sub

    ''' <summary>
    ''' Empty or single-space text falls back to the default messages folder. Setting the text fires
    ''' this handler again, and that second pass finds the default and stops.
    ''' </summary>
    Private Sub filePathTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles filePathTxt.TextChanged
        If filePathTxt.Text = "" Then
            filePathTxt.Text = "C:\SpPhone\messages"
        End If
        If filePathTxt.Text = " " Then
            filePathTxt.Text = "C:\SpPhone\messages"
        End If
    End Sub

    ''' <summary>
    ''' Saves the record-all choice to the ini file as soon as it is clicked.
    ''' </summary>
    Private Sub RecordAllCalls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecordAllCalls.Click
        SaveIniData()
    End Sub

    ''' <summary>
    ''' Hides the missed-call notice and narrows the form, moving MoreSettings to match the new
    ''' width.
    ''' </summary>
    Private Sub missedCallLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles missedCallLabel.Click
        missedCallLabel.Visible = False
        Me.Width = 532
        MoreSettings.Left = 550
    End Sub
End Class
