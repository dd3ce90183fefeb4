Imports System.IO
Imports System
Imports System.Threading
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Event handler for OnIncomingCall event of VaxSIPUserAgentOCX
    'This event is triggered when an incoming call is received.
    'User can do AnswerCall in this event or start AnswerTimer which will 
    'answer the call once enabled
    Private Sub VaxSIPUserAgentOCX_OnIncomingCall(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent) Handles VaxSIPUserAgentOCX.OnIncomingCall
        ' Any failing statement, such as Kill on a missing caller.txt or a log write, is skipped
        ' and the handler carries on.
        On Error Resume Next
        Dim what, wtext, wdir As String
        Dim wfile As StreamWriter
        Dim wfile2 As StreamWriter
        Dim answer As String = ""
        WindowState = FormWindowState.Normal
        If multiCallChk.Checked = True Then
            TransferPanel.Left = 10
        End If


        ' FindString matches items that begin with callId, so a repeated event for a listed call
        ' skips the caller-ID update below.
        If ListIncomingCallIds.FindString(e.callId) = -1 Then
            'Incoming call can only be add to display list once, e.g. when it's first received
            ListIncomingCallIds.Items.Add(e.callId)

            'e.displayName returns the CLI name, e.userName returns the CLI number.
            If e.displayName.Length <> 0 Then
                ListIncomingCall.Items.Add("CLI: " & e.displayName)
                CIDNameLab.Text = e.displayName
                ' A "#" in the second position drops the first two characters, e.g. "1#Smith"
                ' becomes "Smith"; Mid keeps at most 50 characters.
                If Mid(CIDNameLab.Text, 2, 1) = "#" Then
                    CIDNameLab.Text = Mid(CIDNameLab.Text, 3, 50)
                End If
                ' A leading "+" also drops two characters, e.g. "+1Jones" becomes "Jones". This
                ' runs after the "#" check, so both can apply.
                If Mid(CIDNameLab.Text, 1, 1) = "+" Then
                    CIDNameLab.Text = Mid(CIDNameLab.Text, 3, 50)
                End If
                answer = e.userName
                ' Drops only the "+", keeping up to 11 characters, e.g. "+12223334444" becomes
                ' "12223334444".
                If Mid(answer, 1, 1) = "+" Then
                    answer = Mid(answer, 2, 11)
                End If
                ' Numbers shorter than 10 characters skip the name copy, so calleridring keeps
                ' whatever it held before.
                If Len(answer) < 10 Then

                Else
                    ' An 11-digit number with a leading "1" loses it, e.g. "12223334444" becomes
                    ' "2223334444".
                    If Mid(answer, 1, 1) = "1" Then
                        answer = Mid(answer, 2, 11)
                    End If

                    ' calleridring feeds StartTone, which picks ring3.wav when the name holds a
                    ' "^" at index 2 or later.
                    namee = CIDNameLab.Text
                    calleridring = namee

                End If


                answer = Trim(answer)
                CIDPhone.Text = answer 'The number of the incoming caller.
                EditPhoneNo.Text = answer
                PhoneNumTxT.Text = answer
            Else
                ' With no display name, the cleaned number is shown as the name and taken as the
                ' number.
                ListIncomingCall.Items.Add("CLI: " & e.userName)
                CIDNameLab.Text = e.userName
                If Mid(CIDNameLab.Text, 2, 1) = "#" Then
                    CIDNameLab.Text = Mid(CIDNameLab.Text, 3, 50)
                End If
                If Mid(CIDNameLab.Text, 1, 1) = "+" Then
                    CIDNameLab.Text = Mid(CIDNameLab.Text, 3, 50)
                End If
                answer = CIDNameLab.Text
                EditPhoneNo.Text = answer
            End If
        End If
        If (ListIncomingCall.SelectedIndex = -1) And (ListIncomingCall.Items.Count > 0) Then
            ListIncomingCall.SelectedIndex = 0
        End If
        AddToStatusLog("Call")
        ' caller.txt is rewritten for every incoming call with one "number_name" line.
        Kill("C:\SpPhone\bin\caller.txt")
        Using outputFile As New System.IO.StreamWriter("C:\SpPhone\bin\caller.txt", False)
            outputFile.WriteLine(EditPhoneNo.Text & "_" & CIDNameLab.Text)

        End Using
        ' In multi-line mode the call is always handed to AnswerTimer and the missed-call log
        ' below is never reached.
        If multiCallChk.Checked = False Then

        Else
            ' Line state is read from the label text, which must match these strings exactly. When
            ' both lines are busy, no slot is assigned.
            If (cidLine1.Text = "Line-1 : FREE") And (cidLine2.Text = "Line-2 : FREE") Then
                cidLogNum1.Text = answer
            End If
            If (cidLine1.Text = "Line-1 : FREE") And (cidLine2.Text = "Line-2 : FREE") Then
                callt.Text = "I"
            End If
            If (cidLine1.Text = "Line-1 : BUSY") And (cidLine2.Text = "Line-2 : FREE") Then
                cidLogNum2.Text = answer
            End If
            If (cidLine1.Text = "Line-1 : BUSY") And (cidLine2.Text = "Line-2 : FREE") Then
                callt1.Text = "I"
            End If
            If (cidLine1.Text = "Line-1 : BUSY") And (cidLine2.Text = "Line-2 : FREE") Then
                calllenLab1.Text = "0"
            End If
            If (cidLine2.Text = "Line-2 : BUSY") And (cidLine1.Text = "Line-1 : FREE") Then
                cidLogNum1.Text = answer
            End If
            e.displayName = ""
            AnswerTimer.Enabled = True
            Exit Sub
        End If

        If (cidLine1.Text = "Line-1 : FREE") And (cidLine2.Text = "Line-2 : FREE") Then
            cidLogNum1.Text = answer
        End If
        If (cidLine1.Text = "Line-1 : BUSY") And (cidLine2.Text = "Line-2 : FREE") Then
            cidLogNum2.Text = answer
        End If


        If cidLine1.Text = "Line-1 : BUSY" Then

            GoTo call2
        End If

        ' Answering is left to AnswerTimer rather than done inside this event.
        AnswerTimer.Enabled = True
        Exit Sub


