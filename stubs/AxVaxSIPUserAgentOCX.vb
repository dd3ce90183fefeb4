' STAND-IN, not the real control. It takes the place of the VaxVoIP SIP user agent ActiveX control
' (AxVAXSIPUSERAGENTOCXLib) that MainForm hosts: there is no COM here, no package serves the
' control, and a SIP and audio engine would outgrow all of its callers. This plain Control keeps the
' state that the program's calls set, lists each call in Told, and fails with the error numbers
' that ErrorMessages reports. Its licence check stays in force: SetLicenceKey accepts no key, and
' InitializeEx fails with 12 until a test or a try calls PassLicenceCheckForTest itself. What comes
' from the far end is raised by the Raise... methods, which only tests and tries call.
Namespace Global.AxVAXSIPUSERAGENTOCXLib

    ''' <summary>
    ''' This class inherits Control, not AxHost as a Windows Forms ActiveX wrapper does, so no COM
    ''' control is created or hosted.
    ''' </summary>
    Public Class AxVaxSIPUserAgentOCX
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' This is only a stored property that nothing here reads. On AxHost, OcxState carries the
        ''' control's saved state, which is applied when the COM control is created.
        ''' </summary>
        Public Property OcxState As System.Windows.Forms.AxHost.State

        ''' <summary>Every call the program made, as "Name arg arg", oldest first.</summary>
        Public ReadOnly Told As New System.Collections.Generic.List(Of String)

        Private m_bLicensed As Boolean
        Private m_bOnline As Boolean
        Private m_nError As Integer
        Private m_sLineCall() As String = {}
        Private m_nPlayPos() As Integer = {}
        Private ReadOnly m_Waiting As New System.Collections.Generic.List(Of String)
        Private ReadOnly m_Contacts As New System.Collections.Generic.List(Of String)

        Public Event OnIncomingCall As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent)
        Public Event OnDisconnectCall As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnDisconnectCallEvent)
        Public Event OnFailToConnect As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnFailToConnectEvent)
        Public Event OnFailToTransfer As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnFailToTransferEvent)
        Public Event OnChatContactStatus As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnChatContactStatusEvent)
        Public Event OnChatRecvMsgText As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTextEvent)
        Public Event OnChatRecvMsgTypingStart As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTypingStartEvent)
        Public Event OnChatRecvMsgTypingStop As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTypingStopEvent)
        Public Event OnChatSendMsgTextSuccess As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnChatSendMsgTextSuccessEvent)
        Public Event OnChatSendMsgTextFail As System.EventHandler(Of _DVaxSIPUserAgentOCXEvents_OnChatSendMsgTextFailEvent)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>The one way past the licence check; the program never calls it.</summary>
        Public Sub PassLicenceCheckForTest()
            m_bLicensed = True
        End Sub

        ' Lists the call; fails with 10 while not online.
        Private Function Take(ByVal sCall As String) As Boolean
            Told.Add(sCall)
            m_nError = 10
            If Not m_bOnline Then Return False
            m_nError = 0
            Return True
        End Function

        ' As Take, and fails with 33 on a bad line index, with 34 when bInCall and the line is free.
        Private Function TakeLine(ByVal sCall As String, ByVal nLine As Integer, ByVal bInCall As Boolean) As Boolean
            If Not Take(sCall & " " & nLine) Then Return False
            If nLine < 0 Or nLine >= m_sLineCall.Length Then
                m_nError = 33
            ElseIf bInCall And m_sLineCall(nLine) Is Nothing Then
                m_nError = 34
            Else
                Return True
            End If
            Return False
        End Function

        Public Function GetVaxObjectError() As Integer
            Return m_nError
        End Function

        Public Function SetLicenceKey(ByVal LicenceKey As String) As Boolean
            Told.Add("SetLicenceKey " & LicenceKey)
            m_nError = 12
            Return False
        End Function

        Public Function GetMyIP() As String
            For Each ip As System.Net.IPAddress In System.Net.Dns.GetHostAddresses(System.Net.Dns.GetHostName())
                If ip.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then Return ip.ToString()
            Next
            Return System.Net.IPAddress.Loopback.ToString()
        End Function

        Public Function InitializeEx(ByVal BindToListenIP As Boolean, ByVal ListenIP As String, ByVal ListenPort As Integer, ByVal UserName As String, ByVal Login As String, ByVal LoginPwd As String, ByVal DisplayName As String, ByVal DomainRealm As String, ByVal SIPProxy As String, ByVal SIPOutboundProxy As String, ByVal UseSoundDevice As Boolean, ByVal TotalLine As Integer) As Boolean
            Told.Add("InitializeEx " & ListenIP & ":" & ListenPort & " " & UserName & "@" & SIPProxy & " " & TotalLine)
            If Not m_bLicensed Then
                m_nError = 12
                Return False
            End If
            m_bOnline = True
            m_nError = 0
            ReDim m_sLineCall(TotalLine - 1)
            ReDim m_nPlayPos(TotalLine - 1)
            Return True
        End Function

        Public Sub UnInitialize()
            Told.Add("UnInitialize")
            m_bOnline = False
            m_sLineCall = New String() {}
            m_Waiting.Clear()
        End Sub

        Public Function OpenLine(ByVal LineNo As Integer, ByVal BindToRTPListenIP As Boolean, ByVal RTPListenIP As String, ByVal RTPListenPort As Integer) As Boolean
            Return TakeLine("OpenLine " & RTPListenPort, LineNo, False)
        End Function

        Public Function IsLineBusy(ByVal LineNo As Integer) As Boolean
            Return m_bOnline And LineNo >= 0 And LineNo < m_sLineCall.Length AndAlso m_sLineCall(LineNo) IsNot Nothing
        End Function

        Public Function DialCall(ByVal LineNo As Integer, ByVal DialNo As String, ByVal InputDeviceId As Integer, ByVal OutputDeviceId As Integer) As Boolean
            If Not TakeLine("DialCall " & DialNo, LineNo, False) Then Return False
            m_sLineCall(LineNo) = DialNo
            Return True
        End Function

        Public Function AcceptCall(ByVal LineNo As Integer, ByVal CallId As String, ByVal InputDeviceId As Integer, ByVal OutputDeviceId As Integer) As Boolean
            If Not TakeLine("AcceptCall " & CallId, LineNo, False) Then Return False
            If Not m_Waiting.Remove(CallId) Then
                m_nError = 33
                Return False
            End If
            m_sLineCall(LineNo) = CallId
            Return True
        End Function

        Public Function RejectCall(ByVal CallId As String) As Boolean
            If Not Take("RejectCall " & CallId) Then Return False
            If m_Waiting.Remove(CallId) Then Return True
            m_nError = 33
            Return False
        End Function

        Public Function Disconnect(ByVal LineNo As Integer) As Boolean
            If Not TakeLine("Disconnect", LineNo, False) Then Return False
            m_sLineCall(LineNo) = Nothing
            Return True
        End Function

        Public Function TransferCallEx(ByVal LineNo As Integer, ByVal ToNumber As String) As Boolean
            If Not TakeLine("TransferCallEx " & ToNumber, LineNo, True) Then Return False
            m_sLineCall(LineNo) = Nothing
            Return True
        End Function

        Public Function JoinTwoLine(ByVal LineNoA As Integer, ByVal LineNoB As Integer) As Boolean
            If Not (TakeLine("JoinTwoLine", LineNoA, True) AndAlso TakeLine("JoinTwoLine", LineNoB, True)) Then Return False
            m_sLineCall(LineNoA) = Nothing
            m_sLineCall(LineNoB) = Nothing
            Return True
        End Function

        Public Function HoldLine(ByVal LineNo As Integer) As Boolean
            Return TakeLine("HoldLine", LineNo, True)
        End Function

        Public Function UnHoldLine(ByVal LineNo As Integer) As Boolean
            Return TakeLine("UnHoldLine", LineNo, True)
        End Function

        Public Function DigitDTMF(ByVal LineNo As Integer, ByVal Digit As String) As Boolean
            Return TakeLine("DigitDTMF " & Digit, LineNo, True)
        End Function

        Public Function EnableForceInbandDTMF(ByVal LineNo As Integer) As Boolean
            Return TakeLine("EnableForceInbandDTMF", LineNo, False)
        End Function

        Public Function DisableForceInbandDTMF(ByVal LineNo As Integer) As Boolean
            Return TakeLine("DisableForceInbandDTMF", LineNo, False)
        End Function

        Public Function MuteLineSPK(ByVal LineNo As Integer, ByVal Mute As Boolean) As Boolean
            Return TakeLine("MuteLineSPK " & Mute, LineNo, False)
        End Function

        Public Function MuteLineMIC(ByVal LineNo As Integer, ByVal Mute As Boolean) As Boolean
            Return TakeLine("MuteLineMIC " & Mute, LineNo, False)
        End Function

        Public Function ConfAllowLine(ByVal LineNo As Integer, ByVal Listen As Boolean, ByVal Speak As Boolean) As Boolean
            Return TakeLine("ConfAllowLine " & Listen & " " & Speak, LineNo, False)
        End Function

        Public Function StartRecording(ByVal LineNo As Integer) As Boolean
            Return TakeLine("StartRecording", LineNo, False)
        End Function

        Public Function StopRecording(ByVal LineNo As Integer) As Boolean
            Return TakeLine("StopRecording", LineNo, False)
        End Function

        Public Function ResetRecording(ByVal LineNo As Integer) As Boolean
            Return TakeLine("ResetRecording", LineNo, False)
        End Function

        ''' <summary>Writes a valid wave file of one second of silence (8 kHz, 16-bit mono); fails with 36 when it cannot.</summary>
        Public Function SaveRecordingToWaveFile(ByVal LineNo As Integer, ByVal FileName As String) As Boolean
            If Not TakeLine("SaveRecordingToWaveFile " & FileName, LineNo, False) Then Return False
            Try
                Using w As New System.IO.BinaryWriter(System.IO.File.Create(FileName))
                    w.Write(System.Text.Encoding.ASCII.GetBytes("RIFF"))
                    w.Write(36 + 16000)
                    w.Write(System.Text.Encoding.ASCII.GetBytes("WAVEfmt "))
                    w.Write(16)
                    w.Write(CShort(1))
                    w.Write(CShort(1))
                    w.Write(8000)
                    w.Write(16000)
                    w.Write(CShort(2))
                    w.Write(CShort(16))
                    w.Write(System.Text.Encoding.ASCII.GetBytes("data"))
                    w.Write(16000)
                    w.Write(New Byte(15999) {})
                End Using
            Catch ex As System.Exception
                m_nError = 36
                Return False
            End Try
            Return True
        End Function

        ''' <summary>Fails with 35 when the file cannot be read, with 37 when it is not a RIFF WAVE file.</summary>
        Public Function PlayWaveOpen(ByVal LineNo As Integer, ByVal FileName As String) As Boolean
            If Not TakeLine("PlayWaveOpen " & FileName, LineNo, False) Then Return False
            Dim head(11) As Byte
            Try
                Using f As System.IO.FileStream = System.IO.File.OpenRead(FileName)
                    f.Read(head, 0, 12)
                End Using
            Catch ex As System.Exception
                m_nError = 35
                Return False
            End Try
            If System.Text.Encoding.ASCII.GetString(head, 0, 4) <> "RIFF" Or System.Text.Encoding.ASCII.GetString(head, 8, 4) <> "WAVE" Then
                m_nError = 37
                Return False
            End If
            m_nPlayPos(LineNo) = 0
            Return True
        End Function

        Public Function PlayWavePosition(ByVal LineNo As Integer) As Integer
            If LineNo < 0 Or LineNo >= m_nPlayPos.Length Then Return 0
            Return m_nPlayPos(LineNo)
        End Function

        ''' <summary>A position before the start plays from the start.</summary>
        Public Function PlayWaveSkipTo(ByVal LineNo As Integer, ByVal Position As Integer) As Boolean
            If Not TakeLine("PlayWaveSkipTo " & Position, LineNo, False) Then Return False
            m_nPlayPos(LineNo) = System.Math.Max(Position, 0)
            Return True
        End Function

        Public Function PlayWavePause(ByVal LineNo As Integer) As Boolean
            Return TakeLine("PlayWavePause", LineNo, False)
        End Function

        Public Function RegisterToProxy(ByVal Expire As Integer) As Boolean
            Return Take("RegisterToProxy " & Expire)
        End Function

        Public Function EnableKeepAlive(ByVal Seconds As Integer) As Boolean
            Return Take("EnableKeepAlive " & Seconds)
        End Function

        Public Function SetUserAgentSIP(ByVal UserAgent As String) As Boolean
            Return Take("SetUserAgentSIP " & UserAgent)
        End Function

        Public Function EnableEchoNoiseCancellation() As Boolean
            Return Take("EnableEchoNoiseCancellation")
        End Function

        Public Function DisableEchoNoiseCancellation() As Boolean
            Return Take("DisableEchoNoiseCancellation")
        End Function

        Public Function DeselectAllVoiceCodec() As Boolean
            Return Take("DeselectAllVoiceCodec")
        End Function

        Public Function SelectVoiceCodec(ByVal CodecNo As Integer) As Boolean
            Return Take("SelectVoiceCodec " & CodecNo)
        End Function

        Public Function DeselectVoiceCodec(ByVal CodecNo As Integer) As Boolean
            Return Take("DeselectVoiceCodec " & CodecNo)
        End Function

        Public Function EnableAGC() As Boolean
            Return Take("EnableAGC")
        End Function

        Public Function DisableAGC() As Boolean
            Return Take("DisableAGC")
        End Function

        Public Function EnableMicBoost() As Boolean
            Return Take("EnableMicBoost")
        End Function

        Public Function DisableMicBoost() As Boolean
            Return Take("DisableMicBoost")
        End Function

        Public Function EnableDonotDisturb() As Boolean
            Return Take("EnableDonotDisturb")
        End Function

        Public Function DisableDonotDisturb() As Boolean
            Return Take("DisableDonotDisturb")
        End Function

        Public Function EnablePlayRingTone() As Boolean
            Return Take("EnablePlayRingTone")
        End Function

        Public Function DisablePlayRingTone() As Boolean
            Return Take("DisablePlayRingTone")
        End Function

        Public Function MuteSpk(ByVal Mute As Boolean) As Boolean
            Return Take("MuteSpk " & Mute)
        End Function

        Public Function MuteMic(ByVal Mute As Boolean) As Boolean
            Return Take("MuteMic " & Mute)
        End Function

        ''' <summary>There is no sound device here, so the levels are 0.</summary>
        Public Function GetSpkSoundLevel() As Integer
            Return 0
        End Function

        Public Function GetMicSoundLevel() As Integer
            Return 0
        End Function

        ''' <summary>There is no sound device here: no devices are listed.</summary>
        Public Function GetAudioInDevTotal() As Integer
            Return 0
        End Function

        Public Function GetAudioOutDevTotal() As Integer
            Return 0
        End Function

        Public Function GetAudioInDevName(ByVal DeviceId As Integer) As String
            Return ""
        End Function

        Public Function GetAudioOutDevName(ByVal DeviceId As Integer) As String
            Return ""
        End Function

        Public Function VoiceChanger(ByVal ChangerType As Integer) As Boolean
            Return Take("VoiceChanger " & ChangerType)
        End Function

        Public Function ForwardCall(ByVal Enable As Boolean, ByVal ToNumber As String) As Boolean
            Return Take("ForwardCall " & Enable & " " & ToNumber)
        End Function

        Public Function ChatAddContact(ByVal UserName As String) As Boolean
            If Not Take("ChatAddContact " & UserName) Then Return False
            m_Contacts.Add(UserName)
            Return True
        End Function

        ''' <summary>Fails with 40 for a contact that was not added.</summary>
        Public Function ChatRemoveContact(ByVal UserName As String) As Boolean
            If Not Take("ChatRemoveContact " & UserName) Then Return False
            If m_Contacts.Remove(UserName) Then Return True
            m_nError = 40
            Return False
        End Function

        Public Function ChatSendMessageText(ByVal UserName As String, ByVal MsgText As String, ByVal MsgType As Integer, ByVal UserValue As Integer) As Boolean
            Return Take("ChatSendMessageText " & UserName & " " & MsgText)
        End Function

        Public Function ChatSetMyStatus(ByVal StatusId As Integer) As Boolean
            Return Take("ChatSetMyStatus " & StatusId)
        End Function

        ' What the far end does. Only tests and tries call these.

        Public Sub RaiseIncomingCall(ByVal CallId As String, ByVal DisplayName As String, ByVal UserName As String)
            m_Waiting.Add(CallId)
            RaiseEvent OnIncomingCall(Me, New _DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent(CallId, DisplayName, UserName))
        End Sub

        ''' <summary>The remote party hangs up the call on the line.</summary>
        Public Sub RaiseDisconnectCall(ByVal LineNo As Integer)
            m_sLineCall(LineNo) = Nothing
            RaiseEvent OnDisconnectCall(Me, New _DVaxSIPUserAgentOCXEvents_OnDisconnectCallEvent(LineNo))
        End Sub

        ''' <summary>The far end refuses the call dialed on the line.</summary>
        Public Sub RaiseFailToConnect(ByVal LineNo As Integer, ByVal ReasonPhrase As String)
            m_sLineCall(LineNo) = Nothing
            RaiseEvent OnFailToConnect(Me, New _DVaxSIPUserAgentOCXEvents_OnFailToConnectEvent(LineNo, ReasonPhrase))
        End Sub

        Public Sub RaiseFailToTransfer(ByVal ReasonPhrase As String)
            RaiseEvent OnFailToTransfer(Me, New _DVaxSIPUserAgentOCXEvents_OnFailToTransferEvent(ReasonPhrase))
        End Sub

        Public Sub RaiseChatContactStatus(ByVal UserName As String, ByVal StatusId As Integer)
            RaiseEvent OnChatContactStatus(Me, New _DVaxSIPUserAgentOCXEvents_OnChatContactStatusEvent(UserName, StatusId))
        End Sub

        Public Sub RaiseChatRecvMsgText(ByVal UserName As String, ByVal MsgText As String)
            RaiseEvent OnChatRecvMsgText(Me, New _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTextEvent(UserName, MsgText))
        End Sub

        Public Sub RaiseChatTyping(ByVal UserName As String, ByVal Typing As Boolean)
            If Typing Then
                RaiseEvent OnChatRecvMsgTypingStart(Me, New _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTypingStartEvent(UserName))
            Else
                RaiseEvent OnChatRecvMsgTypingStop(Me, New _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTypingStopEvent(UserName))
            End If
        End Sub

        Public Sub RaiseChatSendResult(ByVal UserName As String, ByVal Success As Boolean)
            If Success Then
                RaiseEvent OnChatSendMsgTextSuccess(Me, New _DVaxSIPUserAgentOCXEvents_OnChatSendMsgTextSuccessEvent(UserName))
            Else
                RaiseEvent OnChatSendMsgTextFail(Me, New _DVaxSIPUserAgentOCXEvents_OnChatSendMsgTextFailEvent(UserName))
            End If
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent
        Public callId As String
        Public displayName As String
        Public userName As String
        Public Sub New(ByVal callId As String, ByVal displayName As String, ByVal userName As String)
            Me.callId = callId
            Me.displayName = displayName
            Me.userName = userName
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnDisconnectCallEvent
        Public lineNo As Integer
        Public Sub New(ByVal lineNo As Integer)
            Me.lineNo = lineNo
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnFailToConnectEvent
        Public lineNo As Integer
        Public reasonPhrase As String
        Public Sub New(ByVal lineNo As Integer, ByVal reasonPhrase As String)
            Me.lineNo = lineNo
            Me.reasonPhrase = reasonPhrase
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnFailToTransferEvent
        Public reasonPhrase As String
        Public Sub New(ByVal reasonPhrase As String)
            Me.reasonPhrase = reasonPhrase
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnChatContactStatusEvent
        Public userName As String
        Public statusId As Integer
        Public Sub New(ByVal userName As String, ByVal statusId As Integer)
            Me.userName = userName
            Me.statusId = statusId
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTextEvent
        Public userName As String
        Public msgText As String
        Public Sub New(ByVal userName As String, ByVal msgText As String)
            Me.userName = userName
            Me.msgText = msgText
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTypingStartEvent
        Public userName As String
        Public Sub New(ByVal userName As String)
            Me.userName = userName
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnChatRecvMsgTypingStopEvent
        Public userName As String
        Public Sub New(ByVal userName As String)
            Me.userName = userName
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnChatSendMsgTextSuccessEvent
        Public userName As String
        Public Sub New(ByVal userName As String)
            Me.userName = userName
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnChatSendMsgTextFailEvent
        Public userName As String
        Public Sub New(ByVal userName As String)
            Me.userName = userName
        End Sub
    End Class
End Namespace
