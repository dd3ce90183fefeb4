<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sipFrm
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
        Me.sipInfoLab = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'sipInfoLab
        '
        Me.sipInfoLab.Location = New System.Drawing.Point(12, 12)
        Me.sipInfoLab.Name = "sipInfoLab"
        Me.sipInfoLab.Size = New System.Drawing.Size(260, 90)
        Me.sipInfoLab.TabIndex = 0
        '
        'sipFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 114)
        Me.Controls.Add(Me.sipInfoLab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "sipFrm"
        Me.Text = "SIP Account"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sipInfoLab As System.Windows.Forms.Label
End Class