call2:
        cidLogNum2.Text = answer
        ' After this, cidLine2 matches neither the FREE nor the BUSY text that the checks above
        ' compare against.
        cidLine2.Text = "Line-2 : "
        Dim q As DateTime = DateTime.Now

        Dim formatString2, formatString As String

        ' "hh" is the 12-hour clock with AM/PM, e.g. "02:05 PM".
        formatString = "hh:mm tt"
        Dim formattedtime As String = q.ToString(formatString)

        ' "/" is replaced by the current culture's date separator.
        formatString2 = "MM/dd/yy"
        Dim formatteddate As String = q.ToString(formatString2)
        callt1.Text = "M"
        wdir = "M"

        ' namee is a shared field, so "NA" also stays in it for later calls.
        If namee = "" Then
            namee = "NA"
        End If
        what = "2"
        milTxT.Text = q.ToString("MMddHHmmss")
        ' Columns: milTxT, number, 0, name, date, time, direction "M", then "2".
        Dim varCalllog = milTxT.Text & "," & cidLogNum2.Text & ",0," & Replace(Trim(namee), ",", " ") & "," & formatteddate & "," & formattedtime & "," & wdir & "," & what

        ' The same row is appended to two files, one named from dateTxT and one from dateTxT plus
        ' dayTxT. Append mode creates either file when it is missing.
        wtext = "C:\SpPhone\logs\" & dateTxT.Text & "calllog.csv"
        wfile = New StreamWriter(wtext, True)
        wfile.WriteLine(varCalllog)
        wfile.Close()
        wtext = "C:\SpPhone\logs\" & dateTxT.Text & dayTxT.Text & "calllog.csv"
        wfile2 = New StreamWriter(wtext, True)
        wfile2.WriteLine(varCalllog)
        wfile2.Close()

        ' Clears caller fields so the next call starts empty.
        missedCallLabel.Visible = True
        PhoneNumTxT.Text = ""
        cidLogNum2.Text = ""
        EditPhoneNo.Text = ""
        callt1.Text = ""
        CIDNameLab.Text = ""
        callName.Text = ""
    End Sub

    ''' <summary>
    ''' Counts processes whose name equals processName exactly (case-sensitive). True means another
    ''' copy runs beside this one. The count is also written to exelab.Text.
    ''' </summary>
    Private Function CheckForDuplicateProcess(ByVal processName As String) As Boolean
        ' This function requires the System.Diagnostics namespace.
        Dim procList As Process() = Process.GetProcesses()

        Dim foundCount As Integer = 0

        For Each proc As Process In procList
            ' Process Names do not include the ".exe" extension. Therefore,
            ' "Notepad.exe" would be found by looking for the String "Notepad" in the list.
            If proc.ProcessName.Equals(processName) Then
                foundCount = foundCount + 1
            End If
        Next

        exelab.Text = foundCount

        If foundCount > 1 Then
            Return True

        Else
            Return False
        End If
    End Function

    'Event handler for Form_Load event.
    'This is usually place to do initialization tasks upon program startup.
    '
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim procList As Process() = Process.GetProcesses()

        ' Display all the processes with their IDs and names.

        For Each proc As Process In procList
            appList.Items.Add(proc.ProcessName)
        Next
        ' The count left in exelab.Text decides, not the return value; a count of 2 or 3 disposes
        ' the form.
        CheckForDuplicateProcess("TasPhone")

        If exelab.Text = "2" Then
            Me.Dispose()
        End If

        If exelab.Text = "3" Then
            Me.Dispose()
        End If

        ' One entry per line, the first selected, so that the line handlers have a line before the
        ' phone is online; TimerTick keeps them up to date.
        m_nTotalLine = Val(EditTotalLine.Text)
        For nLine As Integer = 1 To m_nTotalLine
            ListLines.Items.Add("Line-" & nLine & " : FREE")
        Next
        ListLines.SelectedIndex = 0

        ' wide keeps the form width used at startup.
        wide = 324
        Me.Width = wide

        Me.Text = "TasPhone           v2.0.46"

    End Sub

    'Event handler for CheckStartConf Checkbox.
    'It checks if there are at least 2 phone lines in call when this check box is being checked by the user
    'If so, it starts the conference
    '
    Private Sub CheckStartConf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckStartConf.CheckedChanged
        Dim nPhoneLineCount As Integer

        nPhoneLineCount = 0
        For nLine As Integer = 0 To m_nTotalLine - 1
            If VaxSIPUserAgentOCX.IsLineBusy(nLine) Then
                nPhoneLineCount = nPhoneLineCount + 1
            End If
        Next
        ' Unchecking here raises CheckedChanged again, which passes because Checked is then False.
        If nPhoneLineCount < 2 And CheckStartConf.Checked = True Then
            CheckStartConf.Checked = False
            MessageBox.Show("Dial/receive more than one calls and then click start conference check box.", "VaxVoIP SDK")
            Exit Sub
        End If

    End Sub

    'Event handler for CheckMuteLineSPK Checkbox.
    'It enable/disable speaker playback to the current selected phone line
    Private Sub CheckMuteLineSPK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMuteLineSPK.CheckedChanged
        Dim nIndex As Integer

        nIndex = ListLines.SelectedIndex
        If Not VaxSIPUserAgentOCX.MuteLineSPK(nIndex, CheckMuteLineSPK.Checked) Then
            ErrorMessages()
            Exit Sub
        End If
        ' The cached state changes only after the SDK accepts, so it stays in step with the line.
        m_arrayMuteLineSPK(nIndex) = CheckMuteLineSPK.Checked
    End Sub

    'Event handler for CheckMuteLineMIC Checkbox.
    'It enable/disable recording to the current selected phone line
    Private Sub CheckMuteLineMIC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMuteLineMIC.CheckedChanged
        Dim nIndex As Integer

        nIndex = ListLines.SelectedIndex
        If Not VaxSIPUserAgentOCX.MuteLineMIC(nIndex, CheckMuteLineMIC.Checked) Then
            ErrorMessages()
            Exit Sub
        End If
        m_arrayMuteLineMIC(nIndex) = CheckMuteLineMIC.Checked
    End Sub


    'This function plays the ring tone.
    '
    Private Sub StartTone()
        Dim nPos As Integer


        nPos = calleridring.IndexOf("^")


        If multiCallChk.Checked = True Then

        Else
            If cidLine1.Text = "Line-1 : BUSY" Then


                Exit Sub
            End If

            If NoRingChk.Checked = True Then
                Exit Sub
            End If

            ' Single-line mode: Ring1 wins over Ring2. With neither checked, the default tone at
            ' call2 plays.
            If Ring1CheckBox.Checked = True Then
                PlaySound("ring1.wav", 0, SND_FILENAME Or SND_ASYNC Or SND_LOOP Or SND_NODEFAULT)
            End If
            If Ring1CheckBox.Checked = True Then

                Exit Sub
            End If
            If Ring2CheckBox.Checked = True Then
                PlaySound("ring2.wav", 0, SND_FILENAME Or SND_ASYNC Or SND_LOOP Or SND_NODEFAULT)
            End If
            If Ring2CheckBox.Checked = True Then

                Exit Sub
            End If

            GoTo call2
        End If

        If cidLine1.Text = "Line-1 : FREE" Then
            GoTo call2

        End If
        If cidLine1.Text = "Line-1 : BUSY" Then
            PlaySound("ring2.wav", 0, SND_FILENAME Or SND_ASYNC Or SND_LOOP Or SND_NODEFAULT)
        End If

        Exit Sub

