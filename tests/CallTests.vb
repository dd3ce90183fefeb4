''' <summary>Jobs 4 to 13, 29 and 30: calls, line states, ringing, status line and call records.</summary>
Public Class CallTests

    ''' <summary>
    ''' Control.OnKeyDown is protected, so reflection calls it on the given control directly, which
    ''' raises its KeyDown handling as if the key had been pressed on a focused control.
    ''' </summary>
    Private Shared Sub KeyDown(ByVal c As Control, ByVal key As Keys)
        c.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {New KeyEventArgs(key)})
    End Sub

    <Fact>
    Public Sub DialKeepsDigitsAddsPrefixAndShowsTheLineBusy()
        OnUI(Sub()
                 Dim main = Online()
                 main.prefixTXT.Text = "9"
                 main.EditPhoneNo.Text = "(212) 555-01"
                 ' Dial-pad clicks append their digit to the text already in the box, and no tone
                 ' is expected here because no line is busy yet.
                 main.BtnDialPad2.PerformClick()
                 main.BtnDialPad3.PerformClick()
                 Assert.Equal("(212) 555-0123", main.EditPhoneNo.Text)
                 ' Enter in the number box dials just as the Dial button does.
                 KeyDown(main.EditPhoneNo, Keys.Return)
                 Assert.Equal("2125550123", main.EditPhoneNo.Text)
                 Assert.Contains("DialCall 92125550123 0", Told(main))
                 Assert.Equal("2125550123", File.ReadAllText("C:\SpPhone\bin\lastnumbercalled.txt").Trim())
                 Assert.Equal("Line-1 : CONNECTING", main.ListLines.Items(0))
                 ' The line first reads CONNECTING and shows BUSY in both the list and the line-1
                 ' label only after the form's timers have had time to run.
                 Pump(1600)
                 Assert.Equal("Line-1 : BUSY", main.ListLines.Items(0))
                 Assert.Equal("Line-1 : BUSY", main.cidLine1.Text)
                 Assert.True(main.timetick.Enabled)
                 ' A further wait is needed before the status line changes to the call-in-progress
                 ' text.
                 Pump(1100)
                 Assert.StartsWith("Call in progress", main.Statustxt.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub DialPadSendsTonesOnTheLineAndStopsTheNumberAt14()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 main.BtnDialPad5.PerformClick()
                 main.BtnDialPadStar.PerformClick()
                 main.BtnDialPadNo.PerformClick()
                 Assert.Equal({"DigitDTMF 5 0", "DigitDTMF * 0", "DigitDTMF # 0"}, Told(main).FindAll(Function(s) s.StartsWith("DigitDTMF")).ToArray())
                 ' Fourteen characters is the cap: a fifteenth digit is refused in the box, yet
                 ' its tone still goes out on the line.
                 main.EditPhoneNo.Text = "12345678901234"
                 main.BtnDialPad9.PerformClick()
                 Assert.Equal("12345678901234", main.EditPhoneNo.Text)
                 Assert.Contains("DigitDTMF 9 0", Told(main))
             End Sub)
    End Sub

    <Fact>
    Public Sub HangUpFreesTheLineAndLogsTheCall()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 main.BtnHangUp.PerformClick()
                 Assert.Contains("Disconnect 0", Told(main))
                 Assert.Equal("hangup", TasPhone.ReadINI("System", "command", "C:\SpPhone\clicktocall\hangup.txt"))
                 Dim record() As String = MonthLog()(0).Split(","c)
                 ' A record's first field is the month and day followed by six more digits, ten
                 ' digits in all.
                 Assert.Matches("^" & Now.ToString("MMdd") & "[0-9]{6}$", record(0))
                 Assert.Equal("2125550123", record(1))
                 ' Field 5 holds the date as month/day/two-digit year, and field 8 is "1" for this
                 ' call on the first line.
                 Assert.Equal({"NA", Now.ToString("MM/dd/yy"), "O", "1"}, {record(3), record(4), record(6), record(7)})
                 ' With a single call in the log, the day log and the month log hold the same
                 ' lines.
                 Assert.Equal(MonthLog(), DayLog())
                 Assert.Equal("", main.EditPhoneNo.Text)
                 ' The line label returns to FREE only after a timer tick, not at the moment of
                 ' hang-up.
                 Pump(1100)
                 Assert.Equal("Line-1 : FREE", main.cidLine1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub RedialDialsTheLastNumber()
        OnUI(Sub()
                 Dim main = Online(New Dictionary(Of String, String) From {{"C:\SpPhone\bin\lastnumbercalled.txt", "212-555-0123" & vbCrLf}})
                 main.RedialClick.PerformClick()
                 Assert.Contains("DialCall 2125550123 0", Told(main))
                 ' The redial button stays disabled after use, so a second click cannot place a
                 ' duplicate call.
                 Assert.False(main.RedialClick.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub VoicemailDialsTheCodeOnAFreeLine()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 main.vmCodeTxT.Text = "*97"
                 main.GetVoiceMail.PerformClick()
                 Assert.Contains("DialCall *97 1", Told(main))
                 Assert.Equal("Line-2 : CONNECTING", main.ListLines.Items(1))
             End Sub)
    End Sub

    <Fact>
    Public Sub IncomingCallIsListedCleanedAndRings()
        OnUI(Sub()
                 Dim main = Online()
                 main.Ring2CheckBox.Checked = True
                 ' The caller text "1#John Smith" is listed unchanged, but only the part after "#"
                 ' goes into the name label. The leading "+1" is dropped from the number, leaving
                 ' ten digits.
                 main.VaxSIPUserAgentOCX.RaiseIncomingCall("call-1", "1#John Smith", "+12125550123")
                 Assert.Equal("CLI: 1#John Smith", main.ListIncomingCall.Items(0))
                 Assert.Equal("John Smith", main.CIDNameLab.Text)
                 Assert.Equal("2125550123", main.EditPhoneNo.Text)
                 ' The caller file holds the number and name joined by an underscore.
                 Assert.Equal("2125550123_John Smith", File.ReadAllText("C:\SpPhone\bin\caller.txt").Trim())
                 ' Ringing starts only after a delay, and with the second ring option ticked it
                 ' plays ring2.wav. The answer timer stays off in single-line mode.
                 Pump(1700)
                 Assert.Equal("ring2.wav", Ringing())
                 Assert.False(main.AnswerTimer.Enabled)

                 main.Button5.PerformClick()
                 Assert.Equal("2125550123", TasPhone.ReadINI("System", "CallerId", "C:\SpPhone\bin\callerId.ini"))
                 Assert.Contains("AcceptCall call-1 0", Told(main))
                 Assert.Equal("", Ringing())
                 Assert.Equal("Line-1 : CONNECTING", main.ListLines.Items(0))
                 Assert.Empty(main.ListIncomingCall.Items)

                 ' With an empty caller name, the number stands in for the name in the caller
                 ' file.
                 main.VaxSIPUserAgentOCX.RaiseIncomingCall("call-2", "", "+12125550144")
                 Assert.Equal("2125550144_2125550144", File.ReadAllText("C:\SpPhone\bin\caller.txt").Trim())
                 ' This click takes the phone offline, so the next accept only shows the online
                 ' message and leaves the call listed.
                 main.BtnOnline.PerformClick()
                 main.Button5.PerformClick()
                 Assert.Equal({"You are not Online, please click the 'Online' button first."}, Messages.ToArray())
                 Assert.Single(main.ListIncomingCall.Items)
             End Sub)
    End Sub

    <Fact>
    Public Sub IncomingCallWithLineOneBusyIsLoggedAsMissed()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 main.VaxSIPUserAgentOCX.RaiseIncomingCall("call-2", "Jane Roe", "2125550144")
                 Assert.True(main.missedCallLabel.Visible)
                 Dim record() As String = MonthLog()(0).Split(","c)
                 ' Field 3 is "0", field 4 holds the caller name, field 7 is "M" and field 8 is
                 ' "2".
                 Assert.Equal({"2125550144", "0", "Jane Roe", "M", "2"}, {record(1), record(2), record(3), record(6), record(7)})
                 Assert.Matches("^[0-9]{10}$", record(0))
                 Assert.Equal(MonthLog(), DayLog())
                 ' Clicking the missed-call label hides it and sets the window width to 532.
                 ClickOn(main.missedCallLabel)
                 Assert.False(main.missedCallLabel.Visible)
                 Assert.Equal(532, main.Width)
             End Sub)
    End Sub

    <Fact>
    Public Sub TwoLineModeGivesTheCallerTheSecondSlot()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 ' In two-line mode the same caller fills the second caller-ID slot and arms the
                 ' answer timer instead of being logged as missed.
                 main.multiCallChk.Checked = True
                 main.VaxSIPUserAgentOCX.RaiseIncomingCall("call-3", "Jane Roe", "2125550144")
                 Assert.Equal("2125550144", main.cidLogNum2.Text)
                 Assert.True(main.AnswerTimer.Enabled)
                 Assert.False(main.missedCallLabel.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub RejectRefusesTheCallAndLogsIt()
        OnUI(Sub()
                 Dim main = Online()
                 main.VaxSIPUserAgentOCX.RaiseIncomingCall("call-4", "Jane Roe", "2125550144")
                 ' The wait lets ringing start, so the test can check that rejecting also stops
                 ' the sound.
                 Pump(1700)
                 main.rejectCmd.PerformClick()
                 ' A rejected call is logged with "I" in field 7 and "1" in field 8.
                 Assert.Contains("RejectCall call-4", Told(main))
                 Assert.Equal("", Ringing())
                 Dim record() As String = MonthLog()(0).Split(","c)
                 Assert.Equal({"2125550144", "I", "1"}, {record(1), record(6), record(7)})

                 main.VaxSIPUserAgentOCX.RaiseIncomingCall("call-5", "Jane Roe", "2125550144")
                 ' The second reject button refuses the call the same way and empties the incoming
                 ' list.
                 main.BtnReject.PerformClick()
                 Assert.Contains("RejectCall call-5", Told(main))
                 Assert.Empty(main.ListIncomingCall.Items)
             End Sub)
    End Sub

    <Fact>
    Public Sub CidLookupFindsTheNameInThePhonebookAndAccepts()
        OnUI(Sub()
                 Dim main = Online()
                 main.VaxSIPUserAgentOCX.RaiseIncomingCall("call-6", "", "2125550123")
                 ' With no phonebook file the lookup does not answer the call, and no error
                 ' surfaces.
                 main.Button3.PerformClick()
                 Assert.DoesNotContain("AcceptCall call-6 0", Told(main))
                 ' Rows are matched on the tenth field, and the name comes from the twelfth. The
                 ' short row "a,b" sits between the two full rows and must be passed over without
                 ' error, since the match is the row after it.
                 File.WriteAllText("C:\SpPhone\phonebooks\phonebook1.csv", "a,b,c,d,e,f,g,h,i,2125550111,k,Al Bee" & vbCrLf & "a,b" & vbCrLf & "a,b,c,d,e,f,g,h,i,2125550123,k,Jane Doe" & vbCrLf)
                 main.Button3.PerformClick()
                 Assert.Equal("Jane Doe", main.CidnameTxT.Text)
                 Assert.Contains("AcceptCall call-6 0", Told(main))
             End Sub)
    End Sub

    <Fact>
    Public Sub TransferPanelTransfersConsultsJoinsAndHangsUp()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 ' Every line of transfer.txt becomes an entry in the transfer list. The saved
                 ' transfernum entry is what fills the transfer box when the panel opens.
                 File.WriteAllText("C:\SpPhone\bin\transfer.txt", "2125550111 Sales" & vbCrLf & "2125550122 Support" & vbCrLf)
                 TasPhone.WriteINI("System", "Transfernum", "2125550122 Support", "C:\SpPhone\bin\transfernum.ini")
                 main.TransferPush.PerformClick()
                 ' The panel is shown by moving it to Left 7 and hidden by moving it back to 800.
                 Assert.Equal(7, main.TransferPanel.Left)
                 Assert.Equal("2125550122 Support", main.EditTransferPhoneNo.Text)
                 main.Button6.PerformClick()
                 ' Choosing an entry in the list writes it back as the saved transfer number.
                 main.ComboBox1.SelectedIndex = 0
                 Assert.Equal("2125550111 Sales", TasPhone.ReadINI("System", "Transfernum", "C:\SpPhone\bin\transfernum.ini"))

                 main.BtnHold.PerformClick()
                 main.popRecCmd.PerformClick()
                 Assert.Equal({"HoldLine 0", "UnHoldLine 0"}, Told(main).FindAll(Function(s) s.Contains("HoldLine")).ToArray())

                 main.CallTranClick.PerformClick()
                 Assert.Contains("DialCall 2125550111 1", Told(main))
                 main.ComboConsultLineA.SelectedIndex = 0
                 main.ComboConsultLineB.SelectedIndex = 1
                 main.BtnConsultTransfer.PerformClick()
                 Assert.Contains("JoinTwoLine 1", Told(main))
                 Assert.False(main.VaxSIPUserAgentOCX.IsLineBusy(0))
                 Assert.Equal(800, main.TransferPanel.Left)

                 main.EditPhoneNo.Text = "2125550123"
                 main.BtnDial.PerformClick()
                 main.TransferPush.PerformClick()
                 main.EditTransferPhoneNo.Text = "2125550111 Sales"
                 main.BtnTransferCall.PerformClick()
                 Assert.Contains("TransferCallEx 2125550111 0", Told(main))

                 main.HangUpTran1.PerformClick()
                 main.HangupLine2.PerformClick()
                 ' Each line's hang-up button writes its own record, whose eighth field gives 1
                 ' and 2 in click order.
                 Assert.Equal({"1", "2"}, MonthLog().Select(Function(r) r.Split(","c)(7)).ToArray())
                 main.CloseTranPan.PerformClick()
                 Assert.Equal(800, main.TransferPanel.Left)
             End Sub)
    End Sub

    <Fact>
    Public Sub TransferErrorsAreCaught()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 main.TransferPush.PerformClick()
                 ' A seven-digit number is refused with no transfer and no message box, since only
                 ' the later message is expected.
                 main.EditTransferPhoneNo.Text = "5550123"
                 main.BtnTransferCall.PerformClick()
                 Assert.DoesNotContain(Told(main), Function(s) s.StartsWith("TransferCallEx"))
                 ' Picking the same line in both boxes makes the consult step refuse with a
                 ' message and no join.
                 main.ComboConsultLineB.SelectedIndex = 0
                 main.BtnConsultTransfer.PerformClick()
                 Assert.Equal({"Please select two different lines."}, Messages.ToArray())
                 Assert.DoesNotContain(Told(main), Function(s) s.StartsWith("JoinTwoLine"))
             End Sub)
    End Sub

    <Fact>
    Public Sub ForbiddenAndDisconnectedHangTheCallUp()
        OnUI(Sub()
                 Dim main = Dialed("2125550123")
                 main.VaxSIPUserAgentOCX.RaiseFailToConnect(0, "Forbidden")
                 Assert.Contains("Disconnect 0", Told(main))
                 Assert.Equal(1, MonthLog().Length)
                 Assert.True(main.statlb.Visible)
                 Pump(5200)
                 Assert.False(main.statlb.Visible)

                 main.EditPhoneNo.Text = "2125550123"
                 main.BtnDial.PerformClick()
                 ' A remote disconnect logs the call too, making a second record, and clears the
                 ' number box.
                 main.VaxSIPUserAgentOCX.RaiseDisconnectCall(0)
                 Assert.Equal(2, MonthLog().Length)
                 Assert.Equal("", main.EditPhoneNo.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub EmptyNumberAndOfflineDialAreReported()
        OnUI(Sub()
                 Dim main = Start()
                 ' An empty number is reported in the status line, but an offline dial uses a
                 ' message box.
                 main.BtnDial.PerformClick()
                 Assert.Equal("Please enter a telephone number.", main.Statustxt.Text)
                 main.EditPhoneNo.Text = "2125550123"
                 main.BtnDial.PerformClick()
                 Assert.Equal({"You are not Online, please click the 'Online' button first."}, Messages.ToArray())
             End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        OnUI(Sub()
                 Dim main = Start()
                 ' Exit from the menu disposes the main form.
                 main.ExitToolStripMenuItem.PerformClick()
                 Assert.True(main.IsDisposed)
             End Sub)
    End Sub
End Class
