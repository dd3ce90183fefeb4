''' <summary>
''' The contacts of phonebook1.csv, the file and columns that the CID button reads (column 10 the
''' number, column 12 the name). A chosen contact is dialed through MainForm.
''' </summary>
Public Class contactsFrm
    ''' <summary>
    ''' Holds the numbers in the same order as the items added to ListContacts, so the selected
    ''' index of the list also picks that contact's number.
    ''' </summary>
    Private numbers As New List(Of String)

    Private Sub contactsFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Not My.Computer.FileSystem.FileExists("C:\SpPhone\phonebooks\phonebook1.csv") Then Exit Sub
        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser("C:\SpPhone\phonebooks\phonebook1.csv")
            parser.SetDelimiters(",")
            While Not parser.EndOfData
                Try
                    Dim fields() As String = parser.ReadFields()
                    ' A row with fewer than 12 fields is skipped, which keeps fields(11) in range;
                    ' a malformed line is dropped by the empty Catch and reading goes on with the
                    ' next line.
                    If fields.Length >= 12 Then
                        ListContacts.Items.Add(fields(11) & " - " & fields(9))
                        numbers.Add(fields(9))
                    End If
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                End Try
            End While
        End Using
    End Sub

    Private Sub DialCmd_Click(sender As System.Object, e As System.EventArgs) Handles DialCmd.Click, ListContacts.DoubleClick
        ' SelectedIndex is -1 when nothing is selected, for example after a double-click on an
        ' empty part of the list.
        If ListContacts.SelectedIndex = -1 Then Exit Sub
        MainForm.EditPhoneNo.Text = numbers(ListContacts.SelectedIndex)
        ' PerformClick runs MainForm's BtnDial handler as if the user had clicked it.
        MainForm.BtnDial.PerformClick()
    End Sub

    Private Sub EmailCmd_Click(sender As System.Object, e As System.EventArgs) Handles EmailCmd.Click
        SendEmailfrm.Show()
    End Sub
End Class
