' Event handlers on the main phone form for hanging up lines, rejecting incoming calls,
' click-to-call, status display and menu navigation. Line state flows one way: TimerTick_Tick
' writes each line's FREE or BUSY text into ListLines, cidLine1 and cidLine2, and
' clearLineTimer_Tick and rejectCmd_Click branch on those exact strings. The hang-up and reject
' handlers each append one comma-separated record to a monthly and a daily CSV under
' C:\SpPhone\logs. Those file names come from dateTxT and dayTxT, which FirstStart_Tick sets once.
' The form fields namee, wdir, logLine and the width wide are shared across these handlers.
Imports VB = Microsoft.VisualBasic
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    Private Sub HangupLine2_Click(sender As System.Object, e As System.EventArgs) Handles HangupLine2.Click
        ListLines.SelectedIndex = 1

        Dim lineIndex As Integer = ListLines.SelectedIndex

        Dim success As Boolean = VaxSIPUserAgentOCX.Disconnect(lineIndex)

        ' A failed disconnect is reported, but the dial tone is still stopped and the call is
        ' still logged.
        If success = False Then
            ErrorMessages()
        End If

        StopDialTone()


        Dim DateAndTime As Date
        DateAndTime = DateTime.Now
        Dim timeStr As String
        timeStr = "hh:mm tt"
        Dim date1 As String
        date1 = "MM/dd/yy"


        Dim shortTime As String
        shortTime = DateAndTime.ToString(timeStr)
        Dim shortDate As String
        shortDate = DateAndTime.ToString(date1)

        Dim cnumber As String
        cnumber = "NO CID"
        ' With the selection forced to 1 above, the second branch applies and cnumber comes from
        ' cidLogNum2; "NO CID" would stay only for another index.
        If lineIndex = 0 Then
            cnumber = cidLogNum1.Text

        End If

        If lineIndex = 1 Then
            cnumber = cidLogNum2.Text

        End If

        ' An empty name is stored back into the shared namee as "NA", so later records also see
        ' "NA" until callName changes it.
        If namee = "" Then
            namee = "NA"
        End If

        ' Written as the record's last field, the line number.
        logLine = "2"

        Dim Trans As String
        ' The first field is a stamp from month to second: month 03, day 07 at 14:30:05 gives
        ' 0307143005.
        milTxT.Text = DateAndTime.ToString("MMddHHmmss")
        ' Record order: milTxT, number, duration, name, MM/dd/yy, hh:mm tt, direction, line.
        ' Fields are not quoted, so a comma in the name becomes a space.
        Trans = milTxT.Text & "," & cnumber & "," & calllenLab1.Text & "," & Replace(Trim(namee), ",", " ") & "," & shortDate & "," & shortTime & "," & wdir & "," & logLine
        Dim CallFile As String

        ' Monthly log: dateTxT holds the month as MM, so month 03 writes to 03calllog.csv. The
        ' writer appends and creates the file, but C:\SpPhone\logs must exist or the constructor
        ' throws, and this handler has no error trap.
        CallFile = "C:\SpPhone\logs\" & dateTxT.Text & "calllog.csv"
        Dim ts As New IO.StreamWriter(CallFile, True)

        ts.WriteLine(Trans)
        ts.Close()

        ' Daily log: the same record goes to a file named by month and day, such as
        ' 0307calllog.csv. Both names were fixed when FirstStart_Tick ran, not at each call.
        CallFile = "C:\SpPhone\logs\" & dateTxT.Text & dayTxT.Text & "calllog.csv"
        Dim tss As New IO.StreamWriter(CallFile, True)

        tss.WriteLine(Trans)
        tss.Close()

        ListLines.SelectedIndex = 0



    End Sub

    Private Sub EditPhoneNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EditPhoneNo.KeyDown

        If e.KeyCode = Keys.Return Then

            ' SuppressKeyPress keeps Return from also reaching the text box; the dial button then
            ' runs as if clicked.
            e.SuppressKeyPress = True
            BtnDial.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' Turns timers and status text on or off according to the state labels that TimerTick_Tick
    ''' writes. The comparisons are exact, so any change to the "Line-N : STATE" format there breaks
    ''' every branch here. On Error Resume Next lets a failing step be skipped without stopping the
    ''' rest.
    ''' </summary>
    Private Sub clearLineTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearLineTimer.Tick
        On Error Resume Next
        If cidLine1.Text = "Line-1 : PLAYING" And cidLine2.Text = "Line-2 : FREE" Then
            wavTimer.Enabled = True
        End If
        If cidLine1.Text = "Line-1 : BUSY" And cidLine2.Text = "Line-2 : FREE" Then
            wavTimer.Enabled = False
        End If
        If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
            wavTimer.Enabled = False
        End If
        ' timetick runs while either line is busy, the busy/busy case included, and is stopped
        ' further down once both lines are free.
        If cidLine1.Text = "Line-1 : BUSY" And cidLine2.Text = "Line-2 : FREE" Then
            timetick.Enabled = True

        End If


        If cidLine1.Text = "Line-1 : BUSY" And cidLine2.Text = "Line-2 : BUSY" Then
            timetick.Enabled = True

        End If


        If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : BUSY" Then
            timetick.Enabled = True

        End If

        ' When both lines are free, both call-length labels go back to "0".
        If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
            calllenLab.Text = "0"
        End If

        If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
            calllenLab1.Text = "0"
        End If

        'takes general sip status offline
        If BtnOnline.Text = "Offline" Then
            Statustxt.Text = "Off Line..."

        End If

        ' The user-name status appears only when online with both lines free; offline sets "Off
        ' Line..." instead.
        If BtnOnline.Text = "Offline" Then
        Else
            If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
                Statustxt.Text = "User Name: " & cusNumber.Text


            End If


        End If

        'back to general status
        If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
            timetick.Enabled = False

        End If

    End Sub

    Private Sub HangUpTran1_Click(sender As System.Object, e As System.EventArgs) Handles HangUpTran1.Click

        ListLines.SelectedIndex = 0

        Dim lineIndex As Integer = ListLines.SelectedIndex

        Dim success As Boolean = VaxSIPUserAgentOCX.Disconnect(lineIndex)

        If success = False Then
            ErrorMessages()
        End If

        StopDialTone()


        Dim DateAndTime As Date
        DateAndTime = DateTime.Now
        Dim timeStr As String
        timeStr = "hh:mm tt"
        Dim date1 As String
        date1 = "MM/dd/yy"


        Dim shortTime As String
        shortTime = DateAndTime.ToString(timeStr)
        Dim shortDate As String
        shortDate = DateAndTime.ToString(date1)

        Dim cnumber As String
        cnumber = "NO CID"
        If lineIndex = 0 Then
            cnumber = cidLogNum1.Text

        End If

        If lineIndex = 1 Then
            cnumber = cidLogNum2.Text

        End If

        If namee = "" Then
            namee = "NA"
        End If

        logLine = "1"
        Dim Trans As String
        milTxT.Text = DateAndTime.ToString("MMddHHmmss")
        Trans = milTxT.Text & "," & cnumber & "," & calllenLab1.Text & "," & Replace(Trim(namee), ",", " ") & "," & shortDate & "," & shortTime & "," & wdir & "," & logLine
        Dim CallFile As String

        CallFile = "C:\SpPhone\logs\" & dateTxT.Text & "calllog.csv"
        Dim ts As New IO.StreamWriter(CallFile, True)

        ts.WriteLine(Trans)
        ts.Close()

        CallFile = "C:\SpPhone\logs\" & dateTxT.Text & dayTxT.Text & "calllog.csv"
        Dim tss As New IO.StreamWriter(CallFile, True)

        tss.WriteLine(Trans)
        tss.Close()

        ListLines.SelectedIndex = 0

    End Sub

    Private Sub showsipLab_DoubleClick(sender As System.Object, e As System.EventArgs) Handles showsipLab.DoubleClick

        ' Double-clicking the label unlocks cusNumber for editing; nothing here locks it again.
        cusNumber.Enabled = True

    End Sub

    Private Sub LMPanel_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LMPanel.MouseMove
        ' Every mouse move over LMPanel forces cusNumber to upper case, reassigning the text even
        ' when it is unchanged.
        cusNumber.Text = UCase(cusNumber.Text)

    End Sub

    Private Sub popRecCmd_Click(sender As System.Object, e As System.EventArgs) Handles popRecCmd.Click
        On Error Resume Next


        If EditTransferPhoneNo.Text = "" Then

            Exit Sub
        End If

        ListLines.SelectedIndex = 0

        Dim lineIndex As Integer = ListLines.SelectedIndex


        Dim success As Boolean = VaxSIPUserAgentOCX.UnHoldLine(lineIndex)

        If success = False Then
            ErrorMessages()
        End If
    End Sub

    Private Sub editTranfer_Click(sender As System.Object, e As System.EventArgs) Handles editTranfer.Click
        On Error Resume Next
        ' Opens the transfer list in Notepad; a failure to start the process is skipped silently.
        System.Diagnostics.Process.Start("C:\windows\notepad.exe", " C:\SpPhone\bin\transfer.txt")

    End Sub

    Private Sub clearNumber1_Click(sender As System.Object, e As System.EventArgs) Handles clearNumber1.Click
        ' Clears the dial box and hides the caller-name box that Button3_Click_1 shows on a
        ' phonebook match.
        EditPhoneNo.Text = ""
        CidnameTxT.Visible = False

    End Sub
    Private Sub CustomCmd_Click(sender As System.Object, e As System.EventArgs)
        recordnamefrm.Show()
    End Sub


    Private Sub ClickCheck_Click(sender As System.Object, e As System.EventArgs) Handles ClickCheck.Click
        ' Clicking, or moving the mouse over, ClickCheck and clearNumber1 empties the Windows
        ' clipboard.
        My.Computer.Clipboard.Clear()
    End Sub

    Private Sub ClickCheck_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ClickCheck.MouseMove
        My.Computer.Clipboard.Clear()
    End Sub

    Private Sub clearNumber1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles clearNumber1.MouseMove
        My.Computer.Clipboard.Clear()

    End Sub

    Private Sub soundCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles soundCard.Click
        On Error Resume Next

        ' Restores the form to the stored width wide, then opens the Windows Sound control panel
        ' on its first tab, minimized.
        Me.Width = wide

        Shell("rundll32.exe shell32.dll,Control_RunDLL mmsys.cpl,,0", AppWinStyle.MinimizedFocus)


    End Sub

    Private Sub cidMulti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cidMulti.Click
        cidForm.Show()

    End Sub

    ''' <summary>
    ''' Picks the SIP port. Checked gives "57" plus the current second, so 5700 to 5759 (at 14:30:05
    ''' it is 5705). Unchecked gives 5560, and an indeterminate state leaves the label as is. Either
    ''' way, the choice is saved to the INI file.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As System.Object, e As System.EventArgs) Handles CheckBox1.Click

        'Randomize Port#
        Dim time As Date
        Dim shortTime As String

        time = DateTime.Now
        shortTime = "ss"
        Dim shortTime1 As String
        shortTime1 = time.ToString(shortTime)

        If CheckBox1.CheckState = CheckState.Checked Then
            portLabel.Text = "57" & shortTime1
        End If
        If CheckBox1.CheckState = CheckState.Unchecked Then
            portLabel.Text = "5560"

        End If

        SaveIniData()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        System.Diagnostics.Process.Start("C:\SpPhone\apps\callhistory.exe")

    End Sub

    Private Sub clearstat_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearstat.Tick
        ' One-shot: the timer disables itself. Clearing the text raises statlb_TextChanged, which
        ' shows the label and restarts this timer, so hiding has to come after the text change.
        clearstat.Enabled = False
        statlb.Text = ""
        statlb.Visible = False
    End Sub

    ''' <summary>
    ''' Every status text is trimmed and shown, and clearstat is started so the text disappears on
    ''' its next tick. Assigning the trimmed or replaced text raises this handler again for the new
    ''' value.
    ''' </summary>
    Private Sub statlb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statlb.TextChanged
        statlb.Text = Trim(statlb.Text)
        If statlb.Text = "Line- 1: Response: Forbidden" Then
            statlb.Text = "Disconnected"
        End If

        If statlb.Text = "Disconnected" Then
            BtnHangUp.PerformClick()
        End If

        statlb.Visible = True
        clearstat.Enabled = True

    End Sub

    ''' <summary>
    ''' Click-to-call polling: another program drops one line into callnumber.txt. This handler
    ''' reads it, deletes the file, and then either hangs up (#HANGUP) or dials a cleaned 10-digit
    ''' number.
    ''' </summary>
    Private Sub clickcalltimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clickcalltimer.Tick


        On Error Resume Next

        Dim dialtext As String
        ' If the file is absent, the open fails and the following steps are skipped, so dialtext
        ' stays Nothing. VB compares Nothing as equal to "", so the handler exits below.
        Dim ReadFromFile As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader("C:\SpPhone\clicktocall\callnumber.txt")

        dialtext = ReadFromFile.ReadLine
        ReadFromFile.Close()

        'delete file
        Kill("C:\SpPhone\clicktocall\callnumber.txt")


        ' The file was deleted before the text is checked, so each request is acted on at most
        ' once, valid or not.
        If dialtext = "" Then Exit Sub

        If dialtext = "#HANGUP" Then
            BtnHangUp.PerformClick()
        Else
            Dim cidFix As String
            Dim vasAsc As Integer
            Dim filterst As String

            ' byteTxT sets the longest raw request accepted, 15 when blank, and the default is
            ' written back to the box. Longer text is ignored rather than cut, and the hang-up
            ' command is checked before this limit.
            If byteTxT.Text = "" Then byteTxT.Text = "15"
            If Len(dialtext) > Val(byteTxT.Text) Then
                Exit Sub
            End If

            Dim i As Integer
            Dim zz As Integer
            zz = Len(dialtext)
            cidFix = ""
            filterst = ""


            ' Keeps only the characters 0 to 9 (codes 48 to 57), so "1-212-555-0100" becomes
            ' "12125550100".
            For i = 1 To zz
                cidFix = Mid(dialtext, i, 1)
                vasAsc = Asc(cidFix)
                If vasAsc < 48 Or vasAsc > 57 Then cidFix = ""
                filterst = filterst & cidFix
            Next


            ' A leading 1 is dropped and at most the next 10 digits are kept, so the example
            ' becomes "2125550100". A longer string that starts with 1 is cut to 10 digits this
            ' way.
            If Mid(filterst, 1, 1) = "1" Then
                filterst = Mid(filterst, 2, 10)
            End If

            ' PhoneNumTxT keeps the filtered digits even when EditPhoneNo is cleared below for not
            ' being exactly 10 long; only a 10-digit result is dialed.
            EditPhoneNo.Text = filterst
            PhoneNumTxT.Text = filterst

            If Len(EditPhoneNo.Text) < 10 Then
                EditPhoneNo.Text = ""
            End If

            If Len(EditPhoneNo.Text) > 10 Then
                EditPhoneNo.Text = ""
            End If


            If Len(EditPhoneNo.Text) = 10 Then
                BtnDial.PerformClick()

            End If

            If Len(EditPhoneNo.Text) = 10 Then
                dialtext = ""
            End If
        End If
    End Sub

    Private Sub telCheck_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles telCheck.CheckedChanged
        ' The setting is saved at once; this handler does not start or stop clickcalltimer itself.
        SaveIniData()
    End Sub

    Private Sub CheckBoxDC_Click(sender As System.Object, e As System.EventArgs)
        SaveIniData()
    End Sub

    Private Sub ClockTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
        ClockLabel.Text = VB.Format(Now, "dddd MMMM dd yyyy hh:mm tt")
    End Sub

    Private Sub callName_TextChanged(sender As System.Object, e As System.EventArgs) Handles callName.TextChanged
        ' Whatever callName shows becomes namee, the name used by the call-log records.
        namee = callName.Text

    End Sub

    Private Sub FirstStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstStart.Tick
        ' Runs once at start-up, because the timer disables itself. It sets the width, enables all
        ' codecs and echo cancelling, and then loads the INI data when CheckIni accepts the file,
        ' so saved settings are applied after these defaults.
        FirstStart.Enabled = False
        On Error Resume Next

        Me.Width = wide
        clearNumber1.SendToBack()

        CheckEchoCancel.Checked = True
        CheckGSM610.Checked = True
        CheckiLBC.Checked = True
        CheckG711A.Checked = True
        CheckG711U.Checked = True
        CheckG729.Checked = True
        LabelChatTyping.Text = ""

        If CheckIni("C:\SpPhone\bin\sphonesys.ini") Then
            LoadIniData()

        End If

        Dim time As Date
        Dim shortTime As String
        Dim Shortdate As String

        time = DateTime.Now
        shortTime = "MM"
        Shortdate = "dd"
        ' dateTxT and dayTxT get the month and day only here; the log file names use them for the
        ' rest of the session.
        dateTxT.Text = time.ToString(shortTime)
        dayTxT.Text = time.ToString(Shortdate)
        StartUpTimer.Enabled = True

        ' telCheck is read after the INI data is loaded, so it sees whatever LoadIniData set.
        If Me.telCheck.Checked Then
            clickcalltimer.Enabled = True
        End If

    End Sub


    Private Sub CallerIDChange_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallerIDChange.Tick
        ' One-shot: clicks BtnOnline twice, half a second apart, then disposes cidForm. The Sleep
        ' blocks the UI thread for that half second.
        CallerIDChange.Enabled = False
        BtnOnline.PerformClick()
        System.Threading.Thread.Sleep(500)
        BtnOnline.PerformClick()


        cidForm.Dispose()

    End Sub

    Private Sub rejectCmd_Click(sender As System.Object, e As System.EventArgs) Handles rejectCmd.Click

        ' Rejects the call selected in ListIncomingCall, whose rows line up by index with the ids
        ' in ListIncomingCallIds. With no selection nothing happens, and a failed reject stops
        ' before anything is logged or cleared.
        Dim index As Integer = ListIncomingCall.SelectedIndex

        If index = -1 Then Exit Sub

        Dim callId As String = ListIncomingCallIds.Items(index)

        Dim success As Boolean = VaxSIPUserAgentOCX.RejectCall(callId)

        If success = False Then
            ErrorMessages()
            Exit Sub
        End If

        StopTone()


        Dim cnumber As String
        cnumber = "NO CID"
        ' The number is picked by the incoming row's index, 0 or 1, before the call id is removed
        ' and the selection moves; any other row logs "NO CID".
        If ListIncomingCall.SelectedIndex = 0 Then
            cnumber = cidLogNum1.Text

        End If

        If ListIncomingCall.SelectedIndex = 1 Then
            cnumber = cidLogNum2.Text

        End If

        RemoveCallIdFromList(callId)


        ' After the removal, if nothing is selected but calls remain, the first one is selected.
        If Me.ListIncomingCall.SelectedIndex = -1 And Me.ListIncomingCall.Items.Count > 0 Then
            Me.ListIncomingCall.SelectedIndex = 0
        End If

        Me.Statustxt.Text = ""
        Me.EditPhoneNo.Text = ""

        Dim DateAndTime As Date
        DateAndTime = DateTime.Now
        Dim timeStr As String
        timeStr = "hh:mm tt"
        Dim date1 As String
        date1 = "MM/dd/yy"


        Dim shortTime As String
        shortTime = DateAndTime.ToString(timeStr)
        Dim shortDate As String
        shortDate = DateAndTime.ToString(date1)

        Dim Cduration As String
        Cduration = "0"
        If cidLine1.Text = "Line-1 : FREE" And cidLine2.Text = "Line-2 : FREE" Then
            Cduration = calllenLab.Text
        End If

        If cidLine1.Text = "Line-1 : BUSY" And cidLine2.Text = "Line-2 : FREE" Then
            Cduration = calllenLab1.Text
        End If

        wdir = "I"
        callt1.Text = "M"

        If namee = "" Then
            namee = "NA"
        End If

        logLine = "1"


        Dim Trans As String
        milTxT.Text = DateAndTime.ToString("MMddHHmmss")
        Trans = milTxT.Text & "," & cnumber & "," & Cduration & "," & Replace(Trim(namee), ",", " ") & "," & shortDate & "," & shortTime & "," & wdir & "," & logLine
        Dim CallFile As String

        CallFile = "C:\SpPhone\logs\" & dateTxT.Text & "calllog.csv"
        Dim ts As New IO.StreamWriter(CallFile, True)

        ts.WriteLine(Trans)
        ts.Close()

        CallFile = "C:\SpPhone\logs\" & dateTxT.Text & dayTxT.Text & "calllog.csv"
        Dim tss As New IO.StreamWriter(CallFile, True)

        tss.WriteLine(Trans)
        tss.Close()


        ' Clears the caller display; emptying callName also empties namee through
        ' callName_TextChanged.
        callt1.Text = ""
        CallStateTxT.Text = ""
        CIDNameLab.Text = ""
        callName.Text = ""

    End Sub

    Private Sub messagePush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles messagePush.Click
        ' Opens Explorer at the folder typed in filePathTxt, adding a trailing backslash.
        Process.Start("explorer.exe", Trim(filePathTxt.Text) & "\")
        Me.Width = wide

    End Sub


    Private Sub EditAccountDomain_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditAccountDomain.TextChanged
        ' Each edit of the domain overwrites the proxy field with the same text, and the user name
        ' overwrites the auth login in the same way below.
        EditAccountSIPProxy.Text = EditAccountDomain.Text


    End Sub


    Private Sub EditAccountUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditAccountUserName.TextChanged
        EditAccountAuthLogin.Text = EditAccountUserName.Text
    End Sub

    Private Sub ContactsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactsToolStripMenuItem.Click
        contactsFrm.Show()

    End Sub

    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem.Click
        CallLogsFrm.Show()

    End Sub

    Private Sub SipSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SipSettingsToolStripMenuItem.Click
        ' Both views widen the form to 608. SIP settings shows SettingsPanel and moves
        ' MoreSettings to left 630, past that width; More brings it back to 324 and hides the
        ' panel.
        SettingsPanel.Visible = True
        Me.Width = 608
        MoreSettings.Left = 630
    End Sub

    Private Sub MoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreToolStripMenuItem.Click
        Me.Width = 608
        MoreSettings.Left = 324
        SettingsPanel.Visible = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Dispose()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Me.Width = wide

        helpfrm.Show()
    End Sub


    Private Sub EditPhoneNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditPhoneNo.TextChanged
        If EditPhoneNo.Text = "" Then
            ' Focus returns to the number box whenever it is emptied.
            EditPhoneNo.Select()
        End If
    End Sub

    Private Sub statlb_Click(sender As Object, e As EventArgs) Handles statlb.Click

    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click

        Dim cidFix1 As String
        ' The key is at most the first 10 characters of the caller label; a shorter label is used
        ' whole.
        cidFix1 = Mid(CIDNameLab.Text, 1, 10)

        If Not My.Computer.FileSystem.FileExists("C:\SpPhone\phonebooks\phonebook1.csv") Then Exit Sub
        'Comma-delimited input stream
        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser("C:\SpPhone\phonebooks\phonebook1.csv")
            ' Specify the type of delimiter used in this case Comma.
            parser.TextFieldType = FileIO.FieldType.Delimited
            parser.SetDelimiters(",")
            ' Parse the Stream
            While Not parser.EndOfData
                Dim fields() As String
                'we can use a try catch block to find a malformed line in the csv file
                Try
                    ' Retrieve array containing all of the fields in .
                    fields = parser.ReadFields()
                    Dim phoneNumber As String
                    Dim contactName As String
                    ' Column 10 holds the number and column 12 holds the displayed name. A row
                    ' with fewer than 12 fields is skipped by the Catch below.
                    phoneNumber = fields(9)
                    contactName = fields(11)
                    'comparing to the cell values

                    If phoneNumber = cidFix1 Then
                        CidnameTxT.Text = contactName
                        CidnameTxT.Visible = True
                        Button5.PerformClick()
                    Else
                    End If
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                Catch ex As IndexOutOfRangeException
                End Try
            End While
        End Using
    End Sub

    Private Sub showsipLab_Click(sender As Object, e As EventArgs) Handles showsipLab.Click
        sipFrm.Show()
    End Sub

    Private Sub NoRingChk_CheckedChanged(sender As Object, e As EventArgs) Handles NoRingChk.CheckedChanged

    End Sub

    ''' <summary>
    ''' The first line, of m_nTotalLine, that the SIP control does not report busy; -1 when none is free.
    ''' </summary>
    Private Function FindLine() As Integer
        For nLine As Integer = 0 To m_nTotalLine - 1
            If Not VaxSIPUserAgentOCX.IsLineBusy(nLine) Then Return nLine
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Logs the status and shows it in statlb, whose TextChanged handler acts on it.
    ''' </summary>
    Private Sub AddToStatusLog(ByVal sStatus As String)
        ListStatusLog.Items.Add(sStatus)
        statlb.Text = sStatus
    End Sub

    ''' <summary>
    ''' The first entry of each combo stands for the default device (index -1 for the control).
    ''' </summary>
    Private Sub UpdateSoundDevices()
        ComboAudioIn.Items.Clear()
        ComboAudioOut.Items.Clear()
        ComboAudioIn.Items.Add("Default Device")
        ComboAudioOut.Items.Add("Default Device")
        For nDevice As Integer = 0 To VaxSIPUserAgentOCX.GetAudioInDevTotal() - 1
            ComboAudioIn.Items.Add(VaxSIPUserAgentOCX.GetAudioInDevName(nDevice))
        Next
        For nDevice As Integer = 0 To VaxSIPUserAgentOCX.GetAudioOutDevTotal() - 1
            ComboAudioOut.Items.Add(VaxSIPUserAgentOCX.GetAudioOutDevName(nDevice))
        Next
        ComboAudioIn.SelectedIndex = 0
        ComboAudioOut.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The statuses in id order, so the combo index is the status id.
    ''' </summary>
    Private Sub UpdateStatusCombo()
        ComboMyChatStatus.Items.Clear()
        For nStatus As Integer = 0 To 4
            ComboMyChatStatus.Items.Add(GetStatusText(nStatus))
        Next
    End Sub

    ''' <summary>
    ''' Starts the ring of a call that OnIncomingCall left to this timer, once.
    ''' </summary>
    Private Sub AnswerTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnswerTimer.Tick
        AnswerTimer.Enabled = False
        StartTone()
    End Sub

    ''' <summary>
    ''' Each second while online: every line's state, FREE or BUSY as the SIP control reports it, into
    ''' ListLines, and lines 1 and 2 into cidLine1 and cidLine2.
    ''' </summary>
    Private Sub TimerTick_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTick.Tick
        Dim sLine As String
        For nLine As Integer = 0 To m_nTotalLine - 1
            ' Str puts a leading space before a positive number, so Trim is needed to get "Line-1
            ' : FREE".
            sLine = "Line-" & Trim(Str(nLine + 1)) & " : FREE"
            If VaxSIPUserAgentOCX.IsLineBusy(nLine) Then sLine = "Line-" & Trim(Str(nLine + 1)) & " : BUSY"
            ' A row is added whenever the list is one short, so ListLines grows to m_nTotalLine
            ' rows on the first tick; after that, a row is rewritten only when its text differs.
            If nLine = ListLines.Items.Count Then ListLines.Items.Add(sLine)
            If ListLines.Items(nLine) <> sLine Then ListLines.Items(nLine) = sLine
        Next
        ' Needs at least two lines: with m_nTotalLine below 2, Items(1) does not exist and this
        ' throws.
        cidLine1.Text = ListLines.Items(0)
        cidLine2.Text = ListLines.Items(1)
    End Sub
End Class