call2:

        ' Index 0 or 1 plays ring.wav; e.g. "AB^C" gives 2 and plays ring3.wav.
        If nPos > 1 Then
            GoTo call3
        End If

        PlaySound("ring.wav", 0, SND_FILENAME Or SND_ASYNC Or SND_LOOP Or SND_NODEFAULT)
        Exit Sub
call3:
        PlaySound("ring3.wav", 0, SND_FILENAME Or SND_ASYNC Or SND_LOOP Or SND_NODEFAULT)
        Exit Sub

    End Sub

    'This function stop playing dial tone
    Private Sub StopTone()
        ' Passing Nothing stops the sound currently playing.
        PlaySound(Nothing, 0, 0)
    End Sub

    'This function start to play or stop playing dial tone according.
    Private Sub StartDialTone()

        If m_bPlayDialTone Then
            StartTone()
        End If
    End Sub

    'This function stop playing dial tone
    Private Sub StopDialTone()
        If m_bPlayDialTone Then
            StopTone()
        End If
    End Sub

    'Event Handler for CheckPlayDialTone
    'Enable/Disable play dial tone to the current selected line
    Private Sub CheckPlayDialTone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stops any playing tone before the flag changes, so disabling cannot leave a tone
        ' running.
        If m_bPlayDialTone Then
            StopTone()
        End If

        m_bPlayDialTone = CheckPlayDialTone.Checked
    End Sub

    'Event handler for CheckForceInbandDTMF Checkbox.
    'Enable Inband DTMF, when remote end is using RFC2833.
    Private Sub CheckForceInbandDTMF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForceInbandDTMF.CheckedChanged
        ' Applies to every line, not only the selected one.
        For nLine As Integer = 0 To m_nTotalLine - 1
            If CheckForceInbandDTMF.Checked Then
                VaxSIPUserAgentOCX.EnableForceInbandDTMF(nLine)
            Else
                VaxSIPUserAgentOCX.DisableForceInbandDTMF(nLine)
            End If
        Next
    End Sub

    'Event handler for OnFailToTransfer event of VaxSIPUserAgentOCX
    'This event is triggered if VaxSIPUserAgentOCX failed to transfer an outbound call
    Private Sub VaxSIPUserAgentOCX_OnFailToTransfer(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnFailToTransferEvent) Handles VaxSIPUserAgentOCX.OnFailToTransfer
        AddToStatusLog("Fail to Transfer: " & e.reasonPhrase)

    End Sub

    'Event handler for OnDisconnectCall event of VaxSIPUserAgentOCX
    'This event is triggered when the remote party ends the call; statlb hangs the line up and logs it
    Private Sub VaxSIPUserAgentOCX_OnDisconnectCall(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnDisconnectCallEvent) Handles VaxSIPUserAgentOCX.OnDisconnectCall
        ListLines.SelectedIndex = e.lineNo
        AddToStatusLog("Disconnected")
    End Sub

    'Event handler for OnFailToConnect event of VaxSIPUserAgentOCX
    'This event is triggered when the far end refuses the call
    Private Sub VaxSIPUserAgentOCX_OnFailToConnect(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnFailToConnectEvent) Handles VaxSIPUserAgentOCX.OnFailToConnect
        AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Response: " & e.reasonPhrase)
    End Sub

    'Event handler for CheckStartRecording Checkbox.
    'Starts recording the selected line into a .wav in the recordings folder, which hang-up saves
    'and renames; unchecking stops the recording.
    Private Sub CheckStartRecording_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckStartRecording.CheckedChanged
        Dim nSelectLine As Integer = ListLines.SelectedIndex
        If CheckStartRecording.Checked = False Then
            VaxSIPUserAgentOCX.StopRecording(nSelectLine)
            Exit Sub
        End If
        If Not VaxSIPUserAgentOCX.StartRecording(nSelectLine) Then
            ErrorMessages()
            CheckStartRecording.Checked = False
            Exit Sub
        End If
        recordNameTxT.Text = Now.ToString("MMddyyHHmmss") & ".wav"
        EditSaveFileName.Text = Trim(filePathTxt.Text) & "\" & recordNameTxT.Text
    End Sub

    'Event handler for CheckSpkMute Checkbox.
    Private Sub CheckSpkMute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSpkMute.CheckedChanged
        If Not VaxSIPUserAgentOCX.MuteSpk(CheckSpkMute.Checked) Then
            ErrorMessages()
        End If
    End Sub

    'Event handler for CheckMuteMic Checkbox.
    Private Sub CheckMuteMic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMuteMic.CheckedChanged
        If Not VaxSIPUserAgentOCX.MuteMic(CheckMuteMic.Checked) Then
            ErrorMessages()
        End If
    End Sub

    'Shows the speaker and mic levels while online.
    Private Sub ProgressTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressTimer.Tick
        SpkProgBar.Value = VaxSIPUserAgentOCX.GetSpkSoundLevel()
        MicProgBar.Value = VaxSIPUserAgentOCX.GetMicSoundLevel()
    End Sub

    'The voice settings below are passed to VaxSIPUserAgentOCX without an error message, as FirstStart
    'and the designer set some of them before the phone is online.
    Private Sub CheckAGC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAGC.CheckedChanged
        If CheckAGC.Checked Then
            VaxSIPUserAgentOCX.EnableAGC()
        Else
            VaxSIPUserAgentOCX.DisableAGC()
        End If
    End Sub

    Private Sub CheckMicBoost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMicBoost.CheckedChanged
        If CheckMicBoost.Checked Then
            VaxSIPUserAgentOCX.EnableMicBoost()
        Else
            VaxSIPUserAgentOCX.DisableMicBoost()
        End If
    End Sub

    Private Sub CheckEchoCancel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEchoCancel.CheckedChanged
        If CheckEchoCancel.Checked Then
            VaxSIPUserAgentOCX.EnableEchoNoiseCancellation()
        Else
            VaxSIPUserAgentOCX.DisableEchoNoiseCancellation()
        End If
    End Sub

    Private Sub CheckDisturb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckDisturb.CheckedChanged
        If CheckDisturb.Checked Then
            VaxSIPUserAgentOCX.EnableDonotDisturb()
        Else
            VaxSIPUserAgentOCX.DisableDonotDisturb()
        End If
    End Sub

    Private Sub CheckPlayRingTone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckPlayRingTone.CheckedChanged
        If CheckPlayRingTone.Checked Then
            VaxSIPUserAgentOCX.EnablePlayRingTone()
        Else
            VaxSIPUserAgentOCX.DisablePlayRingTone()
        End If
    End Sub

    'Event handler for the codec Checkboxes, with the codec numbers that BtnOnline selects:
    'GSM 6.10 = 0, iLBC = 1, G711 A-LAW = 2, G711 U-LAW = 3, G729 = 4.
    Private Sub CheckCodec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckGSM610.CheckedChanged, CheckiLBC.CheckedChanged, CheckG711A.CheckedChanged, CheckG711U.CheckedChanged, CheckG729.CheckedChanged
        Dim nCodec As Integer = Array.IndexOf(New CheckBox() {CheckGSM610, CheckiLBC, CheckG711A, CheckG711U, CheckG729}, sender)
        If sender.Checked Then
            VaxSIPUserAgentOCX.SelectVoiceCodec(nCodec)
        Else
            VaxSIPUserAgentOCX.DeselectVoiceCodec(nCodec)
        End If
    End Sub

    'Event handler for CheckAllowListenConf Checkbox.
    'When enabled, the PC will be able to hear the conference
    Private Sub CheckAllowListenConf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAllowListenConf.CheckedChanged
        Dim nIndex As Integer

        nIndex = ListLines.SelectedIndex
        ' ConfAllowLine sets listen and speak together, so both checkbox states are passed every
        ' time.
        If Not VaxSIPUserAgentOCX.ConfAllowLine(nIndex, CheckAllowListenConf.Checked, CheckAllowSpeakConf.Checked) Then
            ErrorMessages()
            Exit Sub
        End If
        m_arrayAllowListenConf(nIndex) = CheckAllowListenConf.Checked
    End Sub

    'Event handler for CheckAllowSpeakConf Checkbox.
    'When enabled, the PC will be able to talk with the parties in conference
    Private Sub CheckAllowSpeakConf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAllowSpeakConf.CheckedChanged
        Dim nIndex As Integer

        nIndex = ListLines.SelectedIndex
        If Not VaxSIPUserAgentOCX.ConfAllowLine(nIndex, CheckAllowListenConf.Checked, CheckAllowSpeakConf.Checked) Then
            ErrorMessages()
            Exit Sub
        End If
        m_arrayAllowSpeakConf(nIndex) = CheckAllowSpeakConf.Checked
    End Sub

    'This function convert ListenLeft and ListenRight value to one of the 0/1/2 value
    'Used to convert ListenLeft and ListenRight to 'listen channel' value for VaxSIPUserAgentOCX.SpkSetListenChannel
    'nListenChannel value: 0=left channel, 1=right channel, 2=both left and right channel
    Private Function SpkListenChannel(ByVal ListenLeft As Boolean, ByVal ListenRight As Boolean) As Short
        ' Both False also gives 2, the same as both True.
        If ListenLeft And Not ListenRight Then
            SpkListenChannel = 0
        ElseIf Not ListenLeft And ListenRight Then
            SpkListenChannel = 1
        Else
            SpkListenChannel = 2
        End If
    End Function


    'Event handler for Button BtnSendChatMsg
    'Send chat message to the user specified in EditSendChatUserName.Text
    'Type chat message to be sent to EditSendChatMsg.Text
    Private Sub BtnSendChatMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSendChatMsg.Click

        If EditSendChatUserName.Text.Length = 0 Then
            Exit Sub
        End If

        ' An empty user name returns silently.
        If Not VaxSIPUserAgentOCX.ChatSendMessageText(EditSendChatUserName.Text, EditSendChatMsg.Text, 101, 0) Then
            ErrorMessages()
            Exit Sub
        Else
            ' The input clears only on success, so failed text stays for resending.
            ListChatMsg.Items.Add("Me: " & EditSendChatMsg.Text)
            EditSendChatMsg.Text = ""
        End If
    End Sub

    'Event handler for Button BtnAddChatContact
    'Add chat contact, which user name is specified in EditChatContact.Text, to Chat List.
    Private Sub BtnAddChatContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddChatContact.Click

        If Not VaxSIPUserAgentOCX.ChatAddContact(EditChatContact.Text) Then
            'error adding chat contact to the vaxvoipsdk.
            ErrorMessages()
            Exit Sub
        Else
            ListChatContact.Items.Add(EditChatContact.Text)
            ' Selects the first contact when nothing is selected yet.
            If ListChatContact.SelectedIndex = -1 Then
                ListChatContact.SelectedIndex = 0
            End If

            EditChatContact.Text = ""
        End If
    End Sub

    'Event handler for Button BtnRemoveChatContact
    'Remove selected chat contact from VaxSIPUserAgentOCX and Clear the chat contact status and messages if they exists
    Private Sub BtnRemoveChatContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRemoveChatContact.Click

        If ListChatContact.SelectedIndex = -1 Then
            Exit Sub
        End If

        ' The contact's name, without the " [status]" that OnChatContactStatus adds to the item.
        If Not VaxSIPUserAgentOCX.ChatRemoveContact(Split(ListChatContact.Items(ListChatContact.SelectedIndex), " [")(0)) Then
            ErrorMessages()
            Exit Sub
        Else
            ' Removed from the list only after the SDK accepts the removal.
            ListChatContact.Items.RemoveAt(ListChatContact.SelectedIndex)
        End If
    End Sub

    'Event handler for combobox ComboMyChatStatus.
    'Change user status to the one being selected in the combo box
    Private Sub ComboMyChatStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboMyChatStatus.SelectedIndexChanged
        If ComboMyChatStatus.SelectedIndex = -1 Then
            Exit Sub
        End If

        ' The combo index is sent as the status id, so item order must follow the SDK's ids, the
        ' same numbering GetStatusText reads.
        If VaxSIPUserAgentOCX.ChatSetMyStatus(ComboMyChatStatus.SelectedIndex) = False Then
            ErrorMessages()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Unknown ids return "".
    ''' </summary>
    Private Function GetStatusText(ByVal StatusId As Integer) As String
        Dim StatusText As String
        StatusText = ""
        Select Case StatusId
            Case 0
                StatusText = "Online"
            Case 1
                StatusText = "Offline"
            Case 2
                StatusText = "Away"
            Case 3
                StatusText = "On the phone"
            Case 4
                StatusText = "Busy"
        End Select
        Return StatusText
    End Function

    'Event handler for OnChatContactStatus event of VaxSIPUserAgentOCX
    Private Sub VaxSIPUserAgentOCX_OnChatContactStatus(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnChatContactStatusEvent) Handles VaxSIPUserAgentOCX.OnChatContactStatus
        Dim sItem As String

        For i As Integer = 0 To ListChatContact.Items.Count - 1
            sItem = ListChatContact.Items(i)
            sItem = sItem.ToUpper
            ' Case-insensitive match of the name without the " [status]" suffix the item may carry.
            If Split(sItem, " [")(0) = e.userName.ToUpper Then
                ListChatContact.Items(i) = e.userName & " [" & GetStatusText(e.statusId) & "]"
            End If
        Next
    End Sub

    'Event handler for OnChatRecvMsgText event of VaxSIPUserAgentOCX
    Private Sub VaxSIPUserAgentOCX_OnChatRecvMsgText(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTextEvent) Handles VaxSIPUserAgentOCX.OnChatRecvMsgText
        Dim idx1 As Integer
        Dim idx2 As Integer

        ' Shows the text between the first ">" and the next "<", e.g. "<b>hi</b>" gives "hi". With
        ' no "<" after it, the rest of the text is shown. With no ">", the whole text is shown.
        idx1 = e.msgText.IndexOf(">")
        If idx1 = -1 Then
            ListChatMsg.Items.Add(e.userName & ": " & e.msgText)
        Else
            idx1 = idx1 + 1
            idx2 = e.msgText.IndexOf("<", idx1)
            If idx2 = -1 Then
                idx2 = e.msgText.Length
            End If
            ListChatMsg.Items.Add(e.userName & ": " & e.msgText.Substring(idx1, idx2 - idx1))
            ListChatMsg.TopIndex = ListChatMsg.Items.Count - 1
        End If
    End Sub

    'Event handler for OnChatRecvMsgTypingStart event of VaxSIPUserAgentOCX
    Private Sub VaxSIPUserAgentOCX_OnChatRecvMsgTypingStart(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTypingStartEvent) Handles VaxSIPUserAgentOCX.OnChatRecvMsgTypingStart
        LabelChatTyping.Text = e.userName & " is typing message"
    End Sub

    'Event handler for OnChatRecvMsgTypingStop event of VaxSIPUserAgentOCX
    Private Sub VaxSIPUserAgentOCX_OnChatRecvMsgTypingStop(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTypingStopEvent) Handles VaxSIPUserAgentOCX.OnChatRecvMsgTypingStop
        LabelChatTyping.Text = ""
    End Sub

    'Event handler for OnChatSendMsgTextFail event of VaxSIPUserAgentOCX
    Private Sub VaxSIPUserAgentOCX_OnChatSendMsgTextFail(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnChatSendMsgTextFailEvent) Handles VaxSIPUserAgentOCX.OnChatSendMsgTextFail
        AddToStatusLog("Send Message Fail.")
    End Sub

    'Event handler for OnChatSendMsgTextSuccess event of VaxSIPUserAgentOCX
    Private Sub VaxSIPUserAgentOCX_OnChatSendMsgTextSuccess(ByVal sender As System.Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnChatSendMsgTextSuccessEvent) Handles VaxSIPUserAgentOCX.OnChatSendMsgTextSuccess
        AddToStatusLog("Send Message Success.")
    End Sub

    'Event handler for CheckForwardCall Checkbox.
    'Allow user to forward all the incoming call to a particular destination, 
    'user can specify the destination in EditForwardCallPhoneNo textbox.
    Private Sub CheckForwardCall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForwardCall.CheckedChanged

        ' Only checking needs a number; the unchecking below raises this handler again.
        If EditForwardCallPhoneNo.Text = "" And CheckForwardCall.Checked Then
            MsgBox("Please enter a phone number.")
            CheckForwardCall.Checked = False
            Exit Sub
        End If

        ' The checked state is passed through, so unchecking turns forwarding off.
        If Not VaxSIPUserAgentOCX.ForwardCall(CheckForwardCall.Checked, EditForwardCallPhoneNo.Text) Then
            ErrorMessages()
            Exit Sub
        End If
    End Sub

    'Event handler for Radio Button 'Normal' of VC (Voice Changer)
    'Normal means no voice changer is applied
    Private Sub RadioVCNormal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VaxSIPUserAgentOCX.VoiceChanger(-1) 'VAXVOIPSDK_VOICECHANGER_NORMAL)
    End Sub


    'Event handler for Radio Button 'Grandpa' of VC (Voice Changer)
    Private Sub RadioVCGrandpa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VaxSIPUserAgentOCX.VoiceChanger(4) 'VAXVOIPSDK_VOICECHANGER_GRANDPA = 4 , Grandpa Voice Changer
    End Sub


    'Event handler for Radio Button 'Teen' of VC (Voice Changer)
    Private Sub RadioVCTeen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VaxSIPUserAgentOCX.VoiceChanger(8) 'VAXVOIPSDK_VOICECHANGER_TEEN = 8 , Teen Voice Changer
    End Sub


    'Event handler for Radio Button 'Household' of VC (Voice Changer)
    Private Sub RadioVCHouseHold_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VaxSIPUserAgentOCX.VoiceChanger(12) 'VAXVOIPSDK_VOICECHANGER_HOUSEHOLD = 12 , Household Voice Changer
    End Sub


    'Event handler for Radio Button 'Helium' of VC (Voice Changer)
    Private Sub RadioVCHelium_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VaxSIPUserAgentOCX.VoiceChanger(16) 'VAXVOIPSDK_VOICECHANGER_HELIUM = 16 , Helium Voice Changer
    End Sub


    'Event handler for Radio Button 'Chipmunk' of VC (Voice Changer)
    Private Sub RadioVCChipmunk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VaxSIPUserAgentOCX.VoiceChanger(20) 'VAXVOIPSDK_VOICECHANGER_CHIPMUNK = 20 , Chipmunk Voice Changer
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call SaveIniData()
    End Sub


    Public Sub LoadIniData()
        ' A failed read or conversion skips that line and leaves the control's current value.
        On Error Resume Next

        Dim fileName2 As String = "C:\SpPhone\bin\sphonesys.ini"
        cusNumber.Text = ReadINI("System", "cusNumber", fileName2)
        EditAccountDisplayName.Text = ReadINI("System", "Displayname", fileName2) 'get display name from ini file
        ' EditAccountUserName is stored under "AuthLogin" and EditAccountAuthLogin under "Login";
        ' SaveIniData uses the same pairing.
        EditAccountUserName.Text = ReadINI("System", "AuthLogin", fileName2) 'get user name from ini file
        EditAccountAuthLogin.Text = ReadINI("System", "Login", fileName2) 'get login name from ini file
        EditAccountAuthPassword.Text = ReadINI("System", "Password", fileName2) 'get password from ini file
        EditAccountDomain.Text = ReadINI("System", "SIPProxy", fileName2) 'get domain from ini file
        EditAccountSIPProxy.Text = ReadINI("System", "OutBoundProxy", fileName2) 'get proxy
        byteTxT.Text = ReadINI("System", "bytesize", fileName2) 'get byte size
        ' Empty values fall back to 15, "*97" and 5560.
        If byteTxT.Text = "" Then
            byteTxT.Text = "15"
        End If
        vmCodeTxT.Text = ReadINI("System", "vmcode", fileName2) 'get voicemail code
        If vmCodeTxT.Text = "" Then
            vmCodeTxT.Text = "*97"
        End If
        prefixTXT.Text = ReadINI("System", "prefix", fileName2) 'get prefix
        ' "1" gives Checked, matching the 0/1 that SaveIniData writes for recordall.
        RecordAllCalls.CheckState = ReadINI("System", "recordall", fileName2)
        filePathTxt.Text = ReadINI("System", "wavpath", fileName2)

        multiCallChk.Checked = ReadINI("System", "multiline", fileName2)
        Ring1CheckBox.Checked = ReadINI("System", "Ring1", fileName2)
        Ring2CheckBox.Checked = ReadINI("System", "Ring2", fileName2)
        NoRingChk.Checked = ReadINI("System", "NoRing", fileName2)
        Dim adm As String
        ' Only "1" in the Data section enables cusNumber; otherwise it keeps its designer state.
        adm = ReadINI("Data", "adminaccess", fileName2)
        If adm = "1" Then
            cusNumber.Enabled = True
        End If
        telCheck.CheckState = ReadINI("System", "usetel", fileName2)
        CheckBox1.CheckState = ReadINI("System", "randomport", fileName2)
        portLabel.Text = ReadINI("System", "portnumber", fileName2)
        If portLabel.Text = "" Then
            portLabel.Text = "5560"
        End If
        CheckBox2.CheckState = ReadINI("System", "copytoclipboard", fileName2)


        Dim bt As DateTime = DateTime.Now

        Dim strFormat As String
        strFormat = "ss"
        Dim formattedstr As String = bt.ToString(strFormat)
        ' Random port is "57" plus the current seconds, 5700 to 5759, e.g. 09 seconds gives 5709.
        If CheckBox1.CheckState = CheckState.Checked Then
            portLabel.Text = "57" & formattedstr

        End If

        ' Unchecked always resets to 5560, overriding the stored port; the indeterminate state
        ' keeps the stored value.
        If CheckBox1.CheckState = CheckState.Unchecked Then
            portLabel.Text = "5560"

        End If
    End Sub

    Private Sub SaveSettings2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSettings2.Click
        Call SaveIniData()
        MsgBox("Change Saved.")
    End Sub

    Public Sub SaveIniData()
        Dim fileName As String = "C:\SpPhone\bin\sphonesys.ini"
        ' A failed write is skipped and the remaining keys are still written.
        On Error Resume Next
        Dim whatCall As String = "0"
        ' recordall is stored as 1 or 0.
        If RecordAllCalls.Checked = True Then
            whatCall = 1
        End If
        If RecordAllCalls.Checked = False Then
            whatCall = 0
        End If


            WriteINI("System", "cusNumber", cusNumber.Text, fileName)
            WriteINI("System", "Displayname", EditAccountDisplayName.Text, fileName)
            WriteINI("System", "AuthLogin", EditAccountUserName.Text, fileName)
            WriteINI("System", "Login", EditAccountAuthLogin.Text, fileName)
            WriteINI("System", "Password", EditAccountAuthPassword.Text, fileName)
            WriteINI("System", "SipProxy", EditAccountDomain.Text, fileName)
            WriteINI("System", "OutBoundProxy", EditAccountSIPProxy.Text, fileName)
            WriteINI("System", "byteSize", Trim(byteTxT.Text), fileName)
            WriteINI("System", "prefix", Trim(prefixTXT.Text), fileName)
            WriteINI("System", "vmcode", Trim(vmCodeTxT.Text), fileName)
            WriteINI("System", "recordall", whatCall, fileName)
            WriteINI("System", "wavpath", filePathTxt.Text, fileName)

            WriteINI("System", "multiline", multiCallChk.Checked, fileName)
            WriteINI("System", "InbandDTMF", CheckForceInbandDTMF.Checked, fileName)
            WriteINI("System", "Ring1", Ring1CheckBox.Checked, fileName)
            WriteINI("System", "Ring2", Ring2CheckBox.Checked, fileName)
            WriteINI("System", "NoRing", NoRingChk.Checked, fileName)
            WriteINI("System", "randomport", CheckBox1.CheckState, fileName)
            WriteINI("System", "portnumber", portLabel.Text, fileName)
            WriteINI("System", "copytoclipboard", CheckBox2.CheckState, fileName)
            WriteINI("System", "usetel", telCheck.CheckState, fileName)
            If telCheck.Checked = True Then
                clickcalltimer.Enabled = True
            End If

        WriteINI("System", "Displayname", EditAccountDisplayName.Text, fileName)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' Settings load only when CheckIni reports True for the file.
            If CheckIni("C:\SpPhone\bin\sphonesys.ini") = True Then
                LoadIniData()
            End If


    End Sub
End Class
