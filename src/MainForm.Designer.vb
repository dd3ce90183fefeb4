Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.BtnHangUp = New System.Windows.Forms.Button
        Me.BtnDial = New System.Windows.Forms.Button
        Me.BtnDialPadNo = New System.Windows.Forms.Button
        Me.ListIncomingCallIds = New System.Windows.Forms.ListBox
        Me.ListIncomingCall = New System.Windows.Forms.ListBox
        Me.CheckPlayRingTone = New System.Windows.Forms.CheckBox
        Me.BtnDialPad0 = New System.Windows.Forms.Button
        Me.BtnDialPadStar = New System.Windows.Forms.Button
        Me.BtnDialPad9 = New System.Windows.Forms.Button
        Me.BtnReject = New System.Windows.Forms.Button
        Me.BtnAccept = New System.Windows.Forms.Button
        Me.CheckSpkMute = New System.Windows.Forms.CheckBox
        Me.BtnClearLog = New System.Windows.Forms.Button
        Me.ListStatusLog = New System.Windows.Forms.ListBox
        Me.CheckMuteMic = New System.Windows.Forms.CheckBox
        Me.BtnSaveToWaveFile = New System.Windows.Forms.Button
        Me.MoreSettings = New System.Windows.Forms.GroupBox
        Me.Ring1CheckBox = New System.Windows.Forms.CheckBox
        Me.Ring2CheckBox = New System.Windows.Forms.CheckBox
        Me.soundCard = New System.Windows.Forms.Button
        Me.RecordAllCalls = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.SaveSettings2 = New System.Windows.Forms.Button
        Me.loadFolder = New System.Windows.Forms.Button
        Me.filePathTxt = New System.Windows.Forms.TextBox
        Me.SliderMicVol = New System.Windows.Forms.TrackBar
        Me.CheckStartRecording = New System.Windows.Forms.CheckBox
        Me.MicProgBar = New System.Windows.Forms.ProgressBar
        Me.SpkProgBar = New System.Windows.Forms.ProgressBar
        Me.SliderSpkVol = New System.Windows.Forms.TrackBar
        Me.messagePush = New System.Windows.Forms.Button
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.telCheck = New System.Windows.Forms.CheckBox
        Me.CheckForceInbandDTMF = New System.Windows.Forms.CheckBox
        Me.CheckDisturb = New System.Windows.Forms.CheckBox
        Me.CheckPlayDialTone = New System.Windows.Forms.CheckBox
        Me.CheckMuteLineMIC = New System.Windows.Forms.CheckBox
        Me.CheckMuteLineSPK = New System.Windows.Forms.CheckBox
        Me.BtnResetRecordingBuffer = New System.Windows.Forms.Button
        Me.EditSaveFileName = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.CIDPhone = New System.Windows.Forms.TextBox
        Me.ComboConsultLineB = New System.Windows.Forms.ComboBox
        Me.ComboConsultLineA = New System.Windows.Forms.ComboBox
        Me.multiCallChk = New System.Windows.Forms.CheckBox
        Me.LMPanel = New System.Windows.Forms.Panel
        Me.vmCodeTxT = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.prefixTXT = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.EditAccountAuthPassword = New System.Windows.Forms.TextBox
        Me.EditAccountDisplayName = New System.Windows.Forms.TextBox
        Me.portLabel = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.cusNumber = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.cidMulti = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.showsipLab = New System.Windows.Forms.Label
        Me.EditAccountAuthLogin = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.EditAccountDomain = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.EditAccountUserName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.EditAccountSIPProxy = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.byteTxT = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.BtnOnline = New System.Windows.Forms.Button
        Me.ListLines = New System.Windows.Forms.ListBox
        Me.CheckCaptureSoundDevice = New System.Windows.Forms.CheckBox
        Me.EditTotalLine = New System.Windows.Forms.TextBox
        Me.CheckRegisterToProxy = New System.Windows.Forms.CheckBox
        Me.ComboAudioIn = New System.Windows.Forms.ComboBox
        Me.ComboAudioOut = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.ProgressTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BtnDialPad8 = New System.Windows.Forms.Button
        Me.BtnDialPad7 = New System.Windows.Forms.Button
        Me.BtnDialPad6 = New System.Windows.Forms.Button
        Me.BtnDialPad5 = New System.Windows.Forms.Button
        Me.BtnDialPad4 = New System.Windows.Forms.Button
        Me.BtnDialPad3 = New System.Windows.Forms.Button
        Me.BtnDialPad2 = New System.Windows.Forms.Button
        Me.BtnDialPad1 = New System.Windows.Forms.Button
        Me.EditPhoneNo = New System.Windows.Forms.TextBox
        Me.BtnPlayPause = New System.Windows.Forms.Button
        Me.BtnPlayForward = New System.Windows.Forms.Button
        Me.BtnPlayRewind = New System.Windows.Forms.Button
        Me.EditPlayFileName = New System.Windows.Forms.TextBox
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.BtnSetPlayFile = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.CheckAGC = New System.Windows.Forms.CheckBox
        Me.CheckMicBoost = New System.Windows.Forms.CheckBox
        Me.CheckEchoCancel = New System.Windows.Forms.CheckBox
        Me.CheckG711A = New System.Windows.Forms.CheckBox
        Me.CheckiLBC = New System.Windows.Forms.CheckBox
        Me.CheckGSM610 = New System.Windows.Forms.CheckBox
        Me.TimerTick = New System.Windows.Forms.Timer(Me.components)
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.CheckG729 = New System.Windows.Forms.CheckBox
        Me.CheckG711U = New System.Windows.Forms.CheckBox
        Me.Frame15 = New System.Windows.Forms.GroupBox
        Me.ComboMyChatStatus = New System.Windows.Forms.ComboBox
        Me.BtnAddChatContact = New System.Windows.Forms.Button
        Me.BtnRemoveChatContact = New System.Windows.Forms.Button
        Me.EditChatContact = New System.Windows.Forms.TextBox
        Me.ListChatContact = New System.Windows.Forms.ListBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Frame14 = New System.Windows.Forms.GroupBox
        Me.EditSendChatMsg = New System.Windows.Forms.TextBox
        Me.EditSendChatUserName = New System.Windows.Forms.TextBox
        Me.BtnSendChatMsg = New System.Windows.Forms.Button
        Me.ListChatMsg = New System.Windows.Forms.ListBox
        Me.LabelChatTyping = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Frame16 = New System.Windows.Forms.GroupBox
        Me.CheckAllowSpeakConf = New System.Windows.Forms.CheckBox
        Me.CheckAllowListenConf = New System.Windows.Forms.CheckBox
        Me.CheckStartConf = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckForwardCall = New System.Windows.Forms.CheckBox
        Me.EditForwardCallPhoneNo = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.clipboard = New System.Windows.Forms.Timer(Me.components)
        Me.BtnHold = New System.Windows.Forms.Button
        Me.BtnUnHold = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.StartUpTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TransferPush = New System.Windows.Forms.Button
        Me.ClickCheck = New System.Windows.Forms.CheckBox
        Me.Statustxt = New System.Windows.Forms.TextBox
        Me.GetVoiceMail = New System.Windows.Forms.Button
        Me.RedialClick = New System.Windows.Forms.Button
        Me.timetick = New System.Windows.Forms.Timer(Me.components)
        Me.dateLab = New System.Windows.Forms.Label
        Me.calllenLab = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Less1Click = New System.Windows.Forms.Button
        Me.recordClick = New System.Windows.Forms.Button
        Me.TransferPanel = New System.Windows.Forms.Panel
        Me.editTranfer = New System.Windows.Forms.Button
        Me.popRecCmd = New System.Windows.Forms.Button
        Me.HangUpTran1 = New System.Windows.Forms.Button
        Me.HangupLine2 = New System.Windows.Forms.Button
        Me.CallTranClick = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.BtnTransferCall = New System.Windows.Forms.Button
        Me.EditTransferPhoneNo = New System.Windows.Forms.TextBox
        Me.BtnConsultTransfer = New System.Windows.Forms.Button
        Me.clearNumber1 = New System.Windows.Forms.Button
        Me.CloseTranPan = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.PhoneNumTxT = New System.Windows.Forms.TextBox
        Me.AnswerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Pam1Click = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.loadBook = New System.Windows.Forms.Button
        Me.dateTxT = New System.Windows.Forms.TextBox
        Me.dayTxT = New System.Windows.Forms.TextBox
        Me.milTxT = New System.Windows.Forms.TextBox
        Me.callt = New System.Windows.Forms.TextBox
        Me.log1txt = New System.Windows.Forms.TextBox
        Me.log2txt = New System.Windows.Forms.TextBox
        Me.loadLogsCmd = New System.Windows.Forms.Button
        Me.loadTodayLog = New System.Windows.Forms.Button
        Me.Pam2Click = New System.Windows.Forms.Button
        Me.Pam3Click = New System.Windows.Forms.Button
        Me.Pam4Click = New System.Windows.Forms.Button
        Me.Pam5Click = New System.Windows.Forms.Button
        Me.missedCallLabel = New System.Windows.Forms.Label
        Me.lisCallTxT = New System.Windows.Forms.Label
        Me.cidLine2 = New System.Windows.Forms.TextBox
        Me.SettingsPanel = New System.Windows.Forms.Panel
        Me.CallStateTxT = New System.Windows.Forms.TextBox
        Me.cidLine1 = New System.Windows.Forms.TextBox
        Me.cidLogNum1 = New System.Windows.Forms.TextBox
        Me.cidLogNum2 = New System.Windows.Forms.TextBox
        Me.callt1 = New System.Windows.Forms.TextBox
        Me.clearLineTimer = New System.Windows.Forms.Timer(Me.components)
        Me.calllenLab1 = New System.Windows.Forms.Label
        Me.CIDNameLab = New System.Windows.Forms.Label
        Me.recordNameTxT = New System.Windows.Forms.TextBox
        Me.EditSaveFileName1 = New System.Windows.Forms.TextBox
        Me.wavTimer = New System.Windows.Forms.Timer(Me.components)
        Me.clearstat = New System.Windows.Forms.Timer(Me.components)
        Me.statlb = New System.Windows.Forms.Label
        Me.VaxSIPUserAgentOCX = New AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX
        Me.clickcalltimer = New System.Windows.Forms.Timer(Me.components)
        Me.ClockLabel = New System.Windows.Forms.Label
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.callName = New System.Windows.Forms.TextBox
        Me.FirstStart = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CallerIDChange = New System.Windows.Forms.Timer(Me.components)
        Me.rejectCmd = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SipSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.CidnameTxT = New System.Windows.Forms.TextBox
        Me.exelab = New System.Windows.Forms.Label
        Me.appList = New System.Windows.Forms.ListBox
        Me.NoRingChk = New System.Windows.Forms.CheckBox
        Me.MoreSettings.SuspendLayout()
        CType(Me.SliderMicVol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SliderSpkVol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LMPanel.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame15.SuspendLayout()
        Me.Frame14.SuspendLayout()
        Me.Frame16.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TransferPanel.SuspendLayout()
        Me.SettingsPanel.SuspendLayout()
        CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnHangUp
        '
        Me.BtnHangUp.BackColor = System.Drawing.Color.Transparent
        Me.BtnHangUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHangUp.FlatAppearance.BorderSize = 0
        Me.BtnHangUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHangUp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHangUp.ForeColor = System.Drawing.Color.Transparent
        Me.BtnHangUp.Image = CType(resources.GetObject("BtnHangUp.Image"), System.Drawing.Image)
        Me.BtnHangUp.Location = New System.Drawing.Point(107, 141)
        Me.BtnHangUp.Name = "BtnHangUp"
        Me.BtnHangUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnHangUp.Size = New System.Drawing.Size(101, 49)
        Me.BtnHangUp.TabIndex = 17
        Me.BtnHangUp.UseVisualStyleBackColor = False
        Me.BtnHangUp.Visible = False
        '
        'BtnDial
        '
        Me.BtnDial.BackColor = System.Drawing.Color.Transparent
        Me.BtnDial.BackgroundImage = CType(resources.GetObject("BtnDial.BackgroundImage"), System.Drawing.Image)
        Me.BtnDial.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnDial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDial.FlatAppearance.BorderSize = 0
        Me.BtnDial.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDial.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDial.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDial.ForeColor = System.Drawing.Color.Transparent
        Me.BtnDial.Location = New System.Drawing.Point(108, 141)
        Me.BtnDial.Name = "BtnDial"
        Me.BtnDial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDial.Size = New System.Drawing.Size(101, 45)
        Me.BtnDial.TabIndex = 16
        Me.BtnDial.Text = "   "
        Me.BtnDial.UseVisualStyleBackColor = False
        '
        'BtnDialPadNo
        '
        Me.BtnDialPadNo.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPadNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPadNo.FlatAppearance.BorderSize = 0
        Me.BtnDialPadNo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPadNo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPadNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPadNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPadNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPadNo.Location = New System.Drawing.Point(225, 406)
        Me.BtnDialPadNo.Name = "BtnDialPadNo"
        Me.BtnDialPadNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPadNo.Size = New System.Drawing.Size(76, 39)
        Me.BtnDialPadNo.TabIndex = 14
        Me.BtnDialPadNo.Text = "   "
        Me.BtnDialPadNo.UseVisualStyleBackColor = False
        '
        'ListIncomingCallIds
        '
        Me.ListIncomingCallIds.BackColor = System.Drawing.SystemColors.Window
        Me.ListIncomingCallIds.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListIncomingCallIds.Enabled = False
        Me.ListIncomingCallIds.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListIncomingCallIds.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListIncomingCallIds.Location = New System.Drawing.Point(893, 600)
        Me.ListIncomingCallIds.Name = "ListIncomingCallIds"
        Me.ListIncomingCallIds.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListIncomingCallIds.Size = New System.Drawing.Size(86, 30)
        Me.ListIncomingCallIds.TabIndex = 71
        '
        'ListIncomingCall
        '
        Me.ListIncomingCall.BackColor = System.Drawing.SystemColors.Window
        Me.ListIncomingCall.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListIncomingCall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListIncomingCall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListIncomingCall.Location = New System.Drawing.Point(748, 565)
        Me.ListIncomingCall.Name = "ListIncomingCall"
        Me.ListIncomingCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListIncomingCall.Size = New System.Drawing.Size(72, 30)
        Me.ListIncomingCall.TabIndex = 0
        Me.ListIncomingCall.Visible = False
        '
        'CheckPlayRingTone
        '
        Me.CheckPlayRingTone.BackColor = System.Drawing.SystemColors.Control
        Me.CheckPlayRingTone.Checked = True
        Me.CheckPlayRingTone.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckPlayRingTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPlayRingTone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPlayRingTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckPlayRingTone.Location = New System.Drawing.Point(1108, 651)
        Me.CheckPlayRingTone.Name = "CheckPlayRingTone"
        Me.CheckPlayRingTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPlayRingTone.Size = New System.Drawing.Size(102, 17)
        Me.CheckPlayRingTone.TabIndex = 1
        Me.CheckPlayRingTone.Text = "Play ringtone"
        Me.CheckPlayRingTone.UseVisualStyleBackColor = False
        '
        'BtnDialPad0
        '
        Me.BtnDialPad0.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad0.FlatAppearance.BorderSize = 0
        Me.BtnDialPad0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad0.Location = New System.Drawing.Point(120, 406)
        Me.BtnDialPad0.Name = "BtnDialPad0"
        Me.BtnDialPad0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad0.Size = New System.Drawing.Size(76, 42)
        Me.BtnDialPad0.TabIndex = 13
        Me.BtnDialPad0.Text = "   "
        Me.BtnDialPad0.UseVisualStyleBackColor = False
        '
        'BtnDialPadStar
        '
        Me.BtnDialPadStar.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPadStar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPadStar.FlatAppearance.BorderSize = 0
        Me.BtnDialPadStar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPadStar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPadStar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPadStar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPadStar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPadStar.Location = New System.Drawing.Point(21, 406)
        Me.BtnDialPadStar.Name = "BtnDialPadStar"
        Me.BtnDialPadStar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPadStar.Size = New System.Drawing.Size(80, 42)
        Me.BtnDialPadStar.TabIndex = 12
        Me.BtnDialPadStar.Text = "   "
        Me.BtnDialPadStar.UseVisualStyleBackColor = False
        '
        'BtnDialPad9
        '
        Me.BtnDialPad9.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad9.FlatAppearance.BorderSize = 0
        Me.BtnDialPad9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad9.Location = New System.Drawing.Point(225, 348)
        Me.BtnDialPad9.Name = "BtnDialPad9"
        Me.BtnDialPad9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad9.Size = New System.Drawing.Size(76, 38)
        Me.BtnDialPad9.TabIndex = 11
        Me.BtnDialPad9.Text = "   "
        Me.BtnDialPad9.UseVisualStyleBackColor = False
        '
        'BtnReject
        '
        Me.BtnReject.BackColor = System.Drawing.SystemColors.Control
        Me.BtnReject.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnReject.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnReject.Location = New System.Drawing.Point(383, 605)
        Me.BtnReject.Name = "BtnReject"
        Me.BtnReject.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnReject.Size = New System.Drawing.Size(59, 32)
        Me.BtnReject.TabIndex = 3
        Me.BtnReject.Text = "Reject"
        Me.BtnReject.UseVisualStyleBackColor = False
        '
        'BtnAccept
        '
        Me.BtnAccept.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAccept.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAccept.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAccept.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAccept.Location = New System.Drawing.Point(382, 643)
        Me.BtnAccept.Name = "BtnAccept"
        Me.BtnAccept.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAccept.Size = New System.Drawing.Size(58, 32)
        Me.BtnAccept.TabIndex = 2
        Me.BtnAccept.Text = "Accept"
        Me.BtnAccept.UseVisualStyleBackColor = False
        '
        'CheckSpkMute
        '
        Me.CheckSpkMute.BackColor = System.Drawing.SystemColors.Control
        Me.CheckSpkMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckSpkMute.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckSpkMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckSpkMute.Location = New System.Drawing.Point(155, 94)
        Me.CheckSpkMute.Name = "CheckSpkMute"
        Me.CheckSpkMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckSpkMute.Size = New System.Drawing.Size(92, 19)
        Me.CheckSpkMute.TabIndex = 0
        Me.CheckSpkMute.Text = "Mute Speaker"
        Me.CheckSpkMute.UseVisualStyleBackColor = False
        '
        'BtnClearLog
        '
        Me.BtnClearLog.BackColor = System.Drawing.SystemColors.Control
        Me.BtnClearLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnClearLog.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearLog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnClearLog.Location = New System.Drawing.Point(5, 424)
        Me.BtnClearLog.Name = "BtnClearLog"
        Me.BtnClearLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnClearLog.Size = New System.Drawing.Size(98, 22)
        Me.BtnClearLog.TabIndex = 1
        Me.BtnClearLog.Text = "Clear Status Log"
        Me.BtnClearLog.UseVisualStyleBackColor = False
        '
        'ListStatusLog
        '
        Me.ListStatusLog.BackColor = System.Drawing.SystemColors.Window
        Me.ListStatusLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListStatusLog.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListStatusLog.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListStatusLog.ItemHeight = 14
        Me.ListStatusLog.Location = New System.Drawing.Point(8, 302)
        Me.ListStatusLog.Name = "ListStatusLog"
        Me.ListStatusLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListStatusLog.Size = New System.Drawing.Size(234, 116)
        Me.ListStatusLog.TabIndex = 0
        '
        'CheckMuteMic
        '
        Me.CheckMuteMic.BackColor = System.Drawing.SystemColors.Control
        Me.CheckMuteMic.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckMuteMic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMuteMic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckMuteMic.Location = New System.Drawing.Point(155, 166)
        Me.CheckMuteMic.Name = "CheckMuteMic"
        Me.CheckMuteMic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckMuteMic.Size = New System.Drawing.Size(75, 21)
        Me.CheckMuteMic.TabIndex = 3
        Me.CheckMuteMic.Text = "Mute Mic"
        Me.CheckMuteMic.UseVisualStyleBackColor = False
        '
        'BtnSaveToWaveFile
        '
        Me.BtnSaveToWaveFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile.Location = New System.Drawing.Point(775, 608)
        Me.BtnSaveToWaveFile.Name = "BtnSaveToWaveFile"
        Me.BtnSaveToWaveFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile.Size = New System.Drawing.Size(49, 26)
        Me.BtnSaveToWaveFile.TabIndex = 3
        Me.BtnSaveToWaveFile.Text = "Save"
        Me.BtnSaveToWaveFile.UseVisualStyleBackColor = False
        '
        'MoreSettings
        '
        Me.MoreSettings.BackColor = System.Drawing.SystemColors.Control
        Me.MoreSettings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MoreSettings.Controls.Add(Me.NoRingChk)
        Me.MoreSettings.Controls.Add(Me.Ring1CheckBox)
        Me.MoreSettings.Controls.Add(Me.Ring2CheckBox)
        Me.MoreSettings.Controls.Add(Me.soundCard)
        Me.MoreSettings.Controls.Add(Me.RecordAllCalls)
        Me.MoreSettings.Controls.Add(Me.Label17)
        Me.MoreSettings.Controls.Add(Me.SaveSettings2)
        Me.MoreSettings.Controls.Add(Me.loadFolder)
        Me.MoreSettings.Controls.Add(Me.filePathTxt)
        Me.MoreSettings.Controls.Add(Me.SliderMicVol)
        Me.MoreSettings.Controls.Add(Me.CheckStartRecording)
        Me.MoreSettings.Controls.Add(Me.MicProgBar)
        Me.MoreSettings.Controls.Add(Me.SpkProgBar)
        Me.MoreSettings.Controls.Add(Me.SliderSpkVol)
        Me.MoreSettings.Controls.Add(Me.CheckSpkMute)
        Me.MoreSettings.Controls.Add(Me.CheckMuteMic)
        Me.MoreSettings.Controls.Add(Me.messagePush)
        Me.MoreSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MoreSettings.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoreSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MoreSettings.Location = New System.Drawing.Point(608, 27)
        Me.MoreSettings.Name = "MoreSettings"
        Me.MoreSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MoreSettings.Size = New System.Drawing.Size(258, 470)
        Me.MoreSettings.TabIndex = 26
        Me.MoreSettings.TabStop = False
        '
        'Ring1CheckBox
        '
        Me.Ring1CheckBox.BackColor = System.Drawing.SystemColors.Control
        Me.Ring1CheckBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ring1CheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ring1CheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ring1CheckBox.Location = New System.Drawing.Point(35, 233)
        Me.Ring1CheckBox.Name = "Ring1CheckBox"
        Me.Ring1CheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ring1CheckBox.Size = New System.Drawing.Size(169, 23)
        Me.Ring1CheckBox.TabIndex = 188
        Me.Ring1CheckBox.Text = "Use Ring1 for incoming calls."
        Me.Ring1CheckBox.UseVisualStyleBackColor = False
        '
        'Ring2CheckBox
        '
        Me.Ring2CheckBox.BackColor = System.Drawing.SystemColors.Control
        Me.Ring2CheckBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.Ring2CheckBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ring2CheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ring2CheckBox.Location = New System.Drawing.Point(35, 255)
        Me.Ring2CheckBox.Name = "Ring2CheckBox"
        Me.Ring2CheckBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ring2CheckBox.Size = New System.Drawing.Size(169, 23)
        Me.Ring2CheckBox.TabIndex = 187
        Me.Ring2CheckBox.Text = "Use Ring2 for incoming calls."
        Me.Ring2CheckBox.UseVisualStyleBackColor = False
        '
        'soundCard
        '
        Me.soundCard.BackColor = System.Drawing.Color.Transparent
        Me.soundCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.soundCard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.soundCard.FlatAppearance.BorderSize = 0
        Me.soundCard.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.soundCard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.soundCard.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.soundCard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soundCard.ForeColor = System.Drawing.Color.White
        Me.soundCard.Location = New System.Drawing.Point(68, 34)
        Me.soundCard.Name = "soundCard"
        Me.soundCard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.soundCard.Size = New System.Drawing.Size(119, 32)
        Me.soundCard.TabIndex = 186
        Me.soundCard.Text = "Audio Devices"
        Me.soundCard.UseVisualStyleBackColor = False
        '
        'RecordAllCalls
        '
        Me.RecordAllCalls.BackColor = System.Drawing.SystemColors.Control
        Me.RecordAllCalls.Cursor = System.Windows.Forms.Cursors.Default
        Me.RecordAllCalls.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordAllCalls.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RecordAllCalls.Location = New System.Drawing.Point(35, 300)
        Me.RecordAllCalls.Name = "RecordAllCalls"
        Me.RecordAllCalls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RecordAllCalls.Size = New System.Drawing.Size(102, 20)
        Me.RecordAllCalls.TabIndex = 169
        Me.RecordAllCalls.Text = "Record All Calls"
        Me.RecordAllCalls.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(15, 326)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(141, 15)
        Me.Label17.TabIndex = 168
        Me.Label17.Text = "Recording File Path:"
        '
        'SaveSettings2
        '
        Me.SaveSettings2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SaveSettings2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveSettings2.Location = New System.Drawing.Point(195, 370)
        Me.SaveSettings2.Name = "SaveSettings2"
        Me.SaveSettings2.Size = New System.Drawing.Size(57, 25)
        Me.SaveSettings2.TabIndex = 162
        Me.SaveSettings2.Text = "Save "
        Me.SaveSettings2.UseVisualStyleBackColor = True
        '
        'loadFolder
        '
        Me.loadFolder.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.loadFolder.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadFolder.Location = New System.Drawing.Point(13, 370)
        Me.loadFolder.Name = "loadFolder"
        Me.loadFolder.Size = New System.Drawing.Size(170, 26)
        Me.loadFolder.TabIndex = 160
        Me.loadFolder.Text = "Select Path To Save Recordings"
        Me.loadFolder.UseVisualStyleBackColor = True
        '
        'filePathTxt
        '
        Me.filePathTxt.AcceptsReturn = True
        Me.filePathTxt.BackColor = System.Drawing.SystemColors.Window
        Me.filePathTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.filePathTxt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filePathTxt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.filePathTxt.Location = New System.Drawing.Point(18, 343)
        Me.filePathTxt.MaxLength = 0
        Me.filePathTxt.Name = "filePathTxt"
        Me.filePathTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.filePathTxt.Size = New System.Drawing.Size(234, 21)
        Me.filePathTxt.TabIndex = 161
        '
        'SliderMicVol
        '
        Me.SliderMicVol.AutoSize = False
        Me.SliderMicVol.Location = New System.Drawing.Point(13, 166)
        Me.SliderMicVol.Name = "SliderMicVol"
        Me.SliderMicVol.Size = New System.Drawing.Size(141, 21)
        Me.SliderMicVol.TabIndex = 4
        Me.SliderMicVol.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckStartRecording
        '
        Me.CheckStartRecording.BackColor = System.Drawing.SystemColors.Control
        Me.CheckStartRecording.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckStartRecording.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckStartRecording.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckStartRecording.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckStartRecording.Location = New System.Drawing.Point(146, 299)
        Me.CheckStartRecording.Name = "CheckStartRecording"
        Me.CheckStartRecording.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckStartRecording.Size = New System.Drawing.Size(101, 21)
        Me.CheckStartRecording.TabIndex = 0
        Me.CheckStartRecording.Text = "Start Recording"
        Me.CheckStartRecording.UseVisualStyleBackColor = False
        '
        'MicProgBar
        '
        Me.MicProgBar.Location = New System.Drawing.Point(35, 189)
        Me.MicProgBar.Name = "MicProgBar"
        Me.MicProgBar.Size = New System.Drawing.Size(190, 19)
        Me.MicProgBar.TabIndex = 5
        '
        'SpkProgBar
        '
        Me.SpkProgBar.Location = New System.Drawing.Point(35, 114)
        Me.SpkProgBar.Name = "SpkProgBar"
        Me.SpkProgBar.Size = New System.Drawing.Size(190, 19)
        Me.SpkProgBar.TabIndex = 2
        '
        'SliderSpkVol
        '
        Me.SliderSpkVol.AutoSize = False
        Me.SliderSpkVol.Location = New System.Drawing.Point(13, 97)
        Me.SliderSpkVol.Name = "SliderSpkVol"
        Me.SliderSpkVol.Size = New System.Drawing.Size(141, 21)
        Me.SliderSpkVol.TabIndex = 1
        Me.SliderSpkVol.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'messagePush
        '
        Me.messagePush.BackColor = System.Drawing.Color.Transparent
        Me.messagePush.Cursor = System.Windows.Forms.Cursors.Hand
        Me.messagePush.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.messagePush.FlatAppearance.BorderSize = 0
        Me.messagePush.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.messagePush.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.messagePush.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.messagePush.Location = New System.Drawing.Point(68, 415)
        Me.messagePush.Name = "messagePush"
        Me.messagePush.Size = New System.Drawing.Size(119, 34)
        Me.messagePush.TabIndex = 168
        Me.messagePush.Text = "Call Recordings"
        Me.messagePush.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(1042, 396)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(191, 23)
        Me.CheckBox2.TabIndex = 188
        Me.CheckBox2.Text = "Copy Call Results to Clipboard."
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'telCheck
        '
        Me.telCheck.BackColor = System.Drawing.SystemColors.Control
        Me.telCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.telCheck.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.telCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.telCheck.Location = New System.Drawing.Point(1042, 422)
        Me.telCheck.Name = "telCheck"
        Me.telCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.telCheck.Size = New System.Drawing.Size(102, 23)
        Me.telCheck.TabIndex = 189
        Me.telCheck.Text = "CricketCRM"
        Me.telCheck.UseVisualStyleBackColor = False
        Me.telCheck.Visible = False
        '
        'CheckForceInbandDTMF
        '
        Me.CheckForceInbandDTMF.BackColor = System.Drawing.SystemColors.Control
        Me.CheckForceInbandDTMF.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckForceInbandDTMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckForceInbandDTMF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckForceInbandDTMF.Location = New System.Drawing.Point(75, 219)
        Me.CheckForceInbandDTMF.Name = "CheckForceInbandDTMF"
        Me.CheckForceInbandDTMF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckForceInbandDTMF.Size = New System.Drawing.Size(151, 17)
        Me.CheckForceInbandDTMF.TabIndex = 4
        Me.CheckForceInbandDTMF.Text = "Force Inband DTMF."
        Me.CheckForceInbandDTMF.UseVisualStyleBackColor = False
        '
        'CheckDisturb
        '
        Me.CheckDisturb.BackColor = System.Drawing.SystemColors.Control
        Me.CheckDisturb.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckDisturb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDisturb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckDisturb.Location = New System.Drawing.Point(989, 445)
        Me.CheckDisturb.Name = "CheckDisturb"
        Me.CheckDisturb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckDisturb.Size = New System.Drawing.Size(115, 17)
        Me.CheckDisturb.TabIndex = 3
        Me.CheckDisturb.Text = "Do not disturb."
        Me.CheckDisturb.UseVisualStyleBackColor = False
        '
        'CheckPlayDialTone
        '
        Me.CheckPlayDialTone.BackColor = System.Drawing.SystemColors.Control
        Me.CheckPlayDialTone.Checked = True
        Me.CheckPlayDialTone.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckPlayDialTone.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPlayDialTone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPlayDialTone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckPlayDialTone.Location = New System.Drawing.Point(1108, 624)
        Me.CheckPlayDialTone.Name = "CheckPlayDialTone"
        Me.CheckPlayDialTone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPlayDialTone.Size = New System.Drawing.Size(89, 17)
        Me.CheckPlayDialTone.TabIndex = 145
        Me.CheckPlayDialTone.Text = "Play dial tone"
        Me.CheckPlayDialTone.UseVisualStyleBackColor = False
        '
        'CheckMuteLineMIC
        '
        Me.CheckMuteLineMIC.BackColor = System.Drawing.SystemColors.Control
        Me.CheckMuteLineMIC.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckMuteLineMIC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMuteLineMIC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckMuteLineMIC.Location = New System.Drawing.Point(74, 90)
        Me.CheckMuteLineMIC.Name = "CheckMuteLineMIC"
        Me.CheckMuteLineMIC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckMuteLineMIC.Size = New System.Drawing.Size(108, 17)
        Me.CheckMuteLineMIC.TabIndex = 124
        Me.CheckMuteLineMIC.Text = "Mute Line MIC"
        Me.CheckMuteLineMIC.UseVisualStyleBackColor = False
        '
        'CheckMuteLineSPK
        '
        Me.CheckMuteLineSPK.BackColor = System.Drawing.SystemColors.Control
        Me.CheckMuteLineSPK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckMuteLineSPK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMuteLineSPK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckMuteLineSPK.Location = New System.Drawing.Point(74, 69)
        Me.CheckMuteLineSPK.Name = "CheckMuteLineSPK"
        Me.CheckMuteLineSPK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckMuteLineSPK.Size = New System.Drawing.Size(107, 17)
        Me.CheckMuteLineSPK.TabIndex = 123
        Me.CheckMuteLineSPK.Text = "Mute Line SPK"
        Me.CheckMuteLineSPK.UseVisualStyleBackColor = False
        '
        'BtnResetRecordingBuffer
        '
        Me.BtnResetRecordingBuffer.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer.Location = New System.Drawing.Point(720, 609)
        Me.BtnResetRecordingBuffer.Name = "BtnResetRecordingBuffer"
        Me.BtnResetRecordingBuffer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer.Size = New System.Drawing.Size(49, 26)
        Me.BtnResetRecordingBuffer.TabIndex = 1
        Me.BtnResetRecordingBuffer.Text = "Reset"
        Me.BtnResetRecordingBuffer.UseVisualStyleBackColor = False
        '
        'EditSaveFileName
        '
        Me.EditSaveFileName.AcceptsReturn = True
        Me.EditSaveFileName.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName.Location = New System.Drawing.Point(956, 20)
        Me.EditSaveFileName.MaxLength = 0
        Me.EditSaveFileName.Name = "EditSaveFileName"
        Me.EditSaveFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName.Size = New System.Drawing.Size(181, 21)
        Me.EditSaveFileName.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(733, 659)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(69, 17)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "Pop Cid#:"
        '
        'CIDPhone
        '
        Me.CIDPhone.AcceptsReturn = True
        Me.CIDPhone.BackColor = System.Drawing.SystemColors.Window
        Me.CIDPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CIDPhone.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CIDPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CIDPhone.Location = New System.Drawing.Point(733, 636)
        Me.CIDPhone.MaxLength = 0
        Me.CIDPhone.Name = "CIDPhone"
        Me.CIDPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CIDPhone.Size = New System.Drawing.Size(89, 21)
        Me.CIDPhone.TabIndex = 74
        '
        'ComboConsultLineB
        '
        Me.ComboConsultLineB.BackColor = System.Drawing.SystemColors.Window
        Me.ComboConsultLineB.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboConsultLineB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboConsultLineB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboConsultLineB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboConsultLineB.Location = New System.Drawing.Point(998, 482)
        Me.ComboConsultLineB.Name = "ComboConsultLineB"
        Me.ComboConsultLineB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboConsultLineB.Size = New System.Drawing.Size(103, 21)
        Me.ComboConsultLineB.TabIndex = 1
        '
        'ComboConsultLineA
        '
        Me.ComboConsultLineA.BackColor = System.Drawing.SystemColors.Window
        Me.ComboConsultLineA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboConsultLineA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboConsultLineA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboConsultLineA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboConsultLineA.Location = New System.Drawing.Point(998, 509)
        Me.ComboConsultLineA.Name = "ComboConsultLineA"
        Me.ComboConsultLineA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboConsultLineA.Size = New System.Drawing.Size(103, 21)
        Me.ComboConsultLineA.TabIndex = 0
        '
        'multiCallChk
        '
        Me.multiCallChk.BackColor = System.Drawing.SystemColors.Control
        Me.multiCallChk.Cursor = System.Windows.Forms.Cursors.Default
        Me.multiCallChk.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.multiCallChk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.multiCallChk.Location = New System.Drawing.Point(1042, 367)
        Me.multiCallChk.Name = "multiCallChk"
        Me.multiCallChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.multiCallChk.Size = New System.Drawing.Size(223, 23)
        Me.multiCallChk.TabIndex = 161
        Me.multiCallChk.Text = "Allow two inbound calls at a time."
        Me.multiCallChk.UseVisualStyleBackColor = False
        Me.multiCallChk.Visible = False
        '
        'LMPanel
        '
        Me.LMPanel.BackColor = System.Drawing.SystemColors.Control
        Me.LMPanel.Controls.Add(Me.vmCodeTxT)
        Me.LMPanel.Controls.Add(Me.Label12)
        Me.LMPanel.Controls.Add(Me.BtnClearLog)
        Me.LMPanel.Controls.Add(Me.prefixTXT)
        Me.LMPanel.Controls.Add(Me.Label11)
        Me.LMPanel.Controls.Add(Me.ListStatusLog)
        Me.LMPanel.Controls.Add(Me.EditAccountAuthPassword)
        Me.LMPanel.Controls.Add(Me.EditAccountDisplayName)
        Me.LMPanel.Controls.Add(Me.portLabel)
        Me.LMPanel.Controls.Add(Me.Button1)
        Me.LMPanel.Controls.Add(Me.cusNumber)
        Me.LMPanel.Controls.Add(Me.CheckBox1)
        Me.LMPanel.Controls.Add(Me.cidMulti)
        Me.LMPanel.Controls.Add(Me.Label14)
        Me.LMPanel.Controls.Add(Me.showsipLab)
        Me.LMPanel.Controls.Add(Me.EditAccountAuthLogin)
        Me.LMPanel.Controls.Add(Me.Label18)
        Me.LMPanel.Controls.Add(Me.EditAccountDomain)
        Me.LMPanel.Controls.Add(Me.CheckForceInbandDTMF)
        Me.LMPanel.Controls.Add(Me.Label3)
        Me.LMPanel.Controls.Add(Me.EditAccountUserName)
        Me.LMPanel.Controls.Add(Me.Label1)
        Me.LMPanel.Controls.Add(Me.EditAccountSIPProxy)
        Me.LMPanel.Controls.Add(Me.Label7)
        Me.LMPanel.Location = New System.Drawing.Point(3, 0)
        Me.LMPanel.Name = "LMPanel"
        Me.LMPanel.Size = New System.Drawing.Size(252, 512)
        Me.LMPanel.TabIndex = 160
        '
        'vmCodeTxT
        '
        Me.vmCodeTxT.AcceptsReturn = True
        Me.vmCodeTxT.BackColor = System.Drawing.SystemColors.Window
        Me.vmCodeTxT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vmCodeTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vmCodeTxT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vmCodeTxT.Location = New System.Drawing.Point(142, 242)
        Me.vmCodeTxT.MaxLength = 0
        Me.vmCodeTxT.Name = "vmCodeTxT"
        Me.vmCodeTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vmCodeTxT.Size = New System.Drawing.Size(35, 22)
        Me.vmCodeTxT.TabIndex = 171
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(65, 245)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(71, 18)
        Me.Label12.TabIndex = 172
        Me.Label12.Text = "Voice Mail"
        '
        'prefixTXT
        '
        Me.prefixTXT.AcceptsReturn = True
        Me.prefixTXT.BackColor = System.Drawing.SystemColors.Window
        Me.prefixTXT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.prefixTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prefixTXT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.prefixTXT.Location = New System.Drawing.Point(142, 274)
        Me.prefixTXT.MaxLength = 0
        Me.prefixTXT.Name = "prefixTXT"
        Me.prefixTXT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prefixTXT.Size = New System.Drawing.Size(35, 22)
        Me.prefixTXT.TabIndex = 169
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(65, 275)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(71, 18)
        Me.Label11.TabIndex = 170
        Me.Label11.Text = "Dial Prefix"
        '
        'EditAccountAuthPassword
        '
        Me.EditAccountAuthPassword.AcceptsReturn = True
        Me.EditAccountAuthPassword.BackColor = System.Drawing.Color.White
        Me.EditAccountAuthPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountAuthPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountAuthPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountAuthPassword.Location = New System.Drawing.Point(99, 115)
        Me.EditAccountAuthPassword.MaxLength = 0
        Me.EditAccountAuthPassword.Name = "EditAccountAuthPassword"
        Me.EditAccountAuthPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountAuthPassword.Size = New System.Drawing.Size(132, 22)
        Me.EditAccountAuthPassword.TabIndex = 139
        Me.EditAccountAuthPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EditAccountDisplayName
        '
        Me.EditAccountDisplayName.AcceptsReturn = True
        Me.EditAccountDisplayName.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountDisplayName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountDisplayName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountDisplayName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountDisplayName.Location = New System.Drawing.Point(75, 35)
        Me.EditAccountDisplayName.MaxLength = 0
        Me.EditAccountDisplayName.Name = "EditAccountDisplayName"
        Me.EditAccountDisplayName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountDisplayName.Size = New System.Drawing.Size(156, 22)
        Me.EditAccountDisplayName.TabIndex = 155
        '
        'portLabel
        '
        Me.portLabel.BackColor = System.Drawing.SystemColors.Control
        Me.portLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.portLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.portLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.portLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.portLabel.Location = New System.Drawing.Point(183, 196)
        Me.portLabel.Name = "portLabel"
        Me.portLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.portLabel.Size = New System.Drawing.Size(48, 20)
        Me.portLabel.TabIndex = 168
        Me.portLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(75, 463)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 29)
        Me.Button1.TabIndex = 129
        Me.Button1.Text = "Save "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cusNumber
        '
        Me.cusNumber.AcceptsReturn = True
        Me.cusNumber.BackColor = System.Drawing.SystemColors.Window
        Me.cusNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cusNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cusNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cusNumber.Location = New System.Drawing.Point(100, 7)
        Me.cusNumber.MaxLength = 0
        Me.cusNumber.Name = "cusNumber"
        Me.cusNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cusNumber.Size = New System.Drawing.Size(131, 22)
        Me.cusNumber.TabIndex = 154
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(75, 196)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(102, 23)
        Me.CheckBox1.TabIndex = 167
        Me.CheckBox1.Text = "Random Port."
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'cidMulti
        '
        Me.cidMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cidMulti.Location = New System.Drawing.Point(8, 32)
        Me.cidMulti.Name = "cidMulti"
        Me.cidMulti.Size = New System.Drawing.Size(66, 27)
        Me.cidMulti.TabIndex = 166
        Me.cidMulti.Text = "Display"
        Me.cidMulti.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(26, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(71, 17)
        Me.Label14.TabIndex = 146
        Me.Label14.Text = "Password"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'showsipLab
        '
        Me.showsipLab.BackColor = System.Drawing.SystemColors.Control
        Me.showsipLab.Cursor = System.Windows.Forms.Cursors.Default
        Me.showsipLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showsipLab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.showsipLab.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.showsipLab.Location = New System.Drawing.Point(5, 7)
        Me.showsipLab.Name = "showsipLab"
        Me.showsipLab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.showsipLab.Size = New System.Drawing.Size(103, 20)
        Me.showsipLab.TabIndex = 155
        Me.showsipLab.Text = "Account Name"
        '
        'EditAccountAuthLogin
        '
        Me.EditAccountAuthLogin.AcceptsReturn = True
        Me.EditAccountAuthLogin.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountAuthLogin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountAuthLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountAuthLogin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountAuthLogin.Location = New System.Drawing.Point(99, 88)
        Me.EditAccountAuthLogin.MaxLength = 0
        Me.EditAccountAuthLogin.Name = "EditAccountAuthLogin"
        Me.EditAccountAuthLogin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountAuthLogin.Size = New System.Drawing.Size(132, 22)
        Me.EditAccountAuthLogin.TabIndex = 138
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(17, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(80, 17)
        Me.Label18.TabIndex = 141
        Me.Label18.Text = " Auth Login"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EditAccountDomain
        '
        Me.EditAccountDomain.AcceptsReturn = True
        Me.EditAccountDomain.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountDomain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountDomain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountDomain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountDomain.Location = New System.Drawing.Point(75, 142)
        Me.EditAccountDomain.MaxLength = 0
        Me.EditAccountDomain.Name = "EditAccountDomain"
        Me.EditAccountDomain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountDomain.Size = New System.Drawing.Size(156, 22)
        Me.EditAccountDomain.TabIndex = 140
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(15, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(59, 17)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "Domain"
        '
        'EditAccountUserName
        '
        Me.EditAccountUserName.AcceptsReturn = True
        Me.EditAccountUserName.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountUserName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountUserName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountUserName.Location = New System.Drawing.Point(75, 61)
        Me.EditAccountUserName.MaxLength = 0
        Me.EditAccountUserName.Name = "EditAccountUserName"
        Me.EditAccountUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountUserName.Size = New System.Drawing.Size(156, 22)
        Me.EditAccountUserName.TabIndex = 137
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(17, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(50, 21)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = " User"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EditAccountSIPProxy
        '
        Me.EditAccountSIPProxy.AcceptsReturn = True
        Me.EditAccountSIPProxy.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountSIPProxy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountSIPProxy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountSIPProxy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountSIPProxy.Location = New System.Drawing.Point(75, 169)
        Me.EditAccountSIPProxy.MaxLength = 0
        Me.EditAccountSIPProxy.Name = "EditAccountSIPProxy"
        Me.EditAccountSIPProxy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountSIPProxy.Size = New System.Drawing.Size(156, 22)
        Me.EditAccountSIPProxy.TabIndex = 142
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(4, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(70, 19)
        Me.Label7.TabIndex = 143
        Me.Label7.Text = "SIP Proxy"
        '
        'byteTxT
        '
        Me.byteTxT.AcceptsReturn = True
        Me.byteTxT.BackColor = System.Drawing.SystemColors.Window
        Me.byteTxT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.byteTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.byteTxT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.byteTxT.Location = New System.Drawing.Point(969, 378)
        Me.byteTxT.MaxLength = 0
        Me.byteTxT.Name = "byteTxT"
        Me.byteTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.byteTxT.Size = New System.Drawing.Size(35, 22)
        Me.byteTxT.TabIndex = 164
        Me.byteTxT.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label4.Location = New System.Drawing.Point(922, 357)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(103, 18)
        Me.Label4.TabIndex = 165
        Me.Label4.Text = "Click Byte Size"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label4.Visible = False
        '
        'BtnOnline
        '
        Me.BtnOnline.BackColor = System.Drawing.Color.Transparent
        Me.BtnOnline.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOnline.FlatAppearance.BorderSize = 0
        Me.BtnOnline.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOnline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOnline.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOnline.Location = New System.Drawing.Point(9, 505)
        Me.BtnOnline.Name = "BtnOnline"
        Me.BtnOnline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOnline.Size = New System.Drawing.Size(50, 20)
        Me.BtnOnline.TabIndex = 131
        Me.BtnOnline.Text = "Offline"
        Me.BtnOnline.UseVisualStyleBackColor = False
        '
        'ListLines
        '
        Me.ListLines.BackColor = System.Drawing.SystemColors.Window
        Me.ListLines.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListLines.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListLines.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListLines.ItemHeight = 16
        Me.ListLines.Location = New System.Drawing.Point(6, 115)
        Me.ListLines.Name = "ListLines"
        Me.ListLines.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListLines.Size = New System.Drawing.Size(199, 52)
        Me.ListLines.TabIndex = 144
        '
        'CheckCaptureSoundDevice
        '
        Me.CheckCaptureSoundDevice.BackColor = System.Drawing.SystemColors.Control
        Me.CheckCaptureSoundDevice.Checked = True
        Me.CheckCaptureSoundDevice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckCaptureSoundDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckCaptureSoundDevice.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckCaptureSoundDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckCaptureSoundDevice.Location = New System.Drawing.Point(1365, 531)
        Me.CheckCaptureSoundDevice.Name = "CheckCaptureSoundDevice"
        Me.CheckCaptureSoundDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckCaptureSoundDevice.Size = New System.Drawing.Size(162, 17)
        Me.CheckCaptureSoundDevice.TabIndex = 8
        Me.CheckCaptureSoundDevice.Text = "Capture Sound Device"
        Me.CheckCaptureSoundDevice.UseVisualStyleBackColor = False
        '
        'EditTotalLine
        '
        Me.EditTotalLine.AcceptsReturn = True
        Me.EditTotalLine.BackColor = System.Drawing.SystemColors.Window
        Me.EditTotalLine.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditTotalLine.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditTotalLine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditTotalLine.Location = New System.Drawing.Point(488, 587)
        Me.EditTotalLine.MaxLength = 0
        Me.EditTotalLine.Name = "EditTotalLine"
        Me.EditTotalLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditTotalLine.Size = New System.Drawing.Size(28, 21)
        Me.EditTotalLine.TabIndex = 7
        Me.EditTotalLine.Text = "2"
        '
        'CheckRegisterToProxy
        '
        Me.CheckRegisterToProxy.BackColor = System.Drawing.SystemColors.Control
        Me.CheckRegisterToProxy.Checked = True
        Me.CheckRegisterToProxy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRegisterToProxy.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckRegisterToProxy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRegisterToProxy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckRegisterToProxy.Location = New System.Drawing.Point(1365, 493)
        Me.CheckRegisterToProxy.Name = "CheckRegisterToProxy"
        Me.CheckRegisterToProxy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckRegisterToProxy.Size = New System.Drawing.Size(153, 17)
        Me.CheckRegisterToProxy.TabIndex = 7
        Me.CheckRegisterToProxy.Text = "Register to SIP Proxy"
        Me.CheckRegisterToProxy.UseVisualStyleBackColor = False
        '
        'ComboAudioIn
        '
        Me.ComboAudioIn.BackColor = System.Drawing.SystemColors.Window
        Me.ComboAudioIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboAudioIn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAudioIn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboAudioIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboAudioIn.Location = New System.Drawing.Point(1020, 578)
        Me.ComboAudioIn.Name = "ComboAudioIn"
        Me.ComboAudioIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboAudioIn.Size = New System.Drawing.Size(57, 21)
        Me.ComboAudioIn.TabIndex = 1
        '
        'ComboAudioOut
        '
        Me.ComboAudioOut.BackColor = System.Drawing.SystemColors.Window
        Me.ComboAudioOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboAudioOut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAudioOut.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboAudioOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboAudioOut.Location = New System.Drawing.Point(1020, 550)
        Me.ComboAudioOut.Name = "ComboAudioOut"
        Me.ComboAudioOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboAudioOut.Size = New System.Drawing.Size(68, 21)
        Me.ComboAudioOut.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(979, 553)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(78, 17)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Audio In:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(955, 582)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(102, 17)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Audio Out:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(252, 602)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 20)
        Me.Button2.TabIndex = 130
        Me.Button2.Text = "Load INI"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ProgressTimer
        '
        Me.ProgressTimer.Interval = 20
        '
        'BtnDialPad8
        '
        Me.BtnDialPad8.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad8.FlatAppearance.BorderSize = 0
        Me.BtnDialPad8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad8.Location = New System.Drawing.Point(120, 346)
        Me.BtnDialPad8.Name = "BtnDialPad8"
        Me.BtnDialPad8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad8.Size = New System.Drawing.Size(76, 40)
        Me.BtnDialPad8.TabIndex = 10
        Me.BtnDialPad8.Text = "   "
        Me.BtnDialPad8.UseVisualStyleBackColor = False
        '
        'BtnDialPad7
        '
        Me.BtnDialPad7.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad7.FlatAppearance.BorderSize = 0
        Me.BtnDialPad7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad7.Location = New System.Drawing.Point(21, 345)
        Me.BtnDialPad7.Name = "BtnDialPad7"
        Me.BtnDialPad7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad7.Size = New System.Drawing.Size(80, 41)
        Me.BtnDialPad7.TabIndex = 9
        Me.BtnDialPad7.Text = "   "
        Me.BtnDialPad7.UseVisualStyleBackColor = False
        '
        'BtnDialPad6
        '
        Me.BtnDialPad6.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad6.FlatAppearance.BorderSize = 0
        Me.BtnDialPad6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad6.Location = New System.Drawing.Point(225, 295)
        Me.BtnDialPad6.Name = "BtnDialPad6"
        Me.BtnDialPad6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad6.Size = New System.Drawing.Size(76, 44)
        Me.BtnDialPad6.TabIndex = 8
        Me.BtnDialPad6.Text = "   "
        Me.BtnDialPad6.UseVisualStyleBackColor = False
        '
        'BtnDialPad5
        '
        Me.BtnDialPad5.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad5.FlatAppearance.BorderSize = 0
        Me.BtnDialPad5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad5.Location = New System.Drawing.Point(120, 295)
        Me.BtnDialPad5.Name = "BtnDialPad5"
        Me.BtnDialPad5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad5.Size = New System.Drawing.Size(76, 44)
        Me.BtnDialPad5.TabIndex = 7
        Me.BtnDialPad5.Text = "   "
        Me.BtnDialPad5.UseVisualStyleBackColor = False
        '
        'BtnDialPad4
        '
        Me.BtnDialPad4.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad4.FlatAppearance.BorderSize = 0
        Me.BtnDialPad4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad4.Location = New System.Drawing.Point(20, 295)
        Me.BtnDialPad4.Name = "BtnDialPad4"
        Me.BtnDialPad4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad4.Size = New System.Drawing.Size(81, 44)
        Me.BtnDialPad4.TabIndex = 6
        Me.BtnDialPad4.Text = "   "
        Me.BtnDialPad4.UseVisualStyleBackColor = False
        '
        'BtnDialPad3
        '
        Me.BtnDialPad3.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad3.FlatAppearance.BorderSize = 0
        Me.BtnDialPad3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad3.Location = New System.Drawing.Point(225, 240)
        Me.BtnDialPad3.Name = "BtnDialPad3"
        Me.BtnDialPad3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad3.Size = New System.Drawing.Size(76, 44)
        Me.BtnDialPad3.TabIndex = 5
        Me.BtnDialPad3.Text = "   "
        Me.BtnDialPad3.UseVisualStyleBackColor = False
        '
        'BtnDialPad2
        '
        Me.BtnDialPad2.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad2.FlatAppearance.BorderSize = 0
        Me.BtnDialPad2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad2.Location = New System.Drawing.Point(120, 240)
        Me.BtnDialPad2.Name = "BtnDialPad2"
        Me.BtnDialPad2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad2.Size = New System.Drawing.Size(76, 43)
        Me.BtnDialPad2.TabIndex = 4
        Me.BtnDialPad2.Text = "   "
        Me.BtnDialPad2.UseVisualStyleBackColor = False
        '
        'BtnDialPad1
        '
        Me.BtnDialPad1.BackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnDialPad1.FlatAppearance.BorderSize = 0
        Me.BtnDialPad1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnDialPad1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDialPad1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad1.Location = New System.Drawing.Point(25, 240)
        Me.BtnDialPad1.Name = "BtnDialPad1"
        Me.BtnDialPad1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad1.Size = New System.Drawing.Size(76, 44)
        Me.BtnDialPad1.TabIndex = 3
        Me.BtnDialPad1.Text = "   "
        Me.BtnDialPad1.UseVisualStyleBackColor = False
        '
        'EditPhoneNo
        '
        Me.EditPhoneNo.AcceptsReturn = True
        Me.EditPhoneNo.BackColor = System.Drawing.Color.White
        Me.EditPhoneNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EditPhoneNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditPhoneNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditPhoneNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditPhoneNo.Location = New System.Drawing.Point(13, 8)
        Me.EditPhoneNo.MaxLength = 0
        Me.EditPhoneNo.Name = "EditPhoneNo"
        Me.EditPhoneNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditPhoneNo.Size = New System.Drawing.Size(179, 19)
        Me.EditPhoneNo.TabIndex = 1
        Me.EditPhoneNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnPlayPause
        '
        Me.BtnPlayPause.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayPause.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayPause.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayPause.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayPause.Location = New System.Drawing.Point(614, 573)
        Me.BtnPlayPause.Name = "BtnPlayPause"
        Me.BtnPlayPause.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayPause.Size = New System.Drawing.Size(56, 25)
        Me.BtnPlayPause.TabIndex = 8
        Me.BtnPlayPause.Text = "Pause"
        Me.BtnPlayPause.UseVisualStyleBackColor = False
        '
        'BtnPlayForward
        '
        Me.BtnPlayForward.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayForward.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayForward.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayForward.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayForward.Location = New System.Drawing.Point(695, 576)
        Me.BtnPlayForward.Name = "BtnPlayForward"
        Me.BtnPlayForward.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayForward.Size = New System.Drawing.Size(32, 25)
        Me.BtnPlayForward.TabIndex = 5
        Me.BtnPlayForward.Text = ">>"
        Me.BtnPlayForward.UseVisualStyleBackColor = False
        '
        'BtnPlayRewind
        '
        Me.BtnPlayRewind.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayRewind.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayRewind.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayRewind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayRewind.Location = New System.Drawing.Point(673, 576)
        Me.BtnPlayRewind.Name = "BtnPlayRewind"
        Me.BtnPlayRewind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayRewind.Size = New System.Drawing.Size(25, 25)
        Me.BtnPlayRewind.TabIndex = 4
        Me.BtnPlayRewind.Text = "<<"
        Me.BtnPlayRewind.UseVisualStyleBackColor = False
        '
        'EditPlayFileName
        '
        Me.EditPlayFileName.AcceptsReturn = True
        Me.EditPlayFileName.BackColor = System.Drawing.SystemColors.Window
        Me.EditPlayFileName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditPlayFileName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditPlayFileName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditPlayFileName.Location = New System.Drawing.Point(6, 42)
        Me.EditPlayFileName.MaxLength = 0
        Me.EditPlayFileName.Name = "EditPlayFileName"
        Me.EditPlayFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditPlayFileName.Size = New System.Drawing.Size(197, 21)
        Me.EditPlayFileName.TabIndex = 2
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.EditPlayFileName)
        Me.Frame9.Controls.Add(Me.BtnSetPlayFile)
        Me.Frame9.Controls.Add(Me.Label9)
        Me.Frame9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(1115, 493)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(209, 76)
        Me.Frame9.TabIndex = 113
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Play wave (.wav)"
        '
        'BtnSetPlayFile
        '
        Me.BtnSetPlayFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSetPlayFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSetPlayFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetPlayFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSetPlayFile.Location = New System.Drawing.Point(136, 12)
        Me.BtnSetPlayFile.Name = "BtnSetPlayFile"
        Me.BtnSetPlayFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSetPlayFile.Size = New System.Drawing.Size(57, 25)
        Me.BtnSetPlayFile.TabIndex = 3
        Me.BtnSetPlayFile.Text = "Set"
        Me.BtnSetPlayFile.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(67, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "File (.wav)"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.CheckAGC)
        Me.Frame5.Controls.Add(Me.CheckMicBoost)
        Me.Frame5.Controls.Add(Me.CheckEchoCancel)
        Me.Frame5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(520, 611)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(176, 19)
        Me.Frame5.TabIndex = 21
        Me.Frame5.TabStop = False
        Me.Frame5.Text = " Other Settings "
        '
        'CheckAGC
        '
        Me.CheckAGC.BackColor = System.Drawing.SystemColors.Control
        Me.CheckAGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckAGC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckAGC.Location = New System.Drawing.Point(8, 40)
        Me.CheckAGC.Name = "CheckAGC"
        Me.CheckAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckAGC.Size = New System.Drawing.Size(169, 17)
        Me.CheckAGC.TabIndex = 1
        Me.CheckAGC.Text = "AGC (Auto Gain Control)"
        Me.CheckAGC.UseVisualStyleBackColor = False
        '
        'CheckMicBoost
        '
        Me.CheckMicBoost.BackColor = System.Drawing.SystemColors.Control
        Me.CheckMicBoost.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckMicBoost.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMicBoost.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckMicBoost.Location = New System.Drawing.Point(8, 61)
        Me.CheckMicBoost.Name = "CheckMicBoost"
        Me.CheckMicBoost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckMicBoost.Size = New System.Drawing.Size(161, 17)
        Me.CheckMicBoost.TabIndex = 2
        Me.CheckMicBoost.Text = "Mic Boost"
        Me.CheckMicBoost.UseVisualStyleBackColor = False
        '
        'CheckEchoCancel
        '
        Me.CheckEchoCancel.BackColor = System.Drawing.SystemColors.Control
        Me.CheckEchoCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckEchoCancel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEchoCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckEchoCancel.Location = New System.Drawing.Point(8, 19)
        Me.CheckEchoCancel.Name = "CheckEchoCancel"
        Me.CheckEchoCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckEchoCancel.Size = New System.Drawing.Size(163, 17)
        Me.CheckEchoCancel.TabIndex = 0
        Me.CheckEchoCancel.Text = "Echo/Noise Cancellation"
        Me.CheckEchoCancel.UseVisualStyleBackColor = False
        '
        'CheckG711A
        '
        Me.CheckG711A.BackColor = System.Drawing.SystemColors.Control
        Me.CheckG711A.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckG711A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckG711A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckG711A.Location = New System.Drawing.Point(103, 26)
        Me.CheckG711A.Name = "CheckG711A"
        Me.CheckG711A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckG711A.Size = New System.Drawing.Size(98, 17)
        Me.CheckG711A.TabIndex = 3
        Me.CheckG711A.Text = "G711 A-LAW"
        Me.CheckG711A.UseVisualStyleBackColor = False
        '
        'CheckiLBC
        '
        Me.CheckiLBC.BackColor = System.Drawing.SystemColors.Control
        Me.CheckiLBC.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckiLBC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckiLBC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckiLBC.Location = New System.Drawing.Point(11, 47)
        Me.CheckiLBC.Name = "CheckiLBC"
        Me.CheckiLBC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckiLBC.Size = New System.Drawing.Size(57, 17)
        Me.CheckiLBC.TabIndex = 1
        Me.CheckiLBC.Text = "iLBC"
        Me.CheckiLBC.UseVisualStyleBackColor = False
        '
        'CheckGSM610
        '
        Me.CheckGSM610.BackColor = System.Drawing.SystemColors.Control
        Me.CheckGSM610.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckGSM610.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckGSM610.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckGSM610.Location = New System.Drawing.Point(11, 26)
        Me.CheckGSM610.Name = "CheckGSM610"
        Me.CheckGSM610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckGSM610.Size = New System.Drawing.Size(81, 17)
        Me.CheckGSM610.TabIndex = 0
        Me.CheckGSM610.Text = "GSM 6.10"
        Me.CheckGSM610.UseVisualStyleBackColor = False
        '
        'TimerTick
        '
        Me.TimerTick.Interval = 1000
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.CheckMuteLineMIC)
        Me.Frame6.Controls.Add(Me.CheckG729)
        Me.Frame6.Controls.Add(Me.CheckG711U)
        Me.Frame6.Controls.Add(Me.CheckMuteLineSPK)
        Me.Frame6.Controls.Add(Me.CheckG711A)
        Me.Frame6.Controls.Add(Me.CheckiLBC)
        Me.Frame6.Controls.Add(Me.CheckGSM610)
        Me.Frame6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(17, 699)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(169, 21)
        Me.Frame6.TabIndex = 24
        Me.Frame6.TabStop = False
        Me.Frame6.Text = " Supported Voice Codecs "
        '
        'CheckG729
        '
        Me.CheckG729.BackColor = System.Drawing.SystemColors.Control
        Me.CheckG729.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckG729.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckG729.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckG729.Location = New System.Drawing.Point(11, 70)
        Me.CheckG729.Name = "CheckG729"
        Me.CheckG729.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckG729.Size = New System.Drawing.Size(57, 17)
        Me.CheckG729.TabIndex = 2
        Me.CheckG729.Text = "G729"
        Me.CheckG729.UseVisualStyleBackColor = False
        '
        'CheckG711U
        '
        Me.CheckG711U.BackColor = System.Drawing.SystemColors.Control
        Me.CheckG711U.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckG711U.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckG711U.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckG711U.Location = New System.Drawing.Point(103, 47)
        Me.CheckG711U.Name = "CheckG711U"
        Me.CheckG711U.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckG711U.Size = New System.Drawing.Size(98, 17)
        Me.CheckG711U.TabIndex = 4
        Me.CheckG711U.Text = "G711 U-LAW"
        Me.CheckG711U.UseVisualStyleBackColor = False
        '
        'Frame15
        '
        Me.Frame15.BackColor = System.Drawing.SystemColors.Control
        Me.Frame15.Controls.Add(Me.ComboMyChatStatus)
        Me.Frame15.Controls.Add(Me.BtnAddChatContact)
        Me.Frame15.Controls.Add(Me.BtnRemoveChatContact)
        Me.Frame15.Controls.Add(Me.EditChatContact)
        Me.Frame15.Controls.Add(Me.ListChatContact)
        Me.Frame15.Controls.Add(Me.Label19)
        Me.Frame15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame15.Location = New System.Drawing.Point(13, 626)
        Me.Frame15.Name = "Frame15"
        Me.Frame15.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame15.Size = New System.Drawing.Size(190, 23)
        Me.Frame15.TabIndex = 123
        Me.Frame15.TabStop = False
        Me.Frame15.Text = " Add Chat Contact "
        '
        'ComboMyChatStatus
        '
        Me.ComboMyChatStatus.BackColor = System.Drawing.SystemColors.Window
        Me.ComboMyChatStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboMyChatStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboMyChatStatus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboMyChatStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboMyChatStatus.Location = New System.Drawing.Point(80, 192)
        Me.ComboMyChatStatus.Name = "ComboMyChatStatus"
        Me.ComboMyChatStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboMyChatStatus.Size = New System.Drawing.Size(118, 21)
        Me.ComboMyChatStatus.TabIndex = 114
        '
        'BtnAddChatContact
        '
        Me.BtnAddChatContact.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAddChatContact.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAddChatContact.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddChatContact.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAddChatContact.Location = New System.Drawing.Point(8, 155)
        Me.BtnAddChatContact.Name = "BtnAddChatContact"
        Me.BtnAddChatContact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAddChatContact.Size = New System.Drawing.Size(89, 31)
        Me.BtnAddChatContact.TabIndex = 113
        Me.BtnAddChatContact.Text = "Add"
        Me.BtnAddChatContact.UseVisualStyleBackColor = False
        '
        'BtnRemoveChatContact
        '
        Me.BtnRemoveChatContact.BackColor = System.Drawing.SystemColors.Control
        Me.BtnRemoveChatContact.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRemoveChatContact.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRemoveChatContact.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnRemoveChatContact.Location = New System.Drawing.Point(113, 155)
        Me.BtnRemoveChatContact.Name = "BtnRemoveChatContact"
        Me.BtnRemoveChatContact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRemoveChatContact.Size = New System.Drawing.Size(85, 31)
        Me.BtnRemoveChatContact.TabIndex = 112
        Me.BtnRemoveChatContact.Text = "Remove"
        Me.BtnRemoveChatContact.UseVisualStyleBackColor = False
        '
        'EditChatContact
        '
        Me.EditChatContact.AcceptsReturn = True
        Me.EditChatContact.BackColor = System.Drawing.SystemColors.Window
        Me.EditChatContact.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditChatContact.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditChatContact.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditChatContact.Location = New System.Drawing.Point(8, 128)
        Me.EditChatContact.MaxLength = 0
        Me.EditChatContact.Name = "EditChatContact"
        Me.EditChatContact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditChatContact.Size = New System.Drawing.Size(190, 21)
        Me.EditChatContact.TabIndex = 111
        '
        'ListChatContact
        '
        Me.ListChatContact.BackColor = System.Drawing.SystemColors.Window
        Me.ListChatContact.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListChatContact.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListChatContact.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListChatContact.Location = New System.Drawing.Point(8, 16)
        Me.ListChatContact.Name = "ListChatContact"
        Me.ListChatContact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListChatContact.Size = New System.Drawing.Size(190, 108)
        Me.ListChatContact.TabIndex = 110
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 195)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(73, 14)
        Me.Label19.TabIndex = 115
        Me.Label19.Text = "My Status:"
        '
        'Frame14
        '
        Me.Frame14.BackColor = System.Drawing.SystemColors.Control
        Me.Frame14.Controls.Add(Me.EditSendChatMsg)
        Me.Frame14.Controls.Add(Me.EditSendChatUserName)
        Me.Frame14.Controls.Add(Me.BtnSendChatMsg)
        Me.Frame14.Controls.Add(Me.ListChatMsg)
        Me.Frame14.Controls.Add(Me.LabelChatTyping)
        Me.Frame14.Controls.Add(Me.Label15)
        Me.Frame14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame14.Location = New System.Drawing.Point(12, 651)
        Me.Frame14.Name = "Frame14"
        Me.Frame14.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame14.Size = New System.Drawing.Size(189, 22)
        Me.Frame14.TabIndex = 122
        Me.Frame14.TabStop = False
        Me.Frame14.Text = " Chat Message(s) "
        '
        'EditSendChatMsg
        '
        Me.EditSendChatMsg.AcceptsReturn = True
        Me.EditSendChatMsg.BackColor = System.Drawing.SystemColors.Window
        Me.EditSendChatMsg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSendChatMsg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSendChatMsg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSendChatMsg.Location = New System.Drawing.Point(96, 168)
        Me.EditSendChatMsg.MaxLength = 0
        Me.EditSendChatMsg.Name = "EditSendChatMsg"
        Me.EditSendChatMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSendChatMsg.Size = New System.Drawing.Size(104, 21)
        Me.EditSendChatMsg.TabIndex = 107
        '
        'EditSendChatUserName
        '
        Me.EditSendChatUserName.AcceptsReturn = True
        Me.EditSendChatUserName.BackColor = System.Drawing.SystemColors.Window
        Me.EditSendChatUserName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSendChatUserName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSendChatUserName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSendChatUserName.Location = New System.Drawing.Point(96, 136)
        Me.EditSendChatUserName.MaxLength = 0
        Me.EditSendChatUserName.Name = "EditSendChatUserName"
        Me.EditSendChatUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSendChatUserName.Size = New System.Drawing.Size(104, 21)
        Me.EditSendChatUserName.TabIndex = 105
        '
        'BtnSendChatMsg
        '
        Me.BtnSendChatMsg.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSendChatMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSendChatMsg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSendChatMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSendChatMsg.Location = New System.Drawing.Point(8, 160)
        Me.BtnSendChatMsg.Name = "BtnSendChatMsg"
        Me.BtnSendChatMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSendChatMsg.Size = New System.Drawing.Size(81, 31)
        Me.BtnSendChatMsg.TabIndex = 104
        Me.BtnSendChatMsg.Text = "Send"
        Me.BtnSendChatMsg.UseVisualStyleBackColor = False
        '
        'ListChatMsg
        '
        Me.ListChatMsg.BackColor = System.Drawing.SystemColors.Window
        Me.ListChatMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListChatMsg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListChatMsg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListChatMsg.Location = New System.Drawing.Point(8, 16)
        Me.ListChatMsg.Name = "ListChatMsg"
        Me.ListChatMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListChatMsg.Size = New System.Drawing.Size(192, 108)
        Me.ListChatMsg.TabIndex = 103
        '
        'LabelChatTyping
        '
        Me.LabelChatTyping.BackColor = System.Drawing.SystemColors.Control
        Me.LabelChatTyping.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelChatTyping.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChatTyping.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelChatTyping.Location = New System.Drawing.Point(8, 200)
        Me.LabelChatTyping.Name = "LabelChatTyping"
        Me.LabelChatTyping.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelChatTyping.Size = New System.Drawing.Size(192, 17)
        Me.LabelChatTyping.TabIndex = 108
        Me.LabelChatTyping.Text = "Typing"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(8, 139)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(75, 17)
        Me.Label15.TabIndex = 106
        Me.Label15.Text = "User Name:"
        '
        'Frame16
        '
        Me.Frame16.BackColor = System.Drawing.SystemColors.Control
        Me.Frame16.Controls.Add(Me.CheckAllowSpeakConf)
        Me.Frame16.Controls.Add(Me.CheckAllowListenConf)
        Me.Frame16.Controls.Add(Me.CheckStartConf)
        Me.Frame16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame16.Location = New System.Drawing.Point(12, 600)
        Me.Frame16.Name = "Frame16"
        Me.Frame16.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame16.Size = New System.Drawing.Size(198, 20)
        Me.Frame16.TabIndex = 124
        Me.Frame16.TabStop = False
        Me.Frame16.Text = " Multi Calls Conference "
        '
        'CheckAllowSpeakConf
        '
        Me.CheckAllowSpeakConf.BackColor = System.Drawing.SystemColors.Control
        Me.CheckAllowSpeakConf.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckAllowSpeakConf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAllowSpeakConf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckAllowSpeakConf.Location = New System.Drawing.Point(8, 72)
        Me.CheckAllowSpeakConf.Name = "CheckAllowSpeakConf"
        Me.CheckAllowSpeakConf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckAllowSpeakConf.Size = New System.Drawing.Size(195, 17)
        Me.CheckAllowSpeakConf.TabIndex = 119
        Me.CheckAllowSpeakConf.Text = "Allow to Speak in Conference"
        Me.CheckAllowSpeakConf.UseVisualStyleBackColor = False
        '
        'CheckAllowListenConf
        '
        Me.CheckAllowListenConf.BackColor = System.Drawing.SystemColors.Control
        Me.CheckAllowListenConf.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckAllowListenConf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAllowListenConf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckAllowListenConf.Location = New System.Drawing.Point(8, 48)
        Me.CheckAllowListenConf.Name = "CheckAllowListenConf"
        Me.CheckAllowListenConf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckAllowListenConf.Size = New System.Drawing.Size(201, 17)
        Me.CheckAllowListenConf.TabIndex = 118
        Me.CheckAllowListenConf.Text = "Allow to Listen the Conference"
        Me.CheckAllowListenConf.UseVisualStyleBackColor = False
        '
        'CheckStartConf
        '
        Me.CheckStartConf.BackColor = System.Drawing.SystemColors.Control
        Me.CheckStartConf.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckStartConf.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckStartConf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckStartConf.Location = New System.Drawing.Point(8, 24)
        Me.CheckStartConf.Name = "CheckStartConf"
        Me.CheckStartConf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckStartConf.Size = New System.Drawing.Size(124, 17)
        Me.CheckStartConf.TabIndex = 117
        Me.CheckStartConf.Text = "Start Conference"
        Me.CheckStartConf.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.CheckForwardCall)
        Me.GroupBox3.Controls.Add(Me.EditForwardCallPhoneNo)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(878, 636)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(210, 69)
        Me.GroupBox3.TabIndex = 127
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Call Forwarding"
        '
        'CheckForwardCall
        '
        Me.CheckForwardCall.BackColor = System.Drawing.SystemColors.Control
        Me.CheckForwardCall.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckForwardCall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckForwardCall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckForwardCall.Location = New System.Drawing.Point(136, 14)
        Me.CheckForwardCall.Name = "CheckForwardCall"
        Me.CheckForwardCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckForwardCall.Size = New System.Drawing.Size(64, 17)
        Me.CheckForwardCall.TabIndex = 70
        Me.CheckForwardCall.Text = "Enable"
        Me.CheckForwardCall.UseVisualStyleBackColor = False
        '
        'EditForwardCallPhoneNo
        '
        Me.EditForwardCallPhoneNo.AcceptsReturn = True
        Me.EditForwardCallPhoneNo.BackColor = System.Drawing.SystemColors.Window
        Me.EditForwardCallPhoneNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditForwardCallPhoneNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditForwardCallPhoneNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditForwardCallPhoneNo.Location = New System.Drawing.Point(8, 37)
        Me.EditForwardCallPhoneNo.MaxLength = 0
        Me.EditForwardCallPhoneNo.Name = "EditForwardCallPhoneNo"
        Me.EditForwardCallPhoneNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditForwardCallPhoneNo.Size = New System.Drawing.Size(192, 21)
        Me.EditForwardCallPhoneNo.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(67, 17)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Phone No:"
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(878, 550)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(103, 19)
        Me.btnCopy.TabIndex = 128
        Me.btnCopy.Text = "Copy To Clipboard"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(252, 676)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(103, 20)
        Me.btnRead.TabIndex = 129
        Me.btnRead.Text = "Read Clipboard"
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(252, 649)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(101, 21)
        Me.btnClear.TabIndex = 130
        Me.btnClear.Text = "Clear Clipboard"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'clipboard
        '
        Me.clipboard.Enabled = True
        Me.clipboard.Interval = 500
        '
        'BtnHold
        '
        Me.BtnHold.BackColor = System.Drawing.Color.Transparent
        Me.BtnHold.BackgroundImage = CType(resources.GetObject("BtnHold.BackgroundImage"), System.Drawing.Image)
        Me.BtnHold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnHold.FlatAppearance.BorderSize = 0
        Me.BtnHold.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnHold.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnHold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnHold.Location = New System.Drawing.Point(233, 8)
        Me.BtnHold.Name = "BtnHold"
        Me.BtnHold.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnHold.Size = New System.Drawing.Size(52, 45)
        Me.BtnHold.TabIndex = 133
        Me.BtnHold.Text = "   "
        Me.BtnHold.UseVisualStyleBackColor = False
        '
        'BtnUnHold
        '
        Me.BtnUnHold.BackColor = System.Drawing.Color.Transparent
        Me.BtnUnHold.BackgroundImage = CType(resources.GetObject("BtnUnHold.BackgroundImage"), System.Drawing.Image)
        Me.BtnUnHold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnUnHold.FlatAppearance.BorderSize = 0
        Me.BtnUnHold.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.BtnUnHold.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.BtnUnHold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUnHold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUnHold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnUnHold.Location = New System.Drawing.Point(29, 11)
        Me.BtnUnHold.Name = "BtnUnHold"
        Me.BtnUnHold.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnUnHold.Size = New System.Drawing.Size(50, 42)
        Me.BtnUnHold.TabIndex = 132
        Me.BtnUnHold.Text = "   "
        Me.BtnUnHold.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(249, 623)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(89, 22)
        Me.Button6.TabIndex = 136
        Me.Button6.Text = "Auto Load"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'StartUpTimer
        '
        Me.StartUpTimer.Interval = 2000
        '
        'TransferPush
        '
        Me.TransferPush.BackColor = System.Drawing.Color.Transparent
        Me.TransferPush.BackgroundImage = CType(resources.GetObject("TransferPush.BackgroundImage"), System.Drawing.Image)
        Me.TransferPush.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransferPush.FlatAppearance.BorderSize = 0
        Me.TransferPush.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.TransferPush.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.TransferPush.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TransferPush.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferPush.ForeColor = System.Drawing.Color.Transparent
        Me.TransferPush.Location = New System.Drawing.Point(225, 141)
        Me.TransferPush.Name = "TransferPush"
        Me.TransferPush.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TransferPush.Size = New System.Drawing.Size(74, 39)
        Me.TransferPush.TabIndex = 143
        Me.TransferPush.UseVisualStyleBackColor = False
        '
        'ClickCheck
        '
        Me.ClickCheck.AutoSize = True
        Me.ClickCheck.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClickCheck.ForeColor = System.Drawing.Color.Gray
        Me.ClickCheck.Location = New System.Drawing.Point(118, 195)
        Me.ClickCheck.Name = "ClickCheck"
        Me.ClickCheck.Size = New System.Drawing.Size(78, 17)
        Me.ClickCheck.TabIndex = 144
        Me.ClickCheck.Text = "Click to call"
        Me.ClickCheck.UseVisualStyleBackColor = True
        Me.ClickCheck.Visible = False
        '
        'Statustxt
        '
        Me.Statustxt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Statustxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Statustxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Statustxt.ForeColor = System.Drawing.Color.Black
        Me.Statustxt.Location = New System.Drawing.Point(12, 71)
        Me.Statustxt.Multiline = True
        Me.Statustxt.Name = "Statustxt"
        Me.Statustxt.Size = New System.Drawing.Size(299, 17)
        Me.Statustxt.TabIndex = 145
        Me.Statustxt.Text = "Off Line..."
        Me.Statustxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GetVoiceMail
        '
        Me.GetVoiceMail.BackColor = System.Drawing.Color.Transparent
        Me.GetVoiceMail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GetVoiceMail.FlatAppearance.BorderSize = 0
        Me.GetVoiceMail.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GetVoiceMail.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GetVoiceMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetVoiceMail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetVoiceMail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetVoiceMail.Image = CType(resources.GetObject("GetVoiceMail.Image"), System.Drawing.Image)
        Me.GetVoiceMail.Location = New System.Drawing.Point(215, 184)
        Me.GetVoiceMail.Name = "GetVoiceMail"
        Me.GetVoiceMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetVoiceMail.Size = New System.Drawing.Size(39, 38)
        Me.GetVoiceMail.TabIndex = 147
        Me.GetVoiceMail.Text = "   "
        Me.GetVoiceMail.UseVisualStyleBackColor = False
        '
        'RedialClick
        '
        Me.RedialClick.BackColor = System.Drawing.Color.Transparent
        Me.RedialClick.BackgroundImage = CType(resources.GetObject("RedialClick.BackgroundImage"), System.Drawing.Image)
        Me.RedialClick.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.RedialClick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RedialClick.FlatAppearance.BorderSize = 0
        Me.RedialClick.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.RedialClick.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.RedialClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RedialClick.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RedialClick.ForeColor = System.Drawing.Color.Transparent
        Me.RedialClick.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RedialClick.Location = New System.Drawing.Point(9, 85)
        Me.RedialClick.Name = "RedialClick"
        Me.RedialClick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RedialClick.Size = New System.Drawing.Size(51, 52)
        Me.RedialClick.TabIndex = 148
        Me.RedialClick.Text = "   "
        Me.RedialClick.UseVisualStyleBackColor = False
        '
        'timetick
        '
        Me.timetick.Interval = 1000
        '
        'dateLab
        '
        Me.dateLab.AutoSize = True
        Me.dateLab.BackColor = System.Drawing.Color.Transparent
        Me.dateLab.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateLab.Location = New System.Drawing.Point(1190, 632)
        Me.dateLab.Name = "dateLab"
        Me.dateLab.Size = New System.Drawing.Size(33, 14)
        Me.dateLab.TabIndex = 150
        Me.dateLab.Text = "DATE"
        '
        'calllenLab
        '
        Me.calllenLab.AutoSize = True
        Me.calllenLab.BackColor = System.Drawing.Color.Transparent
        Me.calllenLab.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calllenLab.Location = New System.Drawing.Point(455, 538)
        Me.calllenLab.Name = "calllenLab"
        Me.calllenLab.Size = New System.Drawing.Size(13, 14)
        Me.calllenLab.TabIndex = 151
        Me.calllenLab.Text = "0"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Less1Click
        '
        Me.Less1Click.BackColor = System.Drawing.Color.Transparent
        Me.Less1Click.BackgroundImage = CType(resources.GetObject("Less1Click.BackgroundImage"), System.Drawing.Image)
        Me.Less1Click.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Less1Click.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Less1Click.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Less1Click.FlatAppearance.BorderSize = 0
        Me.Less1Click.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Less1Click.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Less1Click.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Less1Click.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Less1Click.ForeColor = System.Drawing.Color.Transparent
        Me.Less1Click.Location = New System.Drawing.Point(260, 176)
        Me.Less1Click.Name = "Less1Click"
        Me.Less1Click.Size = New System.Drawing.Size(41, 45)
        Me.Less1Click.TabIndex = 151
        Me.Less1Click.UseVisualStyleBackColor = False
        '
        'recordClick
        '
        Me.recordClick.BackColor = System.Drawing.Color.Transparent
        Me.recordClick.BackgroundImage = CType(resources.GetObject("recordClick.BackgroundImage"), System.Drawing.Image)
        Me.recordClick.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.recordClick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.recordClick.Enabled = False
        Me.recordClick.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.recordClick.FlatAppearance.BorderSize = 0
        Me.recordClick.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.recordClick.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.recordClick.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.recordClick.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recordClick.ForeColor = System.Drawing.Color.Transparent
        Me.recordClick.Location = New System.Drawing.Point(17, 179)
        Me.recordClick.Name = "recordClick"
        Me.recordClick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.recordClick.Size = New System.Drawing.Size(30, 42)
        Me.recordClick.TabIndex = 153
        Me.recordClick.UseVisualStyleBackColor = False
        '
        'TransferPanel
        '
        Me.TransferPanel.Controls.Add(Me.editTranfer)
        Me.TransferPanel.Controls.Add(Me.popRecCmd)
        Me.TransferPanel.Controls.Add(Me.HangUpTran1)
        Me.TransferPanel.Controls.Add(Me.HangupLine2)
        Me.TransferPanel.Controls.Add(Me.CallTranClick)
        Me.TransferPanel.Controls.Add(Me.ListLines)
        Me.TransferPanel.Controls.Add(Me.ComboBox1)
        Me.TransferPanel.Controls.Add(Me.BtnTransferCall)
        Me.TransferPanel.Controls.Add(Me.EditTransferPhoneNo)
        Me.TransferPanel.Controls.Add(Me.BtnConsultTransfer)
        Me.TransferPanel.Controls.Add(Me.BtnHold)
        Me.TransferPanel.Controls.Add(Me.BtnUnHold)
        Me.TransferPanel.Location = New System.Drawing.Point(925, 114)
        Me.TransferPanel.Name = "TransferPanel"
        Me.TransferPanel.Size = New System.Drawing.Size(302, 225)
        Me.TransferPanel.TabIndex = 154
        '
        'editTranfer
        '
        Me.editTranfer.BackColor = System.Drawing.SystemColors.Control
        Me.editTranfer.Cursor = System.Windows.Forms.Cursors.Default
        Me.editTranfer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.editTranfer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTranfer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.editTranfer.Location = New System.Drawing.Point(215, 86)
        Me.editTranfer.Name = "editTranfer"
        Me.editTranfer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.editTranfer.Size = New System.Drawing.Size(74, 21)
        Me.editTranfer.TabIndex = 150
        Me.editTranfer.Text = "Edit"
        Me.editTranfer.UseVisualStyleBackColor = False
        '
        'popRecCmd
        '
        Me.popRecCmd.BackColor = System.Drawing.SystemColors.Control
        Me.popRecCmd.Cursor = System.Windows.Forms.Cursors.Default
        Me.popRecCmd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.popRecCmd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popRecCmd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.popRecCmd.Location = New System.Drawing.Point(20, 173)
        Me.popRecCmd.Name = "popRecCmd"
        Me.popRecCmd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popRecCmd.Size = New System.Drawing.Size(51, 28)
        Me.popRecCmd.TabIndex = 149
        Me.popRecCmd.Text = "3-Way"
        Me.popRecCmd.UseVisualStyleBackColor = False
        '
        'HangUpTran1
        '
        Me.HangUpTran1.BackColor = System.Drawing.SystemColors.Control
        Me.HangUpTran1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HangUpTran1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HangUpTran1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HangUpTran1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HangUpTran1.Image = CType(resources.GetObject("HangUpTran1.Image"), System.Drawing.Image)
        Me.HangUpTran1.Location = New System.Drawing.Point(215, 113)
        Me.HangUpTran1.Name = "HangUpTran1"
        Me.HangUpTran1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HangUpTran1.Size = New System.Drawing.Size(74, 22)
        Me.HangUpTran1.TabIndex = 148
        Me.HangUpTran1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.HangUpTran1.UseVisualStyleBackColor = False
        '
        'HangupLine2
        '
        Me.HangupLine2.BackColor = System.Drawing.SystemColors.Control
        Me.HangupLine2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.HangupLine2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HangupLine2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HangupLine2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HangupLine2.Image = CType(resources.GetObject("HangupLine2.Image"), System.Drawing.Image)
        Me.HangupLine2.Location = New System.Drawing.Point(215, 142)
        Me.HangupLine2.Name = "HangupLine2"
        Me.HangupLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HangupLine2.Size = New System.Drawing.Size(74, 22)
        Me.HangupLine2.TabIndex = 147
        Me.HangupLine2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.HangupLine2.UseVisualStyleBackColor = False
        '
        'CallTranClick
        '
        Me.CallTranClick.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CallTranClick.Cursor = System.Windows.Forms.Cursors.Default
        Me.CallTranClick.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallTranClick.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CallTranClick.Location = New System.Drawing.Point(218, 172)
        Me.CallTranClick.Name = "CallTranClick"
        Me.CallTranClick.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CallTranClick.Size = New System.Drawing.Size(74, 28)
        Me.CallTranClick.TabIndex = 145
        Me.CallTranClick.Text = "Call"
        Me.CallTranClick.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 87)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(199, 22)
        Me.ComboBox1.TabIndex = 143
        '
        'BtnTransferCall
        '
        Me.BtnTransferCall.BackColor = System.Drawing.SystemColors.Control
        Me.BtnTransferCall.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnTransferCall.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnTransferCall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTransferCall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnTransferCall.Location = New System.Drawing.Point(146, 173)
        Me.BtnTransferCall.Name = "BtnTransferCall"
        Me.BtnTransferCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnTransferCall.Size = New System.Drawing.Size(54, 28)
        Me.BtnTransferCall.TabIndex = 141
        Me.BtnTransferCall.Text = "B-Tran"
        Me.BtnTransferCall.UseVisualStyleBackColor = False
        '
        'EditTransferPhoneNo
        '
        Me.EditTransferPhoneNo.AcceptsReturn = True
        Me.EditTransferPhoneNo.BackColor = System.Drawing.SystemColors.Window
        Me.EditTransferPhoneNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditTransferPhoneNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditTransferPhoneNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditTransferPhoneNo.Location = New System.Drawing.Point(6, 60)
        Me.EditTransferPhoneNo.MaxLength = 0
        Me.EditTransferPhoneNo.Name = "EditTransferPhoneNo"
        Me.EditTransferPhoneNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditTransferPhoneNo.Size = New System.Drawing.Size(199, 21)
        Me.EditTransferPhoneNo.TabIndex = 140
        Me.EditTransferPhoneNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnConsultTransfer
        '
        Me.BtnConsultTransfer.BackColor = System.Drawing.SystemColors.Control
        Me.BtnConsultTransfer.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnConsultTransfer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnConsultTransfer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConsultTransfer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnConsultTransfer.Location = New System.Drawing.Point(84, 173)
        Me.BtnConsultTransfer.Name = "BtnConsultTransfer"
        Me.BtnConsultTransfer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnConsultTransfer.Size = New System.Drawing.Size(51, 28)
        Me.BtnConsultTransfer.TabIndex = 142
        Me.BtnConsultTransfer.Text = "S-Tran"
        Me.BtnConsultTransfer.UseVisualStyleBackColor = False
        '
        'clearNumber1
        '
        Me.clearNumber1.BackColor = System.Drawing.Color.Transparent
        Me.clearNumber1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.clearNumber1.FlatAppearance.BorderSize = 0
        Me.clearNumber1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.clearNumber1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.clearNumber1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clearNumber1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearNumber1.ForeColor = System.Drawing.Color.Transparent
        Me.clearNumber1.Location = New System.Drawing.Point(108, 453)
        Me.clearNumber1.Name = "clearNumber1"
        Me.clearNumber1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clearNumber1.Size = New System.Drawing.Size(103, 23)
        Me.clearNumber1.TabIndex = 195
        Me.clearNumber1.Text = "Clear Number"
        Me.clearNumber1.UseVisualStyleBackColor = False
        '
        'CloseTranPan
        '
        Me.CloseTranPan.BackColor = System.Drawing.Color.LightGray
        Me.CloseTranPan.Cursor = System.Windows.Forms.Cursors.Default
        Me.CloseTranPan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CloseTranPan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseTranPan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CloseTranPan.Location = New System.Drawing.Point(905, 485)
        Me.CloseTranPan.Name = "CloseTranPan"
        Me.CloseTranPan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CloseTranPan.Size = New System.Drawing.Size(74, 32)
        Me.CloseTranPan.TabIndex = 146
        Me.CloseTranPan.Text = "Hide"
        Me.CloseTranPan.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button5.Location = New System.Drawing.Point(15, 140)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button5.Size = New System.Drawing.Size(80, 45)
        Me.Button5.TabIndex = 155
        Me.Button5.UseVisualStyleBackColor = False
        '
        'PhoneNumTxT
        '
        Me.PhoneNumTxT.Location = New System.Drawing.Point(1229, 629)
        Me.PhoneNumTxT.Name = "PhoneNumTxT"
        Me.PhoneNumTxT.Size = New System.Drawing.Size(84, 21)
        Me.PhoneNumTxT.TabIndex = 157
        '
        'AnswerTimer
        '
        Me.AnswerTimer.Interval = 1500
        '
        'Pam1Click
        '
        Me.Pam1Click.BackColor = System.Drawing.Color.DimGray
        Me.Pam1Click.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pam1Click.FlatAppearance.BorderSize = 0
        Me.Pam1Click.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Pam1Click.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Pam1Click.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pam1Click.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pam1Click.ForeColor = System.Drawing.Color.Transparent
        Me.Pam1Click.Location = New System.Drawing.Point(1087, 345)
        Me.Pam1Click.Name = "Pam1Click"
        Me.Pam1Click.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pam1Click.Size = New System.Drawing.Size(44, 18)
        Me.Pam1Click.TabIndex = 162
        Me.Pam1Click.Text = "   "
        Me.Pam1Click.UseVisualStyleBackColor = False
        '
        'loadBook
        '
        Me.loadBook.Location = New System.Drawing.Point(532, 570)
        Me.loadBook.Name = "loadBook"
        Me.loadBook.Size = New System.Drawing.Size(76, 28)
        Me.loadBook.TabIndex = 40
        Me.loadBook.Text = "load phone"
        Me.loadBook.UseVisualStyleBackColor = True
        '
        'dateTxT
        '
        Me.dateTxT.Location = New System.Drawing.Point(1159, 580)
        Me.dateTxT.Name = "dateTxT"
        Me.dateTxT.Size = New System.Drawing.Size(38, 21)
        Me.dateTxT.TabIndex = 169
        '
        'dayTxT
        '
        Me.dayTxT.Location = New System.Drawing.Point(1118, 580)
        Me.dayTxT.Name = "dayTxT"
        Me.dayTxT.Size = New System.Drawing.Size(38, 21)
        Me.dayTxT.TabIndex = 170
        '
        'milTxT
        '
        Me.milTxT.Location = New System.Drawing.Point(1118, 604)
        Me.milTxT.Name = "milTxT"
        Me.milTxT.Size = New System.Drawing.Size(43, 21)
        Me.milTxT.TabIndex = 171
        '
        'callt
        '
        Me.callt.Location = New System.Drawing.Point(432, 535)
        Me.callt.Name = "callt"
        Me.callt.Size = New System.Drawing.Size(16, 21)
        Me.callt.TabIndex = 172
        Me.callt.Text = "O"
        '
        'log1txt
        '
        Me.log1txt.Location = New System.Drawing.Point(1267, 580)
        Me.log1txt.Name = "log1txt"
        Me.log1txt.Size = New System.Drawing.Size(55, 21)
        Me.log1txt.TabIndex = 173
        '
        'log2txt
        '
        Me.log2txt.Location = New System.Drawing.Point(1207, 580)
        Me.log2txt.Name = "log2txt"
        Me.log2txt.Size = New System.Drawing.Size(51, 21)
        Me.log2txt.TabIndex = 174
        '
        'loadLogsCmd
        '
        Me.loadLogsCmd.Location = New System.Drawing.Point(532, 544)
        Me.loadLogsCmd.Name = "loadLogsCmd"
        Me.loadLogsCmd.Size = New System.Drawing.Size(76, 28)
        Me.loadLogsCmd.TabIndex = 176
        Me.loadLogsCmd.Text = "load Logs"
        Me.loadLogsCmd.UseVisualStyleBackColor = True
        '
        'loadTodayLog
        '
        Me.loadTodayLog.Location = New System.Drawing.Point(633, 547)
        Me.loadTodayLog.Name = "loadTodayLog"
        Me.loadTodayLog.Size = New System.Drawing.Size(94, 28)
        Me.loadTodayLog.TabIndex = 177
        Me.loadTodayLog.Text = "load Today Logs"
        Me.loadTodayLog.UseVisualStyleBackColor = True
        '
        'Pam2Click
        '
        Me.Pam2Click.BackColor = System.Drawing.Color.DimGray
        Me.Pam2Click.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pam2Click.FlatAppearance.BorderSize = 0
        Me.Pam2Click.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Pam2Click.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Pam2Click.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pam2Click.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pam2Click.ForeColor = System.Drawing.Color.Transparent
        Me.Pam2Click.Location = New System.Drawing.Point(1137, 344)
        Me.Pam2Click.Name = "Pam2Click"
        Me.Pam2Click.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pam2Click.Size = New System.Drawing.Size(44, 18)
        Me.Pam2Click.TabIndex = 178
        Me.Pam2Click.Text = "   "
        Me.Pam2Click.UseVisualStyleBackColor = False
        '
        'Pam3Click
        '
        Me.Pam3Click.BackColor = System.Drawing.Color.DimGray
        Me.Pam3Click.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pam3Click.FlatAppearance.BorderSize = 0
        Me.Pam3Click.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Pam3Click.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Pam3Click.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pam3Click.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pam3Click.ForeColor = System.Drawing.Color.Transparent
        Me.Pam3Click.Location = New System.Drawing.Point(1187, 344)
        Me.Pam3Click.Name = "Pam3Click"
        Me.Pam3Click.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pam3Click.Size = New System.Drawing.Size(44, 18)
        Me.Pam3Click.TabIndex = 179
        Me.Pam3Click.Text = "   "
        Me.Pam3Click.UseVisualStyleBackColor = False
        '
        'Pam4Click
        '
        Me.Pam4Click.BackColor = System.Drawing.Color.DimGray
        Me.Pam4Click.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pam4Click.FlatAppearance.BorderSize = 0
        Me.Pam4Click.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Pam4Click.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Pam4Click.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pam4Click.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pam4Click.ForeColor = System.Drawing.Color.Transparent
        Me.Pam4Click.Location = New System.Drawing.Point(1239, 345)
        Me.Pam4Click.Name = "Pam4Click"
        Me.Pam4Click.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pam4Click.Size = New System.Drawing.Size(44, 18)
        Me.Pam4Click.TabIndex = 180
        Me.Pam4Click.Text = "   "
        Me.Pam4Click.UseVisualStyleBackColor = False
        '
        'Pam5Click
        '
        Me.Pam5Click.BackColor = System.Drawing.Color.DimGray
        Me.Pam5Click.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pam5Click.FlatAppearance.BorderSize = 0
        Me.Pam5Click.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Pam5Click.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Pam5Click.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Pam5Click.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pam5Click.ForeColor = System.Drawing.Color.Transparent
        Me.Pam5Click.Location = New System.Drawing.Point(1289, 345)
        Me.Pam5Click.Name = "Pam5Click"
        Me.Pam5Click.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pam5Click.Size = New System.Drawing.Size(44, 18)
        Me.Pam5Click.TabIndex = 181
        Me.Pam5Click.Text = "   "
        Me.Pam5Click.UseVisualStyleBackColor = False
        '
        'missedCallLabel
        '
        Me.missedCallLabel.BackColor = System.Drawing.Color.Transparent
        Me.missedCallLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.missedCallLabel.Location = New System.Drawing.Point(224, 453)
        Me.missedCallLabel.Name = "missedCallLabel"
        Me.missedCallLabel.Size = New System.Drawing.Size(87, 20)
        Me.missedCallLabel.TabIndex = 184
        Me.missedCallLabel.Text = "  Missed Call"
        Me.missedCallLabel.Visible = False
        '
        'lisCallTxT
        '
        Me.lisCallTxT.BackColor = System.Drawing.Color.White
        Me.lisCallTxT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lisCallTxT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lisCallTxT.Location = New System.Drawing.Point(760, 547)
        Me.lisCallTxT.Name = "lisCallTxT"
        Me.lisCallTxT.Size = New System.Drawing.Size(47, 14)
        Me.lisCallTxT.TabIndex = 185
        '
        'cidLine2
        '
        Me.cidLine2.AcceptsReturn = True
        Me.cidLine2.BackColor = System.Drawing.SystemColors.Window
        Me.cidLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cidLine2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cidLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cidLine2.Location = New System.Drawing.Point(1145, 46)
        Me.cidLine2.MaxLength = 0
        Me.cidLine2.Name = "cidLine2"
        Me.cidLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cidLine2.Size = New System.Drawing.Size(65, 21)
        Me.cidLine2.TabIndex = 186
        '
        'SettingsPanel
        '
        Me.SettingsPanel.BackColor = System.Drawing.SystemColors.Control
        Me.SettingsPanel.Controls.Add(Me.LMPanel)
        Me.SettingsPanel.Location = New System.Drawing.Point(330, 5)
        Me.SettingsPanel.Name = "SettingsPanel"
        Me.SettingsPanel.Size = New System.Drawing.Size(258, 520)
        Me.SettingsPanel.TabIndex = 187
        '
        'CallStateTxT
        '
        Me.CallStateTxT.BackColor = System.Drawing.SystemColors.Control
        Me.CallStateTxT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CallStateTxT.Enabled = False
        Me.CallStateTxT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallStateTxT.Location = New System.Drawing.Point(520, 652)
        Me.CallStateTxT.Name = "CallStateTxT"
        Me.CallStateTxT.Size = New System.Drawing.Size(31, 20)
        Me.CallStateTxT.TabIndex = 162
        '
        'cidLine1
        '
        Me.cidLine1.AcceptsReturn = True
        Me.cidLine1.BackColor = System.Drawing.SystemColors.Window
        Me.cidLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cidLine1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cidLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cidLine1.Location = New System.Drawing.Point(1145, 19)
        Me.cidLine1.MaxLength = 0
        Me.cidLine1.Name = "cidLine1"
        Me.cidLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cidLine1.Size = New System.Drawing.Size(65, 21)
        Me.cidLine1.TabIndex = 188
        '
        'cidLogNum1
        '
        Me.cidLogNum1.AcceptsReturn = True
        Me.cidLogNum1.BackColor = System.Drawing.SystemColors.Window
        Me.cidLogNum1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cidLogNum1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cidLogNum1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cidLogNum1.Location = New System.Drawing.Point(1251, 286)
        Me.cidLogNum1.MaxLength = 0
        Me.cidLogNum1.Name = "cidLogNum1"
        Me.cidLogNum1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cidLogNum1.Size = New System.Drawing.Size(76, 21)
        Me.cidLogNum1.TabIndex = 189
        '
        'cidLogNum2
        '
        Me.cidLogNum2.AcceptsReturn = True
        Me.cidLogNum2.BackColor = System.Drawing.SystemColors.Window
        Me.cidLogNum2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cidLogNum2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cidLogNum2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cidLogNum2.Location = New System.Drawing.Point(1251, 313)
        Me.cidLogNum2.MaxLength = 0
        Me.cidLogNum2.Name = "cidLogNum2"
        Me.cidLogNum2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cidLogNum2.Size = New System.Drawing.Size(76, 21)
        Me.cidLogNum2.TabIndex = 190
        '
        'callt1
        '
        Me.callt1.Location = New System.Drawing.Point(432, 562)
        Me.callt1.Name = "callt1"
        Me.callt1.Size = New System.Drawing.Size(16, 21)
        Me.callt1.TabIndex = 191
        Me.callt1.Text = "O"
        '
        'clearLineTimer
        '
        Me.clearLineTimer.Enabled = True
        Me.clearLineTimer.Interval = 500
        '
        'calllenLab1
        '
        Me.calllenLab1.AutoSize = True
        Me.calllenLab1.BackColor = System.Drawing.Color.Transparent
        Me.calllenLab1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calllenLab1.Location = New System.Drawing.Point(454, 569)
        Me.calllenLab1.Name = "calllenLab1"
        Me.calllenLab1.Size = New System.Drawing.Size(13, 14)
        Me.calllenLab1.TabIndex = 192
        Me.calllenLab1.Text = "0"
        '
        'CIDNameLab
        '
        Me.CIDNameLab.BackColor = System.Drawing.Color.Transparent
        Me.CIDNameLab.Cursor = System.Windows.Forms.Cursors.Default
        Me.CIDNameLab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CIDNameLab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CIDNameLab.Location = New System.Drawing.Point(6, 40)
        Me.CIDNameLab.Name = "CIDNameLab"
        Me.CIDNameLab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CIDNameLab.Size = New System.Drawing.Size(300, 16)
        Me.CIDNameLab.TabIndex = 193
        Me.CIDNameLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'recordNameTxT
        '
        Me.recordNameTxT.AcceptsReturn = True
        Me.recordNameTxT.BackColor = System.Drawing.SystemColors.Window
        Me.recordNameTxT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.recordNameTxT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recordNameTxT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.recordNameTxT.Location = New System.Drawing.Point(954, 82)
        Me.recordNameTxT.MaxLength = 0
        Me.recordNameTxT.Name = "recordNameTxT"
        Me.recordNameTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.recordNameTxT.Size = New System.Drawing.Size(181, 21)
        Me.recordNameTxT.TabIndex = 196
        '
        'EditSaveFileName1
        '
        Me.EditSaveFileName1.AcceptsReturn = True
        Me.EditSaveFileName1.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName1.Location = New System.Drawing.Point(954, 47)
        Me.EditSaveFileName1.MaxLength = 0
        Me.EditSaveFileName1.Name = "EditSaveFileName1"
        Me.EditSaveFileName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName1.Size = New System.Drawing.Size(181, 21)
        Me.EditSaveFileName1.TabIndex = 197
        '
        'wavTimer
        '
        Me.wavTimer.Interval = 500
        '
        'clearstat
        '
        Me.clearstat.Interval = 5000
        '
        'statlb
        '
        Me.statlb.BackColor = System.Drawing.Color.Transparent
        Me.statlb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statlb.ForeColor = System.Drawing.Color.Black
        Me.statlb.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.statlb.Location = New System.Drawing.Point(5, 479)
        Me.statlb.Name = "statlb"
        Me.statlb.Size = New System.Drawing.Size(306, 17)
        Me.statlb.TabIndex = 201
        Me.statlb.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'VaxSIPUserAgentOCX
        '
        Me.VaxSIPUserAgentOCX.Enabled = True
        Me.VaxSIPUserAgentOCX.Location = New System.Drawing.Point(1403, 510)
        Me.VaxSIPUserAgentOCX.Name = "VaxSIPUserAgentOCX"
        Me.VaxSIPUserAgentOCX.OcxState = CType(resources.GetObject("VaxSIPUserAgentOCX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VaxSIPUserAgentOCX.Size = New System.Drawing.Size(64, 15)
        Me.VaxSIPUserAgentOCX.TabIndex = 121
        Me.VaxSIPUserAgentOCX.Visible = False
        '
        'clickcalltimer
        '
        Me.clickcalltimer.Interval = 1000
        '
        'ClockLabel
        '
        Me.ClockLabel.BackColor = System.Drawing.Color.Transparent
        Me.ClockLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClockLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClockLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ClockLabel.Location = New System.Drawing.Point(88, 506)
        Me.ClockLabel.Name = "ClockLabel"
        Me.ClockLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClockLabel.Size = New System.Drawing.Size(201, 17)
        Me.ClockLabel.TabIndex = 202
        Me.ClockLabel.Text = "..."
        Me.ClockLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClockTimer
        '
        Me.ClockTimer.Enabled = True
        Me.ClockTimer.Interval = 1000
        '
        'callName
        '
        Me.callName.AcceptsReturn = True
        Me.callName.BackColor = System.Drawing.SystemColors.Window
        Me.callName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.callName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.callName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.callName.Location = New System.Drawing.Point(1140, 82)
        Me.callName.MaxLength = 0
        Me.callName.Name = "callName"
        Me.callName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.callName.Size = New System.Drawing.Size(118, 21)
        Me.callName.TabIndex = 203
        '
        'FirstStart
        '
        Me.FirstStart.Enabled = True
        Me.FirstStart.Interval = 1000
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.Black
        Me.ToolTip1.ForeColor = System.Drawing.Color.White
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'CallerIDChange
        '
        Me.CallerIDChange.Interval = 1000
        '
        'rejectCmd
        '
        Me.rejectCmd.BackColor = System.Drawing.Color.Transparent
        Me.rejectCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rejectCmd.FlatAppearance.BorderSize = 0
        Me.rejectCmd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.rejectCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.rejectCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rejectCmd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rejectCmd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rejectCmd.Image = CType(resources.GetObject("rejectCmd.Image"), System.Drawing.Image)
        Me.rejectCmd.Location = New System.Drawing.Point(62, 188)
        Me.rejectCmd.Name = "rejectCmd"
        Me.rejectCmd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rejectCmd.Size = New System.Drawing.Size(39, 29)
        Me.rejectCmd.TabIndex = 204
        Me.rejectCmd.Text = "   "
        Me.rejectCmd.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.ContactsToolStripMenuItem, Me.HistoryToolStripMenuItem, Me.HelpToolStripMenuItem, Me.MoreToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(328, 24)
        Me.MenuStrip1.TabIndex = 205
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SipSettingsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'SipSettingsToolStripMenuItem
        '
        Me.SipSettingsToolStripMenuItem.Name = "SipSettingsToolStripMenuItem"
        Me.SipSettingsToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.SipSettingsToolStripMenuItem.Text = "Sip Settings"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ContactsToolStripMenuItem
        '
        Me.ContactsToolStripMenuItem.Name = "ContactsToolStripMenuItem"
        Me.ContactsToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ContactsToolStripMenuItem.Text = "Contacts"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HistoryToolStripMenuItem.Text = "Logs"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.MoreToolStripMenuItem.Text = "More"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.EditPhoneNo)
        Me.Panel1.Location = New System.Drawing.Point(62, 102)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(203, 33)
        Me.Panel1.TabIndex = 206
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(266, 102)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 34)
        Me.Button3.TabIndex = 207
        Me.Button3.Text = "CID"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CidnameTxT
        '
        Me.CidnameTxT.AcceptsReturn = True
        Me.CidnameTxT.BackColor = System.Drawing.SystemColors.Control
        Me.CidnameTxT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CidnameTxT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CidnameTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CidnameTxT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CidnameTxT.Location = New System.Drawing.Point(9, 36)
        Me.CidnameTxT.MaxLength = 0
        Me.CidnameTxT.Multiline = True
        Me.CidnameTxT.Name = "CidnameTxT"
        Me.CidnameTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CidnameTxT.Size = New System.Drawing.Size(297, 20)
        Me.CidnameTxT.TabIndex = 208
        Me.CidnameTxT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CidnameTxT.Visible = False
        '
        'exelab
        '
        Me.exelab.BackColor = System.Drawing.Color.Black
        Me.exelab.ForeColor = System.Drawing.Color.White
        Me.exelab.Location = New System.Drawing.Point(899, 425)
        Me.exelab.Name = "exelab"
        Me.exelab.Size = New System.Drawing.Size(30, 25)
        Me.exelab.TabIndex = 173
        '
        'appList
        '
        Me.appList.FormattingEnabled = True
        Me.appList.Location = New System.Drawing.Point(935, 407)
        Me.appList.Name = "appList"
        Me.appList.Size = New System.Drawing.Size(48, 69)
        Me.appList.Sorted = True
        Me.appList.TabIndex = 209
        '
        'NoRingChk
        '
        Me.NoRingChk.BackColor = System.Drawing.SystemColors.Control
        Me.NoRingChk.Cursor = System.Windows.Forms.Cursors.Default
        Me.NoRingChk.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoRingChk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NoRingChk.Location = New System.Drawing.Point(35, 277)
        Me.NoRingChk.Name = "NoRingChk"
        Me.NoRingChk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NoRingChk.Size = New System.Drawing.Size(169, 23)
        Me.NoRingChk.TabIndex = 189
        Me.NoRingChk.Text = "No Ringing"
        Me.NoRingChk.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(328, 529)
        Me.Controls.Add(Me.exelab)
        Me.Controls.Add(Me.CidnameTxT)
        Me.Controls.Add(Me.appList)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.clearNumber1)
        Me.Controls.Add(Me.TransferPanel)
        Me.Controls.Add(Me.BtnHangUp)
        Me.Controls.Add(Me.Statustxt)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CloseTranPan)
        Me.Controls.Add(Me.Less1Click)
        Me.Controls.Add(Me.byteTxT)
        Me.Controls.Add(Me.telCheck)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.rejectCmd)
        Me.Controls.Add(Me.callName)
        Me.Controls.Add(Me.ClockLabel)
        Me.Controls.Add(Me.MoreSettings)
        Me.Controls.Add(Me.SettingsPanel)
        Me.Controls.Add(Me.multiCallChk)
        Me.Controls.Add(Me.statlb)
        Me.Controls.Add(Me.BtnPlayForward)
        Me.Controls.Add(Me.BtnPlayRewind)
        Me.Controls.Add(Me.EditSaveFileName1)
        Me.Controls.Add(Me.recordNameTxT)
        Me.Controls.Add(Me.BtnOnline)
        Me.Controls.Add(Me.CheckDisturb)
        Me.Controls.Add(Me.BtnPlayPause)
        Me.Controls.Add(Me.CIDNameLab)
        Me.Controls.Add(Me.calllenLab1)
        Me.Controls.Add(Me.callt1)
        Me.Controls.Add(Me.cidLogNum2)
        Me.Controls.Add(Me.cidLogNum1)
        Me.Controls.Add(Me.cidLine1)
        Me.Controls.Add(Me.CallStateTxT)
        Me.Controls.Add(Me.cidLine2)
        Me.Controls.Add(Me.ListIncomingCall)
        Me.Controls.Add(Me.lisCallTxT)
        Me.Controls.Add(Me.missedCallLabel)
        Me.Controls.Add(Me.Pam5Click)
        Me.Controls.Add(Me.Pam4Click)
        Me.Controls.Add(Me.Pam3Click)
        Me.Controls.Add(Me.Pam2Click)
        Me.Controls.Add(Me.loadTodayLog)
        Me.Controls.Add(Me.loadLogsCmd)
        Me.Controls.Add(Me.log2txt)
        Me.Controls.Add(Me.recordClick)
        Me.Controls.Add(Me.log1txt)
        Me.Controls.Add(Me.callt)
        Me.Controls.Add(Me.milTxT)
        Me.Controls.Add(Me.dayTxT)
        Me.Controls.Add(Me.dateTxT)
        Me.Controls.Add(Me.ListIncomingCallIds)
        Me.Controls.Add(Me.CheckPlayDialTone)
        Me.Controls.Add(Me.BtnAccept)
        Me.Controls.Add(Me.BtnReject)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CheckPlayRingTone)
        Me.Controls.Add(Me.ComboConsultLineB)
        Me.Controls.Add(Me.CIDPhone)
        Me.Controls.Add(Me.ComboConsultLineA)
        Me.Controls.Add(Me.loadBook)
        Me.Controls.Add(Me.ComboAudioOut)
        Me.Controls.Add(Me.ComboAudioIn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnResetRecordingBuffer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BtnSaveToWaveFile)
        Me.Controls.Add(Me.Pam1Click)
        Me.Controls.Add(Me.EditSaveFileName)
        Me.Controls.Add(Me.PhoneNumTxT)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.calllenLab)
        Me.Controls.Add(Me.dateLab)
        Me.Controls.Add(Me.RedialClick)
        Me.Controls.Add(Me.GetVoiceMail)
        Me.Controls.Add(Me.CheckCaptureSoundDevice)
        Me.Controls.Add(Me.CheckRegisterToProxy)
        Me.Controls.Add(Me.EditTotalLine)
        Me.Controls.Add(Me.ClickCheck)
        Me.Controls.Add(Me.TransferPush)
        Me.Controls.Add(Me.Frame15)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Frame16)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.Frame14)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.VaxSIPUserAgentOCX)
        Me.Controls.Add(Me.BtnDial)
        Me.Controls.Add(Me.BtnDialPadNo)
        Me.Controls.Add(Me.BtnDialPad0)
        Me.Controls.Add(Me.BtnDialPadStar)
        Me.Controls.Add(Me.BtnDialPad9)
        Me.Controls.Add(Me.BtnDialPad8)
        Me.Controls.Add(Me.BtnDialPad7)
        Me.Controls.Add(Me.BtnDialPad6)
        Me.Controls.Add(Me.BtnDialPad5)
        Me.Controls.Add(Me.BtnDialPad4)
        Me.Controls.Add(Me.BtnDialPad3)
        Me.Controls.Add(Me.BtnDialPad2)
        Me.Controls.Add(Me.BtnDialPad1)
        Me.Controls.Add(Me.Frame9)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TasPhone                    v2.0.46"
        Me.MoreSettings.ResumeLayout(False)
        Me.MoreSettings.PerformLayout()
        CType(Me.SliderMicVol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SliderSpkVol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LMPanel.ResumeLayout(False)
        Me.LMPanel.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame15.ResumeLayout(False)
        Me.Frame15.PerformLayout()
        Me.Frame14.ResumeLayout(False)
        Me.Frame14.PerformLayout()
        Me.Frame16.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TransferPanel.ResumeLayout(False)
        Me.TransferPanel.PerformLayout()
        Me.SettingsPanel.ResumeLayout(False)
        CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
