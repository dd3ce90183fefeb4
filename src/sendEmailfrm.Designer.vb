<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendEmailfrm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendEmailfrm))
        Me.SmtpTxT = New System.Windows.Forms.TextBox()
        Me.txtPwd = New System.Windows.Forms.TextBox()
        Me.txtBody = New System.Windows.Forms.TextBox()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.SendEmailNow = New System.Windows.Forms.Button()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.emailsettings = New System.Windows.Forms.Panel()
        Me.passwordlb = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.UserNameTxT = New System.Windows.Forms.TextBox()
        Me.SSlCombo = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.portTxT = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SmSCmd = New System.Windows.Forms.Button()
        Me.serviceTxT = New System.Windows.Forms.TextBox()
        Me.smsTxT = New System.Windows.Forms.TextBox()
        Me.SmsTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FromLogTxT = New System.Windows.Forms.TextBox()
        Me.SubjectTxT = New System.Windows.Forms.TextBox()
        Me.subPan = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.HideSubPan = New System.Windows.Forms.Button()
        Me.SubjectCmd = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditSubjectDropdownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtSubject = New System.Windows.Forms.ComboBox()
        Me.EmailPanel = New System.Windows.Forms.Panel()
        Me.msgNumTxT = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.E6 = New System.Windows.Forms.Button()
        Me.E1 = New System.Windows.Forms.Button()
        Me.E2 = New System.Windows.Forms.Button()
        Me.E3 = New System.Windows.Forms.Button()
        Me.E5 = New System.Windows.Forms.Button()
        Me.E4 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SaveMgsCmd = New System.Windows.Forms.Button()
        Me.EbodyTxT = New System.Windows.Forms.TextBox()
        Me.emCmd = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.emailsettings.SuspendLayout()
        Me.subPan.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.EmailPanel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SmtpTxT
        '
        Me.SmtpTxT.AcceptsReturn = True
        Me.SmtpTxT.BackColor = System.Drawing.SystemColors.Window
        Me.SmtpTxT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SmtpTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmtpTxT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SmtpTxT.Location = New System.Drawing.Point(19, 221)
        Me.SmtpTxT.MaxLength = 0
        Me.SmtpTxT.Name = "SmtpTxT"
        Me.SmtpTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SmtpTxT.Size = New System.Drawing.Size(229, 20)
        Me.SmtpTxT.TabIndex = 2
        '
        'txtPwd
        '
        Me.txtPwd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPwd.Location = New System.Drawing.Point(19, 260)
        Me.txtPwd.Name = "txtPwd"
        Me.txtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPwd.Size = New System.Drawing.Size(194, 20)
        Me.txtPwd.TabIndex = 3
        '
        'txtBody
        '
        Me.txtBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBody.Location = New System.Drawing.Point(15, 133)
        Me.txtBody.Multiline = True
        Me.txtBody.Name = "txtBody"
        Me.txtBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody.Size = New System.Drawing.Size(391, 252)
        Me.txtBody.TabIndex = 125
        '
        'txtFrom
        '
        Me.txtFrom.Location = New System.Drawing.Point(19, 182)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(229, 20)
        Me.txtFrom.TabIndex = 1
        '
        'SendEmailNow
        '
        Me.SendEmailNow.FlatAppearance.BorderSize = 0
        Me.SendEmailNow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SendEmailNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendEmailNow.ForeColor = System.Drawing.Color.White
        Me.SendEmailNow.Image = CType(resources.GetObject("SendEmailNow.Image"), System.Drawing.Image)
        Me.SendEmailNow.Location = New System.Drawing.Point(21, 391)
        Me.SendEmailNow.Name = "SendEmailNow"
        Me.SendEmailNow.Size = New System.Drawing.Size(95, 33)
        Me.SendEmailNow.TabIndex = 131
        Me.SendEmailNow.Text = "Send"
        Me.SendEmailNow.UseVisualStyleBackColor = True
        '
        'txtTo
        '
        Me.txtTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTo.Location = New System.Drawing.Point(12, 45)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(273, 21)
        Me.txtTo.TabIndex = 133
        '
        'emailsettings
        '
        Me.emailsettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.emailsettings.Controls.Add(Me.passwordlb)
        Me.emailsettings.Controls.Add(Me.Label12)
        Me.emailsettings.Controls.Add(Me.Label11)
        Me.emailsettings.Controls.Add(Me.Label10)
        Me.emailsettings.Controls.Add(Me.UserNameTxT)
        Me.emailsettings.Controls.Add(Me.SSlCombo)
        Me.emailsettings.Controls.Add(Me.Label9)
        Me.emailsettings.Controls.Add(Me.Button4)
        Me.emailsettings.Controls.Add(Me.Label8)
        Me.emailsettings.Controls.Add(Me.Button2)
        Me.emailsettings.Controls.Add(Me.portTxT)
        Me.emailsettings.Controls.Add(Me.Label7)
        Me.emailsettings.Controls.Add(Me.Label6)
        Me.emailsettings.Controls.Add(Me.Label5)
        Me.emailsettings.Controls.Add(Me.Label4)
        Me.emailsettings.Controls.Add(Me.SmtpTxT)
        Me.emailsettings.Controls.Add(Me.txtFrom)
        Me.emailsettings.Controls.Add(Me.txtPwd)
        Me.emailsettings.Location = New System.Drawing.Point(513, 27)
        Me.emailsettings.Name = "emailsettings"
        Me.emailsettings.Size = New System.Drawing.Size(400, 409)
        Me.emailsettings.TabIndex = 134
        '
        'passwordlb
        '
        Me.passwordlb.Image = CType(resources.GetObject("passwordlb.Image"), System.Drawing.Image)
        Me.passwordlb.Location = New System.Drawing.Point(220, 255)
        Me.passwordlb.Name = "passwordlb"
        Me.passwordlb.Size = New System.Drawing.Size(28, 28)
        Me.passwordlb.TabIndex = 148
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(30, 341)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(314, 16)
        Me.Label12.TabIndex = 147
        Me.Label12.Text = "Access Google Less secure app access click here."
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(50, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(165, 16)
        Me.Label11.TabIndex = 146
        Me.Label11.Text = "Your email SMTP settings."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 145
        Me.Label10.Text = "User Name:"
        '
        'UserNameTxT
        '
        Me.UserNameTxT.Location = New System.Drawing.Point(19, 143)
        Me.UserNameTxT.Name = "UserNameTxT"
        Me.UserNameTxT.Size = New System.Drawing.Size(229, 20)
        Me.UserNameTxT.TabIndex = 0
        '
        'SSlCombo
        '
        Me.SSlCombo.FormattingEnabled = True
        Me.SSlCombo.Items.AddRange(New Object() {"False", "True"})
        Me.SSlCombo.Location = New System.Drawing.Point(164, 302)
        Me.SSlCombo.Name = "SSlCombo"
        Me.SSlCombo.Size = New System.Drawing.Size(60, 21)
        Me.SSlCombo.TabIndex = 5
        Me.SSlCombo.Text = "False"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(161, 287)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 143
        Me.Label9.Text = "Use SSL:"
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.Location = New System.Drawing.Point(3, 363)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 33)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Hide"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(253, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 110)
        Me.Label8.TabIndex = 141
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(296, 363)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 33)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'portTxT
        '
        Me.portTxT.AcceptsReturn = True
        Me.portTxT.BackColor = System.Drawing.SystemColors.Window
        Me.portTxT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.portTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.portTxT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.portTxT.Location = New System.Drawing.Point(19, 303)
        Me.portTxT.MaxLength = 0
        Me.portTxT.Name = "portTxT"
        Me.portTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.portTxT.Size = New System.Drawing.Size(38, 20)
        Me.portTxT.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 287)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 139
        Me.Label7.Text = "Port:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 244)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "Password:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 205)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "SMTP Information:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 136
        Me.Label4.Text = "From Address:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 15)
        Me.Label1.TabIndex = 135
        Me.Label1.Text = "Send To:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 15)
        Me.Label2.TabIndex = 136
        Me.Label2.Text = "Subject:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 137
        Me.Label3.Text = "Message:"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(206, 391)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 33)
        Me.Button1.TabIndex = 138
        Me.Button1.Text = "Email Settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(297, 391)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 33)
        Me.Button3.TabIndex = 140
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'SmSCmd
        '
        Me.SmSCmd.Location = New System.Drawing.Point(673, 649)
        Me.SmSCmd.Name = "SmSCmd"
        Me.SmSCmd.Size = New System.Drawing.Size(69, 22)
        Me.SmSCmd.TabIndex = 142
        Me.SmSCmd.Text = "smsCmd"
        Me.SmSCmd.UseVisualStyleBackColor = True
        '
        'serviceTxT
        '
        Me.serviceTxT.Location = New System.Drawing.Point(606, 623)
        Me.serviceTxT.Name = "serviceTxT"
        Me.serviceTxT.Size = New System.Drawing.Size(232, 20)
        Me.serviceTxT.TabIndex = 143
        '
        'smsTxT
        '
        Me.smsTxT.Location = New System.Drawing.Point(606, 651)
        Me.smsTxT.Name = "smsTxT"
        Me.smsTxT.Size = New System.Drawing.Size(52, 20)
        Me.smsTxT.TabIndex = 144
        '
        'SmsTimer
        '
        Me.SmsTimer.Interval = 500
        '
        'FromLogTxT
        '
        Me.FromLogTxT.Location = New System.Drawing.Point(766, 649)
        Me.FromLogTxT.Name = "FromLogTxT"
        Me.FromLogTxT.Size = New System.Drawing.Size(43, 20)
        Me.FromLogTxT.TabIndex = 145
        '
        'SubjectTxT
        '
        Me.SubjectTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubjectTxT.Location = New System.Drawing.Point(14, 16)
        Me.SubjectTxT.Multiline = True
        Me.SubjectTxT.Name = "SubjectTxT"
        Me.SubjectTxT.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SubjectTxT.Size = New System.Drawing.Size(361, 270)
        Me.SubjectTxT.TabIndex = 146
        '
        'subPan
        '
        Me.subPan.BackColor = System.Drawing.Color.White
        Me.subPan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.subPan.Controls.Add(Me.Label13)
        Me.subPan.Controls.Add(Me.HideSubPan)
        Me.subPan.Controls.Add(Me.SubjectCmd)
        Me.subPan.Controls.Add(Me.SubjectTxT)
        Me.subPan.Location = New System.Drawing.Point(940, 81)
        Me.subPan.Name = "subPan"
        Me.subPan.Size = New System.Drawing.Size(394, 343)
        Me.subPan.TabIndex = 148
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(141, 300)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 15)
        Me.Label13.TabIndex = 162
        Me.Label13.Text = "Email Subject :"
        '
        'HideSubPan
        '
        Me.HideSubPan.FlatAppearance.BorderSize = 0
        Me.HideSubPan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideSubPan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideSubPan.ForeColor = System.Drawing.Color.White
        Me.HideSubPan.Image = CType(resources.GetObject("HideSubPan.Image"), System.Drawing.Image)
        Me.HideSubPan.Location = New System.Drawing.Point(14, 292)
        Me.HideSubPan.Name = "HideSubPan"
        Me.HideSubPan.Size = New System.Drawing.Size(95, 33)
        Me.HideSubPan.TabIndex = 148
        Me.HideSubPan.Text = "Hide"
        Me.HideSubPan.UseVisualStyleBackColor = True
        '
        'SubjectCmd
        '
        Me.SubjectCmd.FlatAppearance.BorderSize = 0
        Me.SubjectCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubjectCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubjectCmd.ForeColor = System.Drawing.Color.White
        Me.SubjectCmd.Image = CType(resources.GetObject("SubjectCmd.Image"), System.Drawing.Image)
        Me.SubjectCmd.Location = New System.Drawing.Point(280, 292)
        Me.SubjectCmd.Name = "SubjectCmd"
        Me.SubjectCmd.Size = New System.Drawing.Size(95, 33)
        Me.SubjectCmd.TabIndex = 147
        Me.SubjectCmd.Text = "Save"
        Me.SubjectCmd.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditSubjectDropdownToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(418, 24)
        Me.MenuStrip1.TabIndex = 149
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditSubjectDropdownToolStripMenuItem
        '
        Me.EditSubjectDropdownToolStripMenuItem.Name = "EditSubjectDropdownToolStripMenuItem"
        Me.EditSubjectDropdownToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.EditSubjectDropdownToolStripMenuItem.Text = "Edit Subject"
        '
        'txtSubject
        '
        Me.txtSubject.FormattingEnabled = True
        Me.txtSubject.Location = New System.Drawing.Point(12, 87)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(381, 21)
        Me.txtSubject.TabIndex = 150
        '
        'EmailPanel
        '
        Me.EmailPanel.BackColor = System.Drawing.Color.White
        Me.EmailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailPanel.Controls.Add(Me.msgNumTxT)
        Me.EmailPanel.Controls.Add(Me.Panel3)
        Me.EmailPanel.Controls.Add(Me.Label15)
        Me.EmailPanel.Controls.Add(Me.Button5)
        Me.EmailPanel.Controls.Add(Me.SaveMgsCmd)
        Me.EmailPanel.Controls.Add(Me.EbodyTxT)
        Me.EmailPanel.Location = New System.Drawing.Point(12, 519)
        Me.EmailPanel.Name = "EmailPanel"
        Me.EmailPanel.Size = New System.Drawing.Size(401, 319)
        Me.EmailPanel.TabIndex = 162
        '
        'msgNumTxT
        '
        Me.msgNumTxT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgNumTxT.Location = New System.Drawing.Point(231, 288)
        Me.msgNumTxT.Name = "msgNumTxT"
        Me.msgNumTxT.Size = New System.Drawing.Size(17, 13)
        Me.msgNumTxT.TabIndex = 164
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.E6)
        Me.Panel3.Controls.Add(Me.E1)
        Me.Panel3.Controls.Add(Me.E2)
        Me.Panel3.Controls.Add(Me.E3)
        Me.Panel3.Controls.Add(Me.E5)
        Me.Panel3.Controls.Add(Me.E4)
        Me.Panel3.Location = New System.Drawing.Point(13, 202)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(371, 43)
        Me.Panel3.TabIndex = 163
        '
        'E6
        '
        Me.E6.FlatAppearance.BorderSize = 0
        Me.E6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.E6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E6.ForeColor = System.Drawing.Color.Black
        Me.E6.Image = CType(resources.GetObject("E6.Image"), System.Drawing.Image)
        Me.E6.Location = New System.Drawing.Point(303, 3)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(64, 33)
        Me.E6.TabIndex = 156
        Me.E6.Text = "Email - 6"
        Me.E6.UseVisualStyleBackColor = True
        '
        'E1
        '
        Me.E1.FlatAppearance.BorderSize = 0
        Me.E1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.E1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1.ForeColor = System.Drawing.Color.Black
        Me.E1.Image = CType(resources.GetObject("E1.Image"), System.Drawing.Image)
        Me.E1.Location = New System.Drawing.Point(2, 3)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(64, 33)
        Me.E1.TabIndex = 151
        Me.E1.Text = "Email - 1"
        Me.E1.UseVisualStyleBackColor = True
        '
        'E2
        '
        Me.E2.FlatAppearance.BorderSize = 0
        Me.E2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.E2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.ForeColor = System.Drawing.Color.Black
        Me.E2.Image = CType(resources.GetObject("E2.Image"), System.Drawing.Image)
        Me.E2.Location = New System.Drawing.Point(60, 3)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(64, 33)
        Me.E2.TabIndex = 152
        Me.E2.Text = "Email - 2"
        Me.E2.UseVisualStyleBackColor = True
        '
        'E3
        '
        Me.E3.FlatAppearance.BorderSize = 0
        Me.E3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.E3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E3.ForeColor = System.Drawing.Color.Black
        Me.E3.Image = CType(resources.GetObject("E3.Image"), System.Drawing.Image)
        Me.E3.Location = New System.Drawing.Point(120, 3)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(64, 33)
        Me.E3.TabIndex = 153
        Me.E3.Text = "Email - 3"
        Me.E3.UseVisualStyleBackColor = True
        '
        'E5
        '
        Me.E5.FlatAppearance.BorderSize = 0
        Me.E5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.E5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E5.ForeColor = System.Drawing.Color.Black
        Me.E5.Image = CType(resources.GetObject("E5.Image"), System.Drawing.Image)
        Me.E5.Location = New System.Drawing.Point(243, 3)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(64, 33)
        Me.E5.TabIndex = 155
        Me.E5.Text = "Email - 5"
        Me.E5.UseVisualStyleBackColor = True
        '
        'E4
        '
        Me.E4.FlatAppearance.BorderSize = 0
        Me.E4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.E4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E4.ForeColor = System.Drawing.Color.Black
        Me.E4.Image = CType(resources.GetObject("E4.Image"), System.Drawing.Image)
        Me.E4.Location = New System.Drawing.Point(181, 3)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(64, 33)
        Me.E4.TabIndex = 154
        Me.E4.Text = "Email - 4"
        Me.E4.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(126, 286)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(99, 15)
        Me.Label15.TabIndex = 162
        Me.Label15.Text = "Email Message :"
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(11, 278)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 33)
        Me.Button5.TabIndex = 148
        Me.Button5.Text = "Hide"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'SaveMgsCmd
        '
        Me.SaveMgsCmd.FlatAppearance.BorderSize = 0
        Me.SaveMgsCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveMgsCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveMgsCmd.ForeColor = System.Drawing.Color.White
        Me.SaveMgsCmd.Image = CType(resources.GetObject("SaveMgsCmd.Image"), System.Drawing.Image)
        Me.SaveMgsCmd.Location = New System.Drawing.Point(285, 278)
        Me.SaveMgsCmd.Name = "SaveMgsCmd"
        Me.SaveMgsCmd.Size = New System.Drawing.Size(95, 33)
        Me.SaveMgsCmd.TabIndex = 147
        Me.SaveMgsCmd.Text = "Save"
        Me.SaveMgsCmd.UseVisualStyleBackColor = True
        '
        'EbodyTxT
        '
        Me.EbodyTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EbodyTxT.Location = New System.Drawing.Point(13, 11)
        Me.EbodyTxT.Multiline = True
        Me.EbodyTxT.Name = "EbodyTxT"
        Me.EbodyTxT.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EbodyTxT.Size = New System.Drawing.Size(370, 185)
        Me.EbodyTxT.TabIndex = 146
        '
        'emCmd
        '
        Me.emCmd.FlatAppearance.BorderSize = 0
        Me.emCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.emCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emCmd.ForeColor = System.Drawing.Color.White
        Me.emCmd.Image = CType(resources.GetObject("emCmd.Image"), System.Drawing.Image)
        Me.emCmd.Location = New System.Drawing.Point(113, 391)
        Me.emCmd.Name = "emCmd"
        Me.emCmd.Size = New System.Drawing.Size(95, 33)
        Me.emCmd.TabIndex = 163
        Me.emCmd.Text = "Canned Msgs."
        Me.emCmd.UseVisualStyleBackColor = True
        '
        'SendEmailfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 462)
        Me.Controls.Add(Me.EmailPanel)
        Me.Controls.Add(Me.emailsettings)
        Me.Controls.Add(Me.subPan)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.FromLogTxT)
        Me.Controls.Add(Me.smsTxT)
        Me.Controls.Add(Me.serviceTxT)
        Me.Controls.Add(Me.SmSCmd)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SendEmailNow)
        Me.Controls.Add(Me.txtTo)
        Me.Controls.Add(Me.txtBody)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.emCmd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "SendEmailfrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Send an Email"
        Me.TopMost = True
        Me.emailsettings.ResumeLayout(False)
        Me.emailsettings.PerformLayout()
        Me.subPan.ResumeLayout(False)
        Me.subPan.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.EmailPanel.ResumeLayout(False)
        Me.EmailPanel.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents SmtpTxT As System.Windows.Forms.TextBox
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents txtBody As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents SendEmailNow As System.Windows.Forms.Button
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents emailsettings As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents portTxT As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SSlCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SmSCmd As System.Windows.Forms.Button
    Friend WithEvents serviceTxT As System.Windows.Forms.TextBox
    Friend WithEvents smsTxT As System.Windows.Forms.TextBox
    Friend WithEvents SmsTimer As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents UserNameTxT As System.Windows.Forms.TextBox
    Friend WithEvents FromLogTxT As System.Windows.Forms.TextBox
    Friend WithEvents SubjectTxT As System.Windows.Forms.TextBox
    Friend WithEvents subPan As System.Windows.Forms.Panel
    Friend WithEvents HideSubPan As System.Windows.Forms.Button
    Friend WithEvents SubjectCmd As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSubjectDropdownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtSubject As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EmailPanel As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SaveMgsCmd As System.Windows.Forms.Button
    Friend WithEvents EbodyTxT As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents E6 As System.Windows.Forms.Button
    Friend WithEvents E1 As System.Windows.Forms.Button
    Friend WithEvents E2 As System.Windows.Forms.Button
    Friend WithEvents E3 As System.Windows.Forms.Button
    Friend WithEvents E5 As System.Windows.Forms.Button
    Friend WithEvents E4 As System.Windows.Forms.Button
    Friend WithEvents msgNumTxT As System.Windows.Forms.TextBox
    Friend WithEvents emCmd As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents passwordlb As System.Windows.Forms.Label
End Class
