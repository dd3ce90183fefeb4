''' <summary>Jobs 23, 24, 26 and 27: the contacts, call-log, SIP account and caller-ID windows.</summary>
Public Class WindowTests

    <Fact>
    Public Sub ContactsAreListedDialedAndEmailed()
        OnUI(Sub()
                 ' Rows are split on commas. The number is taken from the tenth field and the name
                 ' from the twelfth, and a row that is too short is left out.
                 Dim main = Online(New Dictionary(Of String, String) From {{"C:\SpPhone\phonebooks\phonebook1.csv",
                     "a,b,c,d,e,f,g,h,i,2125550111,k,Al Bee" & vbCrLf & "short,row" & vbCrLf & "a,b,c,d,e,f,g,h,i,2125550123,k,Jane Doe" & vbCrLf}})
                 main.ContactsToolStripMenuItem.PerformClick()
                 Dim contacts = TasPhone.My.MyProject.Forms.contactsFrm
                 ' Each entry reads name, dash, number, in file order.
                 Assert.Equal({"Al Bee - 2125550111", "Jane Doe - 2125550123"}, contacts.ListContacts.Items.Cast(Of String).ToArray())
                 contacts.ListContacts.SelectedIndex = 1
                 contacts.DialCmd.PerformClick()
                 Assert.Contains("DialCall 2125550123 0", Told(main))
                 contacts.EmailCmd.PerformClick()
                 Assert.True(TasPhone.My.MyProject.Forms.SendEmailfrm.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub CallLogsShowThisMonthsRecords()
        OnUI(Sub()
                 ' The month's log file is named by the two-digit month followed by calllog.csv.
                 Dim main = Start(New Dictionary(Of String, String) From {{"C:\SpPhone\logs\" & Now.ToString("MM") & "calllog.csv",
                     "1215101010,2125550123,42,NA,12/15/26,10:10 AM,O,1" & vbCrLf & "1215111111,2125550144,0,Jane Roe,12/15/26,11:11 AM,M,2" & vbCrLf}})
                 main.HistoryToolStripMenuItem.PerformClick()
                 Dim rows = TasPhone.My.MyProject.Forms.CallLogsFrm.ListCallLog.Items
                 Assert.Equal(2, rows.Count)
                 ' The item's own text is the second field, so its sub-items run from the number
                 ' to the last field and the first field is never shown.
                 Assert.Equal({"2125550144", "0", "Jane Roe", "12/15/26", "11:11 AM", "M", "2"}, rows(1).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text).ToArray())
             End Sub)
    End Sub

    <Fact>
    Public Sub MissingFilesGiveEmptyLists()
        OnUI(Sub()
                 Dim main = Start()
                 ' With no phonebook or log file, both windows open with empty lists and no error.
                 main.ContactsToolStripMenuItem.PerformClick()
                 main.HistoryToolStripMenuItem.PerformClick()
                 Assert.Empty(TasPhone.My.MyProject.Forms.contactsFrm.ListContacts.Items)
                 Assert.Empty(TasPhone.My.MyProject.Forms.CallLogsFrm.ListCallLog.Items)
             End Sub)
    End Sub

    <Fact>
    Public Sub AccountWindowShowsTheAccountInUse()
        OnUI(Sub()
                 Dim main = Online()
                 ' The label has no PerformClick, so ClickOn raises its click to open the account
                 ' window.
                 ClickOn(main.showsipLab)
                 Dim text As String = TasPhone.My.MyProject.Forms.sipFrm.sipInfoLab.Text
                 Assert.Contains("User: 2125550100", text)
                 Assert.Contains("Domain: sip.localhost", text)
                 Assert.Contains("Status: Online", text)
                 main.cusNumber.Enabled = False
                 ' Double-clicking the same label is expected to enable cusNumber again.
                 main.showsipLab.GetType().GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.showsipLab, New Object() {EventArgs.Empty})
                 Assert.True(main.cusNumber.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub CallerIdNameIsSavedAndReRegisters()
        OnUI(Sub()
                 Dim main = Online()
                 main.EditAccountDisplayName.Text = "Front Desk"
                 main.cidMulti.PerformClick()
                 Dim cid = TasPhone.My.MyProject.Forms.cidForm
                 Assert.Equal("Front Desk", cid.cidNameTxT.Text)
                 cid.cidNameTxT.Text = "Back Office"
                 ' OK copies the name to the main form and the ini file, then sets CallerIDChange
                 ' running.
                 cid.OKCmd.PerformClick()
                 Assert.Equal("Back Office", main.EditAccountDisplayName.Text)
                 Assert.Equal("Back Office", TasPhone.ReadINI("System", "Displayname", "C:\SpPhone\bin\sphonesys.ini"))
                 Assert.True(main.CallerIDChange.Enabled)
                 ' After the timer runs, the window is closed and the phone registers again,
                 ' giving two InitializeEx entries: one from going online and one from the change.
                 Pump(1700)
                 Assert.True(cid.IsDisposed)
                 Assert.Equal("Online", main.BtnOnline.Text)
                 Assert.Equal(2, Told(main).FindAll(Function(s) s.StartsWith("InitializeEx")).Count)
             End Sub)
    End Sub
End Class
