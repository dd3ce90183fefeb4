''' <summary>
''' This month's call records, from the file that every hang-up, reject, missed call and email
''' appends to: stamp, number, seconds, name, date, time, direction, line.
''' </summary>
Public Class CallLogsFrm

    Private Sub CallLogsFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim sFile As String = "C:\SpPhone\logs\" & DateTime.Now.ToString("MM") & "calllog.csv"
        If Not My.Computer.FileSystem.FileExists(sFile) Then Exit Sub
        For Each sLine As String In System.IO.File.ReadAllLines(sFile)
            Dim fields() As String = Split(sLine, ",")
            If fields.Length >= 8 Then
                ListCallLog.Items.Add(New ListViewItem(New String() {fields(1), fields(2), fields(3), fields(4), fields(5), fields(6), fields(7)}))
            End If
        Next
    End Sub
End Class
