Imports System.Reflection
Imports System.Threading
Imports AxVAXSIPUSERAGENTOCXLib

''' <summary>
''' Runs the program's forms on one UI thread, in a new working folder per test, where the
''' C:\SpPhone\... files appear under their Windows names. Message boxes are closed as they open
''' and their texts kept in Messages.
''' </summary>
Public Module Phone
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private UIThread As Thread
    Private Stopping As Boolean

    <System.Runtime.InteropServices.DllImport("winmm.dll")>
    Private Function LastPlaySound() As IntPtr
    End Function

    ''' <summary>The ring file the winmm stand-in was last asked to play, "" when stopped.</summary>
    Public Function Ringing() As String
        Return System.Runtime.InteropServices.Marshal.PtrToStringAnsi(LastPlaySound())
    End Function

    ''' <summary>Runs body on the UI thread and passes on what it throws.</summary>
    Public Sub OnUI(ByVal body As Action)
        If UIThread Is Nothing Then
            UIThread = New Thread(AddressOf Loop1)
            UIThread.SetApartmentState(ApartmentState.STA)
            UIThread.IsBackground = True
            UIThread.Start()
            AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf StopUI
            AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf StopUI
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        Work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.WaitOne()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Sub Loop1()
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        closer.Start()
        Do Until Stopping
            Dim job As Action = Nothing
            If Work.TryTake(job, 20) Then job()
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Closes every form and ends the UI thread before the runner unloads the tests, so that Mono
    ''' does not abort the thread in the middle of painting.
    ''' </summary>
    Private Sub StopUI(ByVal sender As Object, ByVal e As EventArgs)
        If Stopping Then Return
        Work.Add(Sub()
                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                         f.Dispose()
                     Next
                     Stopping = True
                 End Sub)
        UIThread.Join(10000)
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" And f.Tag Is Nothing Then
                f.Tag = "closed"
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Lets the UI thread's events and timers run for ms milliseconds.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' A new working folder and a new MainForm, opened as My.Application opens it, after its
    ''' FirstStart has run. StartUpTimer is left to run only when startUp is True.
    ''' </summary>
    Public Function Start(Optional ByVal files As Dictionary(Of String, String) = Nothing, Optional ByVal startUp As Boolean = False) As TasPhone.MainForm
        Dim dir As String = Path.Combine(Path.GetTempPath(), "tasphone-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        If files IsNot Nothing Then
            For Each kv As KeyValuePair(Of String, String) In files
                File.WriteAllText(kv.Key, kv.Value)
            Next
        End If
        Messages.Clear()
        Dim forms = TasPhone.My.MyProject.Forms
        For Each field As FieldInfo In forms.GetType().GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim old As Form = TryCast(field.GetValue(forms), Form)
            If old Is Nothing Then Continue For
            For Each timer As FieldInfo In old.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                If timer.FieldType Is GetType(System.Windows.Forms.Timer) Then CType(timer.GetValue(old), System.Windows.Forms.Timer).Stop()
            Next
            old.Dispose()
            field.SetValue(forms, Nothing)
        Next
        Dim main As TasPhone.MainForm = forms.MainForm
        main.Show()
        While main.FirstStart.Enabled
            Pump(50)
        End While
        main.StartUpTimer.Enabled = startUp
        Return main
    End Function

    ''' <summary>Starts a new MainForm and takes it online, past the licence check.</summary>
    Public Function Online(Optional ByVal files As Dictionary(Of String, String) = Nothing) As TasPhone.MainForm
        Dim main As TasPhone.MainForm = Start(files)
        main.VaxSIPUserAgentOCX.PassLicenceCheckForTest()
        main.EditAccountUserName.Text = "2125550100"
        main.EditAccountDomain.Text = "sip.localhost"
        main.BtnOnline.PerformClick()
        Pump(1100)
        Return main
    End Function

    ''' <summary>Online, with a call dialed on line 1 and the line shown busy.</summary>
    Public Function Dialed(ByVal number As String) As TasPhone.MainForm
        Dim main = Online()
        main.EditPhoneNo.Text = number
        main.BtnDial.PerformClick()
        Pump(1100)
        Return main
    End Function

    ''' <summary>Clicks a control that has no PerformClick, as the mouse does.</summary>
    Public Sub ClickOn(ByVal c As Control)
        c.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>This month's and today's call-log records.</summary>
    Public Function MonthLog() As String()
        Return File.ReadAllLines("C:\SpPhone\logs\" & Now.ToString("MM") & "calllog.csv")
    End Function

    Public Function DayLog() As String()
        Return File.ReadAllLines("C:\SpPhone\logs\" & Now.ToString("MMdd") & "calllog.csv")
    End Function

    Public Function Told(ByVal main As TasPhone.MainForm) As List(Of String)
        Return main.VaxSIPUserAgentOCX.Told
    End Function
End Module
