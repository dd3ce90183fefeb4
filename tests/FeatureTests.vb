''' <summary>Jobs 14 to 22: recording, sound and voice settings, conference, chat, forwarding, play-wave, click-to-call and clipboard.</summary>
Public Class FeatureTests

    <Fact>
    Public Sub RecordedCallIsSavedUnderItsNameAtHangUp()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 ' A path of only whitespace is expected to fall back to the default messages
                 ' folder, so the next assertion checks the replaced text, not the blank that was
                 ' typed.
                 main.filePathTxt.Text = " "
                 Assert.Equal("C:\SpPhone\messages", main.filePathTxt.Text)
                 main.CheckStartRecording.Checked = True
                 Assert.Contains("StartRecording 0", Told(main))
                 Dim name As String = main.recordNameTxT.Text
                 Assert.EndsWith(".wav", name)
                 Assert.Equal("C:\SpPhone\messages\" & name, main.EditSaveFileName.Text)
                 ' The name typed in the record-name window becomes a prefix. With Sales and a
                 ' generated N.wav, hang-up must write Sales, two spaces, then N.wav in the
                 ' working folder, with a RIFF/WAVE header.
                 TasPhone.My.MyProject.Forms.recordnamefrm.recordnameTxT.Text = "Sales"
                 main.BtnHangUp.PerformClick()
                 Dim wave() As Byte = File.ReadAllBytes("Sales  " & name)
                 Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(wave, 0, 4))
                 Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(wave, 8, 4))
                 ' Hang-up is expected to clear the recording box, the save path and the
                 ' record-name window, so the next call starts with no prefix.
                 Assert.False(main.CheckStartRecording.Checked)
                 Assert.Equal("", main.EditSaveFileName.Text)
                 Assert.Equal("", TasPhone.My.MyProject.Forms.recordnamefrm.recordnameTxT.Text)
                 main.BtnResetRecordingBuffer.PerformClick()
                 Assert.Equal("ResetRecording 0", Told(main).Last())

                 ' Pump lets the form's events and timers run for a little over a second before
                 ' the next dial.
                 Pump(1100)
                 main.EditPhoneNo.Text = "2125550123"
                 main.BtnDial.PerformClick()
                 main.CheckStartRecording.Checked = True
                 name = main.recordNameTxT.Text
                 ' With the prefix now empty, the target is two spaces plus the new name. A file
                 ' already there must keep its contents, and the recording must appear in the
                 ' messages folder instead.
                 File.WriteAllText("  " & name, "older")
                 main.BtnHangUp.PerformClick()
                 Assert.Equal("older", File.ReadAllText("  " & name))
                 Assert.True(File.Exists("C:\SpPhone\messages\" & name))
                 Assert.Equal("", main.EditSaveFileName.Text)

                 Pump(1100)
                 main.EditPhoneNo.Text = "2125550123"
                 main.BtnDial.PerformClick()
                 ' A folder that cannot be written to should produce exactly one message box and
                 ' nothing else.
                 main.filePathTxt.Text = "missing/folder"
                 main.CheckStartRecording.Checked = True
                 main.BtnHangUp.PerformClick()
                 Assert.Equal({"Fail to write wave file."}, Messages.ToArray())
             End Sub)
    End Sub

    <Fact>
    Public Sub RecordAllCallsStartsRecordingAnAcceptedCall()
        OnUI(Sub()
                 Dim main = Online()
                 main.RecordAllCalls.Checked = True
                 main.VaxSIPUserAgentOCX.RaiseIncomingCall("call-1", "Jane Roe", "2125550144")
                 main.Button5.PerformClick()
                 Assert.True(main.CheckStartRecording.Checked)
                 Assert.Contains("StartRecording 0", Told(main))
                 Assert.True(main.recordClick.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub RecordingOfflineIsRefused()
        OnUI(Sub()
                 Dim main = Start()
                 ' Start leaves the phone offline, so ticking the box must be undone and explained
                 ' in a single message.
                 main.CheckStartRecording.Checked = True
                 Assert.Equal({"You are not Online, please click the 'Online' button first."}, Messages.ToArray())
                 Assert.False(main.CheckStartRecording.Checked)
                 Assert.Equal("", main.EditSaveFileName.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SoundAndVoiceSettingsReachTheControl()
        OnUI(Sub()
                 Dim main = Online()
                 ' Going online should show no message box, so any message after this point would
                 ' come from one of the settings below.
                 Assert.Empty(Messages)
                 main.CheckSpkMute.Checked = True
                 main.CheckMuteMic.Checked = True
                 ' Unticking and then reticking G729 is expected to produce a deselect and then a
                 ' select of codec 4, in that order.
                 main.CheckG729.Checked = False
                 main.CheckG729.Checked = True
                 main.CheckEchoCancel.Checked = False
                 main.CheckAGC.Checked = True
                 main.CheckMicBoost.Checked = True
                 main.CheckDisturb.Checked = True
                 main.CheckPlayRingTone.Checked = False
                 main.CheckForceInbandDTMF.Checked = True
                 ' Only the last eleven entries are compared: one per change above plus the extra
                 ' DTMF entry. Whatever going online logged earlier is ignored.
                 Assert.Equal({"MuteSpk True", "MuteMic True", "DeselectVoiceCodec 4", "SelectVoiceCodec 4", "DisableEchoNoiseCancellation", "EnableAGC", "EnableMicBoost",
                               "EnableDonotDisturb", "DisablePlayRingTone", "EnableForceInbandDTMF 0", "EnableForceInbandDTMF 1"}, Told(main).Skip(Told(main).Count - 11).ToArray())
                 Assert.Empty(Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub MoreSettingsAreSavedAndReadBack()
        OnUI(Sub()
                 Dim main = Start()
                 main.MoreToolStripMenuItem.PerformClick()
                 ' The More menu item is expected to move the settings panel to left 324.
                 Assert.Equal(324, main.MoreSettings.Left)
                 main.Ring1CheckBox.Checked = True
                 main.RecordAllCalls.Checked = True
                 ' Saving writes the ring and record-all choices to sphonesys.ini and reports one
                 ' message.
                 main.SaveSettings2.PerformClick()
                 Assert.Equal({"Change Saved."}, Messages.ToArray())
                 main.soundCard.PerformClick()
                 ' The saved ini text is copied into a new working folder and a new form is
                 ' started, so the checks below read the values back from the file rather than
                 ' from the old form.
                 main = Start(New Dictionary(Of String, String) From {{"C:\SpPhone\bin\sphonesys.ini", File.ReadAllText("C:\SpPhone\bin\sphonesys.ini")}})
                 Assert.True(main.Ring1CheckBox.Checked)
                 Assert.False(main.Ring2CheckBox.Checked)
                 Assert.True(main.RecordAllCalls.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub ConferenceNeedsTwoBusyLines()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 ' With only one busy line, the box must refuse to stay ticked and say why.
                 main.CheckStartConf.Checked = True
                 Assert.False(main.CheckStartConf.Checked)
                 Assert.Equal({"Dial/receive more than one calls and then click start conference check box."}, Messages.ToArray())
                 main.EditTransferPhoneNo.Text = "2125550124"
                 ' Transferring to a second number puts a second line in use, after which the
                 ' conference box is allowed to stay ticked.
                 main.CallTranClick.PerformClick()
                 main.CheckStartConf.Checked = True
                 Assert.True(main.CheckStartConf.Checked)
                 main.CheckAllowSpeakConf.Checked = False
                 main.CheckMuteLineSPK.Checked = True
                 main.CheckMuteLineMIC.Checked = True
                 ' Each conference option is expected to reach the control as one entry, in the
                 ' order the boxes were changed.
                 Assert.Equal({"ConfAllowLine True False 1", "MuteLineSPK True 1", "MuteLineMIC True 1"}, Told(main).Skip(Told(main).Count - 3).ToArray())
                 ' Only the first refusal should have shown a message.
                 Assert.Single(Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub ChatAddsSendsReceivesAndRemoves()
        OnUI(Sub()
                 Dim main = Online()
                 Dim sip = main.VaxSIPUserAgentOCX
                 main.EditChatContact.Text = "alice"
                 main.BtnAddChatContact.PerformClick()
                 Assert.Equal("alice", main.ListChatContact.Items(0))
                 ' A second contact whose name is a prefix of the first checks that status updates
                 ' match whole names.
                 main.EditChatContact.Text = "ali"
                 main.BtnAddChatContact.PerformClick()
                 sip.RaiseChatContactStatus("alice", 2)
                 sip.RaiseChatContactStatus("ali", 1)
                 ' Status numbers follow the order of ComboMyChatStatus: 2 is the third item,
                 ' Away, and 1 is the second, Offline.
                 Assert.Equal({"alice [Away]", "ali [Offline]"}, main.ListChatContact.Items.Cast(Of String).ToArray())
                 main.ComboMyChatStatus.SelectedIndex = 3
                 Assert.Contains("ChatSetMyStatus 3", Told(main))

                 main.EditSendChatUserName.Text = "alice"
                 main.EditSendChatMsg.Text = "hi"
                 main.BtnSendChatMsg.PerformClick()
                 Assert.Contains("ChatSendMessageText alice hi", Told(main))
                 ' Send results are not shown in the chat list. Success and failure each add one
                 ' line to the status log, which is checked at the end of this block.
                 sip.RaiseChatSendResult("alice", True)
                 sip.RaiseChatSendResult("alice", False)
                 sip.RaiseChatTyping("alice", True)
                 Assert.Equal("alice is typing message", main.LabelChatTyping.Text)
                 sip.RaiseChatTyping("alice", False)
                 Assert.Equal("", main.LabelChatTyping.Text)
                 ' Received text has its markup removed, so the font-tagged message is listed as
                 ' plain hello after the sender's name.
                 sip.RaiseChatRecvMsgText("alice", "<font>hello</font>")
                 sip.RaiseChatRecvMsgText("alice", "plain")
                 Assert.Equal({"Me: hi", "alice: hello", "alice: plain"}, main.ListChatMsg.Items.Cast(Of String).ToArray())
                 Assert.Equal({"Send Message Success.", "Send Message Fail."}, main.ListStatusLog.Items.Cast(Of String).Skip(main.ListStatusLog.Items.Count - 2).ToArray())

                 ' Removing acts on the selected row, here the first, which leaves only the other
                 ' contact.
                 main.ListChatContact.SelectedIndex = 0
                 main.BtnRemoveChatContact.PerformClick()
                 Assert.Equal({"ali [Offline]"}, main.ListChatContact.Items.Cast(Of String).ToArray())
                 Assert.Empty(Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub ForwardingNeedsANumber()
        OnUI(Sub()
                 Dim main = Online()
                 main.EditForwardCallPhoneNo.Text = "2125550199"
                 main.CheckForwardCall.Checked = True
                 ' The number typed before ticking the box is sent together with the on flag.
                 Assert.Equal("ForwardCall True 2125550199", Told(main).Last())
                 main.CheckForwardCall.Checked = False
                 ' With the number empty, ticking must show one message and untick the box again.
                 main.EditForwardCallPhoneNo.Text = ""
                 main.CheckForwardCall.Checked = True
                 Assert.Equal({"Please enter a phone number."}, Messages.ToArray())
                 Assert.False(main.CheckForwardCall.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub WaveFileIsPlayedIntoTheLine()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 File.WriteAllBytes("hold.wav", Text.Encoding.ASCII.GetBytes("RIFF" & New String(ChrW(0), 4) & "WAVEfmt "))
                 main.EditPlayFileName.Text = "hold.wav"
                 main.BtnSetPlayFile.PerformClick()
                 main.BtnPlayForward.PerformClick()
                 main.BtnPlayForward.PerformClick()
                 main.BtnPlayRewind.PerformClick()
                 main.BtnPlayPause.PerformClick()
                 Assert.Equal({"PlayWaveOpen hold.wav 0", "PlayWaveSkipTo 2 0", "PlayWaveSkipTo 4 0", "PlayWaveSkipTo 2 0", "PlayWavePause 0"}, Told(main).Skip(Told(main).Count - 5).ToArray())
                 ' A file name that does not exist must be reported with one message.
                 main.EditPlayFileName.Text = "missing.wav"
                 main.BtnSetPlayFile.PerformClick()
                 Assert.Equal({"Fail to read wave file."}, Messages.ToArray())
             End Sub)
    End Sub

    <Fact>
    Public Sub ClickToCallDialsHangsUpAndIgnoresLongText()
        OnUI(Sub()
                 Dim main = Online()
                 ' Turning on click-to-call is expected to store usetel=1 in the ini file.
                 main.telCheck.Checked = True
                 Assert.Equal("1", TasPhone.ReadINI("System", "usetel", "C:\SpPhone\bin\sphonesys.ini"))
                 File.WriteAllText("C:\SpPhone\clicktocall\callnumber.txt", "1-212-555-0123" & vbCrLf)
                 Pump(1100)
                 Assert.False(File.Exists("C:\SpPhone\clicktocall\callnumber.txt"))
                 Assert.Contains("DialCall 2125550123 0", Told(main))
                 File.WriteAllText("C:\SpPhone\clicktocall\callnumber.txt", "#HANGUP" & vbCrLf)
                 Pump(1100)
                 Assert.Equal("Disconnect 0", Told(main).Last())
                 ' Text that is not just a number is still removed but dials nothing, so the last
                 ' entry stays the earlier disconnect.
                 File.WriteAllText("C:\SpPhone\clicktocall\callnumber.txt", "2125550123 call back" & vbCrLf)
                 Pump(1100)
                 Assert.False(File.Exists("C:\SpPhone\clicktocall\callnumber.txt"))
                 Assert.Equal("Disconnect 0", Told(main).Last())
             End Sub)
    End Sub

    <Fact>
    Public Sub ClipboardNumberIsDialedAtTenDigits()
        OnUI(Sub()
                 Dim main = Online()
                 main.EditPhoneNo.Text = "(212) 555-0123"
                 ' After copying and emptying the box, reading the clipboard must dial the ten
                 ' digits with the brackets, space and dash dropped.
                 main.btnCopy.PerformClick()
                 main.EditPhoneNo.Text = ""
                 main.btnRead.PerformClick()
                 Assert.Contains("DialCall 2125550123 0", Told(main))
                 ' Seven digits are placed in the phone box but, being short of ten, are not
                 ' dialed.
                 Clipboard.SetText("555-0123")
                 main.btnRead.PerformClick()
                 Assert.Equal("5550123", main.EditPhoneNo.Text)
                 ' Text that mixes words with digits leaves the phone box as it was.
                 Clipboard.SetText("call 212 555 0123 now")
                 main.btnRead.PerformClick()
                 Assert.Equal("5550123", main.EditPhoneNo.Text)
                 ' Clear is expected to leave the clipboard holding no text.
                 main.btnClear.PerformClick()
                 Assert.Equal("", Clipboard.GetText())
             End Sub)
    End Sub
End Class
