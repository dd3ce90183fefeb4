<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class contactsFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListContacts = New System.Windows.Forms.ListBox()
        Me.DialCmd = New System.Windows.Forms.Button()
        Me.EmailCmd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListContacts
        '
        Me.ListContacts.FormattingEnabled = True
        Me.ListContacts.Location = New System.Drawing.Point(12, 12)
        Me.ListContacts.Name = "ListContacts"
        Me.ListContacts.Size = New System.Drawing.Size(260, 212)
        Me.ListContacts.TabIndex = 0
        '
        'DialCmd
        '
        Me.DialCmd.Location = New System.Drawing.Point(116, 232)
        Me.DialCmd.Name = "DialCmd"
        Me.DialCmd.Size = New System.Drawing.Size(75, 23)
        Me.DialCmd.TabIndex = 1
        Me.DialCmd.Text = "Dial"
        Me.DialCmd.UseVisualStyleBackColor = True
        '
        'EmailCmd
        '
        Me.EmailCmd.Location = New System.Drawing.Point(197, 232)
        Me.EmailCmd.Name = "EmailCmd"
        Me.EmailCmd.Size = New System.Drawing.Size(75, 23)
        Me.EmailCmd.TabIndex = 2
        Me.EmailCmd.Text = "Email"
        Me.EmailCmd.UseVisualStyleBackColor = True
        '
        'contactsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 267)
        Me.Controls.Add(Me.EmailCmd)
        Me.Controls.Add(Me.DialCmd)
        Me.Controls.Add(Me.ListContacts)
        Me.Name = "contactsFrm"
        Me.Text = "Contacts"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListContacts As System.Windows.Forms.ListBox
    Friend WithEvents DialCmd As System.Windows.Forms.Button
    Friend WithEvents EmailCmd As System.Windows.Forms.Button
End Class
