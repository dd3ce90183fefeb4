<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cidForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cidNameTxT = New System.Windows.Forms.TextBox()
        Me.OKCmd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Caller ID display name:"
        '
        'cidNameTxT
        '
        Me.cidNameTxT.Location = New System.Drawing.Point(12, 35)
        Me.cidNameTxT.Name = "cidNameTxT"
        Me.cidNameTxT.Size = New System.Drawing.Size(200, 20)
        Me.cidNameTxT.TabIndex = 1
        '
        'OKCmd
        '
        Me.OKCmd.Location = New System.Drawing.Point(137, 65)
        Me.OKCmd.Name = "OKCmd"
        Me.OKCmd.Size = New System.Drawing.Size(75, 23)
        Me.OKCmd.TabIndex = 2
        Me.OKCmd.Text = "OK"
        Me.OKCmd.UseVisualStyleBackColor = True
        '
        'cidForm
        '
        Me.AcceptButton = Me.OKCmd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 100)
        Me.Controls.Add(Me.OKCmd)
        Me.Controls.Add(Me.cidNameTxT)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "cidForm"
        Me.Text = "Caller ID"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents cidNameTxT As System.Windows.Forms.TextBox
    Friend WithEvents OKCmd As System.Windows.Forms.Button
End Class
