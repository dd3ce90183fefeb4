''' <summary>Jobs 1 to 3: start, SIP settings, going online and offline.</summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartAsksForTheAccount()
        OnUI(Sub()
                 ' startUp:=True lets StartUpTimer run. With no ini file, start-up is expected to
                 ' end in one prompt for the account, with the phone still offline.
                 Dim main = Start(startUp:=True)
                 Pump(2300)
                 Assert.StartsWith("TasPhone", main.Text)
                 Assert.EndsWith("v2.0.46", main.Text)
                 ' The date boxes hold today's two-digit month and day.
                 Assert.Equal(Now.ToString("MM"), main.dateTxT.Text)
                 Assert.Equal(Now.ToString("dd"), main.dayTxT.Text)
                 Assert.Equal({"Please enter sip account information."}, Messages.ToArray())
                 Assert.Equal("Offline", main.BtnOnline.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub StartWithSavedAccountGoesOnlineAndLoadsTheTransferList()
        OnUI(Sub()
                 ' The saved ini supplies the account, and transfer.txt gives one entry per line
                 ' for the transfer list.
                 Dim main = Start(New Dictionary(Of String, String) From {
                     {"C:\SpPhone\bin\sphonesys.ini", "[System]" & vbCrLf & "AuthLogin=2125550100" & vbCrLf & "SipProxy=sip.localhost" & vbCrLf & "OutBoundProxy=sip.localhost" & vbCrLf & "Password=secret" & vbCrLf},
                     {"C:\SpPhone\bin\transfer.txt", "2125550111 Sales" & vbCrLf & "2125550122 Support" & vbCrLf}})
                 Assert.Equal("2125550100", main.EditAccountUserName.Text)
                 ' The licence check is passed before StartUpTimer is turned on, so start-up can
                 ' go online without showing a message.
                 main.VaxSIPUserAgentOCX.PassLicenceCheckForTest()
                 main.StartUpTimer.Enabled = True
                 Pump(2600)
                 Assert.Empty(Messages)
                 Assert.Equal("Online", main.BtnOnline.Text)
                 ' The transfer list keeps the file's lines whole and in file order.
                 Assert.Equal({"2125550111 Sales", "2125550122 Support"}, main.ComboBox1.Items.Cast(Of String).ToArray())
             End Sub)
    End Sub

    <Fact>
    Public Sub SavedSettingsAreReadBack()
        OnUI(Sub()
                 Dim main = Start()
                 main.EditAccountUserName.Text = "2125550100"
                 main.EditAccountDomain.Text = "sip.localhost"
                 main.EditAccountAuthPassword.Text = "secret"
                 main.EditAccountDisplayName.Text = "Front Desk"
                 main.prefixTXT.Text = "9"
                 main.vmCodeTxT.Text = "*98"
                 main.byteTxT.Text = "20"
                 main.CheckBox1.Checked = False
                 main.portLabel.Text = "5561"
                 ' Button1 is expected to write all these fields to sphonesys.ini and confirm with
                 ' one message.
                 main.Button1.PerformClick()
                 Assert.Equal({"Your Changes Have been Saved."}, Messages.ToArray())
                 Dim ini As String = File.ReadAllText("C:\SpPhone\bin\sphonesys.ini")
                 Assert.Contains("SipProxy=sip.localhost", ini)
                 Assert.Contains("byteSize=20", ini)

                 ' Starting again from the saved ini text in a new folder shows the fields are
                 ' read from the file, not kept by the old form.
                 main = Start(New Dictionary(Of String, String) From {{"C:\SpPhone\bin\sphonesys.ini", ini}})
                 Assert.Equal("2125550100", main.EditAccountUserName.Text)
                 Assert.Equal("sip.localhost", main.EditAccountDomain.Text)
                 Assert.Equal("secret", main.EditAccountAuthPassword.Text)
                 Assert.Equal("Front Desk", main.EditAccountDisplayName.Text)
                 Assert.Equal("9", main.prefixTXT.Text)
                 Assert.Equal("*98", main.vmCodeTxT.Text)
                 Assert.Equal("20", main.byteTxT.Text)

                 main.EditAccountUserName.Text = ""
                 ' Button2 must put the saved user name back over the cleared box.
                 main.Button2.PerformClick()
                 Assert.Equal("2125550100", main.EditAccountUserName.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub RandomPortIsSavedAndUsedAtTheNextStart()
        OnUI(Sub()
                 Dim main = Start()
                 ' The box is unticked first so that the simulated click ticks it, which picks a
                 ' random port.
                 main.CheckBox1.Checked = False
                 ClickOn(main.CheckBox1)
                 Assert.Equal(CheckState.Checked, main.CheckBox1.CheckState)
                 ' The port is expected to fall between 5700 and 5759 and to be stored under
                 ' PORTNUMBER.
                 Assert.Matches("^57[0-5][0-9]$", main.portLabel.Text)
                 Assert.Equal(main.portLabel.Text, TasPhone.ReadINI("system", "PORTNUMBER", "C:\SpPhone\bin\sphonesys.ini"))
             End Sub)
    End Sub

    <Fact>
    Public Sub EmptyAccountOrLineCountCannotGoOnline()
        OnUI(Sub()
                 Dim main = Start()
                 main.VaxSIPUserAgentOCX.PassLicenceCheckForTest()
                 ' Checks run in order: the empty customer number is reported first, then the
                 ' empty line count, and each leaves the phone offline.
                 main.BtnOnline.PerformClick()
                 Assert.Equal({"Please enter your customer number."}, Messages.ToArray())
                 Assert.Equal("Offline", main.BtnOnline.Text)
                 main.EditAccountUserName.Text = "2125550100"
                 main.EditAccountDomain.Text = "sip.localhost"
                 main.EditTotalLine.Text = ""
                 main.BtnOnline.PerformClick()
                 Assert.Equal("Total number of lines must be greater than 0.", Messages.Last())
                 Assert.Equal("Offline", main.BtnOnline.Text)
                 main.EditTotalLine.Text = "1"
                 ' With one line, the consult list has a single Line-1 entry, and the two earlier
                 ' messages are the only ones.
                 main.BtnOnline.PerformClick()
                 Assert.Equal("Online", main.BtnOnline.Text)
                 Assert.Equal({"Line-1"}, main.ComboConsultLineB.Items.Cast(Of String).ToArray())
                 Assert.Equal(2, Messages.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub PlaceholderLicenceKeyIsRefused()
        OnUI(Sub()
                 Dim main = Start()
                 main.EditAccountUserName.Text = "2125550100"
                 main.EditAccountDomain.Text = "sip.localhost"
                 main.BtnOnline.PerformClick()
                 Assert.Equal({"License Key is not valid."}, Messages.ToArray())
                 Assert.Equal("Offline", main.BtnOnline.Text)
                 Assert.False(main.VaxSIPUserAgentOCX.IsLineBusy(0))
             End Sub)
    End Sub

    <Fact>
    Public Sub GoingOnlineOpensTheLinesAndFillsTheLists()
        OnUI(Sub()
                 Dim main = Online()
                 Assert.Empty(Messages)
                 Assert.Equal("Online", main.BtnOnline.Text)
                 ' Online uses two lines here, so OpenLine is sent twice and both line names
                 ' appear in the consult lists.
                 Assert.Equal(2, Told(main).FindAll(Function(s) s.StartsWith("OpenLine")).Count)
                 Assert.Equal({"Line-1", "Line-2"}, main.ComboConsultLineA.Items.Cast(Of String).ToArray())
                 ' Line B defaults to the second line, index 1, while both audio lists start at
                 ' their first device.
                 Assert.Equal(1, main.ComboConsultLineB.SelectedIndex)
                 Assert.Equal(0, main.ComboAudioIn.SelectedIndex)
                 Assert.Equal(0, main.ComboAudioOut.SelectedIndex)
                 Assert.Equal({"Online", "Offline", "Away", "On the phone", "Busy"}, main.ComboMyChatStatus.Items.Cast(Of String).ToArray())
                 ' Going online is expected to set open=1 in smsrun.ini.
                 Assert.Equal("1", TasPhone.ReadINI("System", "open", "C:\SpPhone\bin\smsrun.ini"))
                 Assert.Equal("Line-1 : FREE", main.cidLine1.Text)
                 Assert.Equal("Line-2 : FREE", main.cidLine2.Text)

                 ' Clicking the same button again goes offline and uninitializes the control.
                 main.BtnOnline.PerformClick()
                 Assert.Equal("Offline", main.BtnOnline.Text)
                 Assert.Contains("UnInitialize", Told(main))
             End Sub)
    End Sub
End Class
