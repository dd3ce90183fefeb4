<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'For chatting feature
    'Mute/Unmute line feature
    'For conferencing features
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SipSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents exelab As System.Windows.Forms.Label
    Friend WithEvents appList As System.Windows.Forms.ListBox

#Region "Constants Declaration"
    ''' <summary>
    ''' This is the ANSI entry point, so lpszName is passed in the system code page, and a ring tone
    ''' path with characters outside it cannot be opened. hModule only matters with SND_RESOURCE, so
    ''' pass 0 for file names. The call returns False when the sound cannot be played.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Boolean
    ''' <summary>
    ''' This is an Integer rather than a Short because &amp;H20000 is above the Short maximum of
    ''' 32767. Flags are combined with Or, so SND_FILENAME Or SND_ASYNC Or SND_LOOP Or SND_NODEFAULT
    ''' gives &amp;H2000B, and the Short constants widen to Integer in that expression.
    ''' </summary>
    Private Const SND_FILENAME As Integer = &H20000
    ''' <summary>
    ''' The sound repeats until PlaySound is called again, for example with Nothing as the name.
    ''' This flag is only valid together with SND_ASYNC.
    ''' </summary>
    Private Const SND_LOOP As Short = &H8
    ''' <summary>
    ''' The call returns as soon as playback starts, so the UI thread is not blocked while a tone
    ''' plays.
    ''' </summary>
    Private Const SND_ASYNC As Short = &H1
    ''' <summary>
    ''' Without this flag, a missing or unreadable file makes Windows play the default system sound
    ''' instead, and PlaySound does not report the failure.
    ''' </summary>
    Private Const SND_NODEFAULT As Short = &H2
#End Region

#Region "Global Variables Declaration"
    Private m_nTotalLine As Integer                  'total line active for making outbound call
    Private m_bPlayDialTone As Boolean               'Indicates if dialtone is playing or not
    ''' <summary>
    ''' The per-line arrays below stay Nothing until ReDim gives them a size, and indexing one
    ''' before that throws NullReferenceException. Resize them with ReDim Preserve to keep the
    ''' existing lines' settings, because a plain ReDim resets every element to False.
    ''' </summary>
    Private m_arrayMuteLineSPK() As Boolean          'Is the current line being muted to speaker device
    Private m_arrayMuteLineMIC() As Boolean          'Is the current line being muted
    Private m_arrayAllowListenConf() As Boolean      'Sets if user can listen in a conference
    Private m_arrayAllowSpeakConf() As Boolean       'Sets if user can talk in a conference
    Private m_arrayListenLeftSpk() As Boolean        'Sets if user can listen from left channel of the Speaker device
    Private m_arrayListenRightSpk() As Boolean       'Sets if user can listen from right channel of the Speaker device
    Private namee As String
    Private calleridring As String = ""
    Private wdir As String
    Private logLine As String
    Private wide As Integer

#End Region
End Class
