' Drives calls through the VaxSIPUserAgentOCX control: it binds a SIP port, opens voice lines on
' RTP ports, dials, accepts or rejects incoming calls, sends keypad tones, hangs up, and handles
' recording and wave playback. Most actions read the target line from ListLines.SelectedIndex and
' call one control method. When that method returns False, ErrorMessages reads the control's last
' error code and shows a message. InitVaxVoIPObject searches for a SIP port below 7000, the number
' where OpenLines starts its RTP ports. Incoming calls live in two list boxes, display text and
' call id, kept aligned by index. Hangup appends a call record to two CSV logs and saves any
' pending recording.
Imports System.Runtime.InteropServices
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Demo UI"

    ''' <summary>
    ''' Caller-name box: hangup hides it, logs its text (or NA when empty) and then clears it.
    ''' </summary>
    Public WithEvents CidnameTxT As System.Windows.Forms.TextBox

    Public WithEvents Ring1CheckBox As System.Windows.Forms.CheckBox
    Public WithEvents NoRingChk As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Maps the control's last error code to a message box. Codes 11, 14 to 19, 21, 29 to 32 and 39
    ''' show nothing, and so does any code outside 10 to 43. Cases 14 to 17 are empty, and VB cases
    ''' never fall through, so those codes show nothing either.
    ''' </summary>
    Private Sub ErrorMessages()
        Select Case VaxSIPUserAgentOCX.GetVaxObjectError()
            Case 10
                MsgBox("You are not Online, please click the 'Online' button first.")
            Case 11
                '// still under progress. do nothing
            Case 12
                MsgBox("License Key is not valid.")
            Case 13
                MsgBox("Fail to initialize VaxVoIP task window.")
            Case 14
            Case 15
            Case 16
            Case 17
            Case 18
                '// still under progress. do nothing
            Case 19
                '// still under progress. do nothing
            Case 20
                MsgBox("Recording media initialization fail.")
            Case 21
                '// still under progress. do nothing
            Case 22
                MsgBox("Provided SIP URI is not valid.")
            Case 23
                MsgBox("Codec is not supported.")
            Case 24
                MsgBox("Error to create SDP (Session Description Protocol) request.")
            Case 25
                MsgBox("Error to create CONNECTION request. Please check the provided SIP URI is valid.")
            Case 26
                MsgBox("Error to create REGISTER request. Please check the provided SIP URI is valid.")
            Case 27
                MsgBox("Error to create UN-REGISTER request. Please check the provided SIP URI is valid.")
            Case 28
                MsgBox("Error to create DISCONNECT request.")
            Case 29
                '// still under progress. do nothing
            Case 30
                '// still under progress. do nothing
            Case 31
                '// still under progress. do nothing
            Case 32
                '// still under progress. do nothing
            Case 33
                MsgBox("Provided value is not valid.")
            Case 34
                MsgBox("Selected line is not in voice session.")
            Case 35
                MsgBox("Fail to read wave file.")
            Case 36
                MsgBox("Fail to write wave file.")
            Case 37
                MsgBox("Unsupported wave file format.")
            Case 38
                MsgBox("Error to create CANCEL request.")
            Case 39
                '// still under progress. do nothing
            Case 40
                MsgBox("Unable to find contact or contact is not added.")
            Case 41
                MsgBox("Remote user is not online or remote user is failed to subscribe to the SIP SERVER")

            Case 42
                MsgBox("Error to create chat status message.")
            Case 43
                MsgBox("Error to create add contact message.")
        End Select
    End Sub

    ''' <summary>
    ''' Binds the SIP agent to the first usable local port, starting from the number in portLabel
    ''' and counting up. Error 11 from InitializeEx means try the next port; any other error shows
    ''' its message and stops the search. Example: portLabel 5060 tries 5060, 5061 and so on until
    ''' one succeeds or 7000 is reached. Returns True only when a port was bound.
    ''' </summary>
    Private Function InitVaxVoIPObject(ByVal MyIP As String) As Boolean
        InitVaxVoIPObject = False

        ' Val gives 0 for empty or non-numeric text, so the search would then start at port 0.
        Dim MyVaxPortNo As Integer = Val(portLabel.Text)

        While MyVaxPortNo < 7000
            InitVaxVoIPObject = VaxSIPUserAgentOCX.InitializeEx(False, MyIP, MyVaxPortNo, Me.EditAccountUserName.Text, Me.EditAccountAuthLogin.Text, Me.EditAccountAuthPassword.Text, Me.EditAccountDisplayName.Text, Me.EditAccountDomain.Text, Me.EditAccountSIPProxy.Text, "", Me.CheckCaptureSoundDevice.Checked, m_nTotalLine)

            If InitVaxVoIPObject = False Then
                If 11 <> VaxSIPUserAgentOCX.GetVaxObjectError() Then
                    ErrorMessages()
                    Exit While
                End If
            Else
                Exit While
            End If
            MyVaxPortNo = MyVaxPortNo + 1
        End While

        ' Reached when the ports ran out or the start was already 7000 or more. An early exit on
        ' another error leaves the port below 7000, so this message is not added to that one.
        If MyVaxPortNo >= 7000 Then
            MsgBox("Can not open SIP communication port.")
            InitVaxVoIPObject = False
        End If
    End Function

    Private Function OpenLines(ByVal MyIP As String, ByVal TotalNoOfLine As Integer) As Boolean
        OpenLines = False
        Dim nRtpPortNo As Integer = 7000
        Dim nErrorCount As Integer = 0
        Dim nCurrentLine As Integer = 0
        For nCurrentLine = 0 To TotalNoOfLine - 1

            OpenLines = VaxSIPUserAgentOCX.OpenLine(nCurrentLine, False, MyIP, nRtpPortNo)

            If OpenLines = False Then
                If 11 <> VaxSIPUserAgentOCX.GetVaxObjectError() Then
                    ErrorMessages()
                    Exit For
                Else
                    nErrorCount = nErrorCount + 1
                    ' Undoing the loop's increment makes the For retry this same line index, while
                    ' nRtpPortNo still moves on below.
                    nCurrentLine = nCurrentLine - 1
                End If
            End If

            nRtpPortNo = nRtpPortNo + 2
            ' Gives up after TotalNoOfLine + 1000 failed ports, e.g. 1002 failures for two lines.
            If nErrorCount >= TotalNoOfLine + 1000 Then
                MsgBox("Unable to open RTP communication port.")
                OpenLines = False
                Exit For
            End If
        Next
    End Function


    Private Sub BtnDial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDial.Click
        If cidLine1.Text = "Line-1 : BUSY" Then
        ElseIf EditPhoneNo.Text = "" Then
            Statustxt.Text = "Please enter a telephone number."

        Else

            ListLines.SelectedIndex = 0
            Dim line As Integer = 0
            line = FindLine()
            If line = -1 Then
                Exit Sub
            End If
            CIDNameLab.Text = ""
            Dim i As Integer
            Dim b As Integer
            Dim str1 As String = EditPhoneNo.Text
            Dim intLen As Integer
            intLen = Len(str1)
            Dim ch As String = ""
            Dim result As String = ""
            For i = 1 To intLen
                ch = Mid(str1, i, 1)
                b = Asc(ch)
                ' Asc(0) and Asc(9) take the first character of the numbers turned to text, so
                ' only the digits 0 to 9 survive. For example, (555) 123-4567 becomes 5551234567,
                ' and * # + are dropped as well.
                If (b < Asc(0)) Or (b > Asc(9)) Then ch = ""
                result = result & ch
            Next

            EditPhoneNo.Text = result

            ' Each audio combo's index minus one is passed as the device, so the first entry of
            ' each combo gives -1.
            Dim Success As Boolean = VaxSIPUserAgentOCX.DialCall(line, prefixTXT.Text + EditPhoneNo.Text, ComboAudioIn.SelectedIndex - 1, ComboAudioOut.SelectedIndex - 1)

            If Success = False Then
                ErrorMessages()
            Else
                AddToStatusLog("Line-" & Str(line + 1) & ": Dialing.")
                ListLines.Items.Item(line) = "Line-" & Trim(Str(line + 1)) & " : CONNECTING"
                BtnHangUp.Visible = True

            End If
            ' From here the steps run whether DialCall succeeded or not: the digits are copied,
            ' lastnumbercalled.txt is overwritten with them, and the status and direction fields
            ' are set.
            PhoneNumTxT.Text = EditPhoneNo.Text

            'choose to use wherever
            Dim path As String = "C:\SpPhone\bin\lastnumbercalled.txt"

            'make a writer, this points to the file you created
            'true is append to end of file; false = ovewrite

            Dim sw As New System.IO.StreamWriter(path, False)
            'write directly to the file
            sw.WriteLine(EditPhoneNo.Text)
            'close the writer
            sw.Close()

            Statustxt.Text = "Calling - " & Me.EditPhoneNo.Text

            ' Hangup writes wdir as the seventh field of its call log line, so the log records
            ' this call as O.
            wdir = "O"
            callt.Text = "O"
            callt1.Text = "O"


            If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
                cidLogNum1.Text = EditPhoneNo.Text
            End If
            If cidLine1.Text = "Line-1 : BUSY" And cidLine2.Text = "Line-2 : FREE" Then
                cidLogNum2.Text = EditPhoneNo.Text
            End If

        End If
    End Sub

    ''' <summary>
    ''' Hangup also triggers this through PerformClick, emptying the status log after a call.
    ''' </summary>
    Private Sub BtnClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearLog.Click
        ListStatusLog.Items.Clear()
    End Sub

    ''' <summary>
    ''' Each digit key appends its digit while the number is under 14 characters. It also sends the
    ''' digit unconditionally as a DTMF tone on the selected line, so digits pressed during a call
    ''' reach the remote side as well.
    ''' </summary>
    Private Sub BtnDialPad1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad1.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "1"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "1")
    End Sub

    Private Sub BtnDialPad2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad2.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "2"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "2")
    End Sub

    Private Sub BtnDialPad3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad3.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "3"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "3")
    End Sub

    Private Sub BtnDialPad4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad4.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "4"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "4")
    End Sub

    Private Sub BtnDialPad5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad5.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "5"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "5")
    End Sub

    Private Sub BtnDialPad6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad6.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "6"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "6")
    End Sub
    Private Sub BtnDialPad7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad7.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "7"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "7")
    End Sub

    Private Sub BtnDialPad8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad8.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "8"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "8")
    End Sub

    Private Sub BtnDialPad9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad9.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "9"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "9")
    End Sub

    ''' <summary>
    ''' Star and pound are sent as tones only and are never added to the number; the dial filter
    ''' would strip them anyway.
    ''' </summary>
    Private Sub BtnDialPadStar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPadStar.Click
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "*")
    End Sub

    Private Sub BtnDialPad0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPad0.Click
        If Len(EditPhoneNo.Text) < 14 Then
            EditPhoneNo.Text = EditPhoneNo.Text & "0"
        End If
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "0")
    End Sub

    Private Sub BtnDialPadNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDialPadNo.Click
        VaxSIPUserAgentOCX.DigitDTMF(ListLines.SelectedIndex, "#")
    End Sub

    ''' <summary>
    ''' Ends the call on the selected line, logs it and resets the call fields. On Error Resume Next
    ''' skips any statement that raises an error, such as a failed file write, and the rest still
    ''' runs.
    ''' </summary>
    Private Sub BtnHangup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHangUp.Click
        On Error Resume Next
        EditPhoneNo.Focus()
        CidnameTxT.Visible = False
        RedialClick.Enabled = True

        Dim DateR As String
        Dim Timer As String
        Dim s As String
        Dim keyval As String
        Dim path As String = "C:\SpPhone\clicktocall\hangup.txt"
        WriteINI("System", "command", "hangup", path)
        Dim nSelectedLine As Integer = ListLines.SelectedIndex

        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.Disconnect(nSelectedLine)
        If bSuccess = False Then
            ErrorMessages()
        End If

        ' Runs even when Disconnect failed, after its error message.
        StopDialTone()

        'populate log
        Dim now As DateTime = DateTime.Now
        Dim myFormat2 As String = "hh:mm tt"
        Dim myFormat1 As String = "MM/dd/yy"
        DateR = now.ToString(myFormat1)

        Timer = now.ToString(myFormat2)
        Dim cidlogline1 As String = "NO CID"
        ' Any selected line other than 0 or 1 logs NO CID as the number.
        If nSelectedLine = 0 Then
            cidlogline1 = cidLogNum1.Text
        End If
        If nSelectedLine = 1 Then
            cidlogline1 = cidLogNum2.Text
        End If

        namee = CidnameTxT.Text

        If namee = "" Then
            namee = "NA"
        End If


        keyval = "1"
        ' Unlike the 12-hour time field, this id uses the 24-hour HH and includes seconds, giving
        ' ten digits from the MMddHHmmss format.
        milTxT.Text = now.ToString("MMddHHmmss")

        ' Eight comma-separated fields with no quoting; a comma in the caller name becomes a space.
        s = milTxT.Text & "," & cidlogline1 & "," & calllenLab.Text & "," & Replace(Trim(namee), ",", " ") & "," & DateR & "," & Timer & "," & wdir & "," & keyval


        ' The same record goes to two files, one named with dateTxT and one with dateTxT plus
        ' dayTxT. StreamWriter with True appends, and creates a file that does not exist yet.
        path = "C:\SpPhone\logs\" + dateTxT.Text + "calllog.csv"

        Dim sw As New System.IO.StreamWriter(path, True)

        sw.WriteLine(s)
        'close the writer
        sw.Close()

        path = "C:\SpPhone\logs\" + dateTxT.Text + dayTxT.Text + "calllog.csv"

        Dim sw41 As New System.IO.StreamWriter(path, True)

        sw41.WriteLine(s)
        'close the writer
        sw41.Close()

        Me.EditPhoneNo.Text = ""
        Me.CidnameTxT.Text = ""
        Me.BtnHangUp.Visible = False

        ' Saving the recording here has no effect when EditSaveFileName is empty, because that
        ' handler exits early.
        BtnSaveToWaveFile.PerformClick()
        Me.BtnClearLog.PerformClick()
        Me.CallStateTxT.Text = ""
        Me.lisCallTxT.Text = ""
        Me.CIDNameLab.Text = ""
        Me.callName.Text = ""
        ' The number slots are emptied only once both lines show FREE, so a call still up on the
        ' other line keeps its number for its own hangup log.
        If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
            cidLogNum1.Text = ""
            cidLogNum2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Discards the audio buffered for the selected line's recording; a successful save does the
    ''' same after writing the file.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer.Click
        Dim nSelectLine As Integer = ListLines.SelectedIndex
        VaxSIPUserAgentOCX.ResetRecording(nSelectLine)
    End Sub

    ''' <summary>
    ''' Writes the selected line's recording to the path in EditSaveFileName, then renames it and
    ''' clears the recording state. Nothing happens when no file name is set.
    ''' </summary>
    Private Sub BtnSaveToWaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile.Click
        If EditSaveFileName.Text = "" Then
            Exit Sub
        End If

        Dim mycid As String
        Dim nSelectLine As Integer = ListLines.SelectedIndex
        mycid = ""
        ' The caller id comes from the text box on recordnamefrm, a separate form.
        mycid = recordnamefrm.recordnameTxT.Text
        Dim logNamer As String = Trim(filePathTxt.Text) + "\" + mycid + recordNameTxT.Text
        ' logNamer is only shown in EditSaveFileName1; the recording itself is saved to
        ' EditSaveFileName.
        EditSaveFileName1.Text = logNamer
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.SaveRecordingToWaveFile(nSelectLine, EditSaveFileName.Text)

        If bSuccess = False Then
            ErrorMessages()
        Else
            ' The new name carries no folder, so the file stays where EditSaveFileName points, named
            ' from the caller id, the caller name and recordNameTxT separated by spaces. When a file
            ' of that name is already there, the recording keeps its saved name.
            Try
                My.Computer.FileSystem.RenameFile(EditSaveFileName.Text, mycid + " " + CIDNameLab.Text + " " + recordNameTxT.Text)
            Catch ex As System.IO.IOException
            End Try
            ' The buffer is reset only after a successful save, so after a failure the audio stays
            ' for another try.
            VaxSIPUserAgentOCX.ResetRecording(nSelectLine)
            CheckStartRecording.Checked = False
            EditSaveFileName.Text = ""
            recordnamefrm.recordnameTxT.Text = ""
            recordClick.Enabled = False
            mycid = ""
            CIDNameLab.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Removes one incoming call from the two lists, which must stay aligned so that entry n of
    ''' ListIncomingCall matches id n of ListIncomingCallIds. FindString returns the first id that
    ''' starts with CallId, ignoring case.
    ''' </summary>
    Private Sub RemoveCallIdFromList(ByVal CallId As String)
        Dim nIdx As Integer = ListIncomingCallIds.FindString(CallId)
        If nIdx = -1 Then Exit Sub
        ' Both lists lose the same index, which keeps them aligned.
        ListIncomingCall.Items.RemoveAt(nIdx)
        ListIncomingCallIds.Items.RemoveAt(nIdx)
        Statustxt.Text = ""
        CIDNameLab.Text = ""
        EditPhoneNo.Text = ""
        callName.Text = ""
    End Sub

    ''' <summary>
    ''' Answers the selected incoming call on a line from FindLine, using the same device indexes as
    ''' dialing. It then stops the ring tone, drops the call from both lists and selects the next
    ''' waiting call.
    ''' </summary>
    Private Sub BtnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAccept.Click
        Dim nIdx As Integer = ListIncomingCall.SelectedIndex
        If nIdx = -1 Then Exit Sub
        Dim CallId As String = CType(ListIncomingCallIds.Items.Item(nIdx), String)

        Dim nLine As Integer
        nLine = FindLine()
        If nLine = -1 Then
            Exit Sub
        End If

        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.AcceptCall(nLine, CallId, ComboAudioIn.SelectedIndex - 1, ComboAudioOut.SelectedIndex - 1)

        If bSuccess = False Then
            ErrorMessages()
        Else
            StopTone()
            RemoveCallIdFromList(CallId)

            ' Removing the selected item leaves no selection, so the first remaining call is
            ' selected for the next Accept or Reject.
            If Me.ListIncomingCall.SelectedIndex = -1 And Me.ListIncomingCall.Items.Count > 0 Then
                Me.ListIncomingCall.SelectedIndex = 0
            End If
            ListLines.Items.Item(nLine) = "Line-" & Trim(Str(nLine + 1)) & " : CONNECTING"
            BtnHangUp.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Declines the selected incoming call by its id; no line is needed, so FindLine is not called.
    ''' </summary>
    Private Sub BtnReject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReject.Click
        Dim nIdx As Integer = ListIncomingCall.SelectedIndex
        If nIdx = -1 Then Exit Sub
        Dim CallId As String = CType(ListIncomingCallIds.Items.Item(nIdx), String)

        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.RejectCall(CallId)

        If bSuccess = False Then
            ErrorMessages()
        Else
            StopTone()
            RemoveCallIdFromList(CallId)

            If Me.ListIncomingCall.SelectedIndex = -1 And Me.ListIncomingCall.Items.Count > 0 Then
                Me.ListIncomingCall.SelectedIndex = 0
            End If
            Statustxt.Text = ""
            CIDNameLab.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Opens EditPlayFileName for playback on the selected line; the rewind, pause and forward
    ''' buttons then act on that line's wave.
    ''' </summary>
    Private Sub BtnSetPlayFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetPlayFile.Click
        Dim nSelectedLine As Integer = ListLines.SelectedIndex
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.PlayWaveOpen(nSelectedLine, EditPlayFileName.Text)
        If bSuccess = False Then
            ErrorMessages()
        End If
    End Sub

    Private Sub BtnPlayRewind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlayRewind.Click
        Dim nSelectedLine As Integer = ListLines.SelectedIndex
        ' Moves the play position back by 2 from where it is now, the reverse of the forward
        ' button.
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.PlayWaveSkipTo(nSelectedLine, VaxSIPUserAgentOCX.PlayWavePosition(nSelectedLine) - 2)
        If bSuccess = False Then
            ErrorMessages()
        End If
    End Sub

    Private Sub BtnPlayPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlayPause.Click
        Dim nSelectedLine As Integer = ListLines.SelectedIndex
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.PlayWavePause(nSelectedLine)
        If bSuccess = False Then
            ErrorMessages()
        End If
    End Sub

    Private Sub BtnPlayForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlayForward.Click
        Dim nSelectedLine As Integer = ListLines.SelectedIndex
        ' Steps on 2 from the current play position.
        Dim bSuccess As Boolean = VaxSIPUserAgentOCX.PlayWaveSkipTo(nSelectedLine, VaxSIPUserAgentOCX.PlayWavePosition(nSelectedLine) + 2)
        If bSuccess = False Then
            ErrorMessages()
        End If
    End Sub

#End Region
End Class
