''' <summary>
''' The program's settings files are Windows profile (ini) files: "[Section]" lines, each followed
''' by its "Key=Value" lines. Sections and keys match without regard to case, as the profile
''' functions do, so a key written as "SipProxy" is read back as "SIPProxy".
''' </summary>
Module IniFile

    ''' <summary>
    ''' A missing file, section or key reads as "".
    ''' </summary>
    Public Function ReadINI(ByVal Section As String, ByVal KeyName As String, ByVal FileName As String) As String
        ReadINI = ""
        If Not CheckIni(FileName) Then Exit Function
        Dim lines As New List(Of String)(System.IO.File.ReadAllLines(FileName))
        Dim nSectionEnd As Integer
        Dim nKey As Integer = FindKey(lines, Section, KeyName, nSectionEnd)
        If nKey <> -1 Then ReadINI = Trim(Mid(lines(nKey), InStr(lines(nKey), "=") + 1))
    End Function

    ''' <summary>
    ''' Replaces the key's value, or adds the key at the end of its section, or the section at the
    ''' end of the file; the file is created when it is missing.
    ''' </summary>
    Public Sub WriteINI(ByVal Section As String, ByVal KeyName As String, ByVal Value As String, ByVal FileName As String)
        Dim lines As New List(Of String)
        If CheckIni(FileName) Then lines.AddRange(System.IO.File.ReadAllLines(FileName))
        Dim nSectionEnd As Integer
        Dim nKey As Integer = FindKey(lines, Section, KeyName, nSectionEnd)
        If nKey <> -1 Then
            lines(nKey) = KeyName & "=" & Value
        ElseIf nSectionEnd = -1 Then
            lines.Add("[" & Section & "]")
            lines.Add(KeyName & "=" & Value)
        Else
            lines.Insert(nSectionEnd, KeyName & "=" & Value)
        End If
        System.IO.File.WriteAllLines(FileName, lines)
    End Sub

    ''' <summary>
    ''' The index of the section's key line, or -1 with nSectionEnd set to the line after the
    ''' section's last key (-1 when the section is missing).
    ''' </summary>
    Private Function FindKey(ByVal lines As List(Of String), ByVal Section As String, ByVal KeyName As String, ByRef nSectionEnd As Integer) As Integer
        Dim bInSection As Boolean = False
        nSectionEnd = -1
        For n As Integer = 0 To lines.Count - 1
            Dim sLine As String = Trim(lines(n))
            If sLine.StartsWith("[") And sLine.EndsWith("]") Then
                bInSection = StrComp(Trim(Mid(sLine, 2, Len(sLine) - 2)), Section, CompareMethod.Text) = 0
                If bInSection Then nSectionEnd = n + 1
            ElseIf bInSection And InStr(sLine, "=") > 0 Then
                If StrComp(Trim(Left(sLine, InStr(sLine, "=") - 1)), KeyName, CompareMethod.Text) = 0 Then Return n
                nSectionEnd = n + 1
            End If
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Tells whether the settings file is there.
    ''' </summary>
    Public Function CheckIni(ByVal FileName As String) As Boolean
        Return System.IO.File.Exists(FileName)
    End Function

    ''' <summary>
    ''' Adds the lines of C:\SpPhone\bin\ &amp; name &amp; ext to the combo; nothing when the file is missing.
    ''' </summary>
    Public Sub LoadComboBox(ByVal Combo As ComboBox, ByVal Name As String, ByVal Ext As String)
        Dim sFile As String = "C:\SpPhone\bin\" & Name & Ext
        If Not CheckIni(sFile) Then Exit Sub
        For Each sLine As String In System.IO.File.ReadAllLines(sFile)
            If sLine <> "" Then Combo.Items.Add(sLine)
        Next
    End Sub
End Module
