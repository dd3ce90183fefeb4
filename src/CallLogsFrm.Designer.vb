<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CallLogsFrm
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
        Me.ListCallLog = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'ListCallLog
        '
        Me.ListCallLog.Columns.Add("Number", 90)
        Me.ListCallLog.Columns.Add("Seconds", 55)
        Me.ListCallLog.Columns.Add("Name", 110)
        Me.ListCallLog.Columns.Add("Date", 65)
        Me.ListCallLog.Columns.Add("Time", 65)
        Me.ListCallLog.Columns.Add("Type", 40)
        Me.ListCallLog.Columns.Add("Line", 35)
        Me.ListCallLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListCallLog.FullRowSelect = True
        Me.ListCallLog.Name = "ListCallLog"
        Me.ListCallLog.TabIndex = 0
        Me.ListCallLog.View = System.Windows.Forms.View.Details
        '
        'CallLogsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 300)
        Me.Controls.Add(Me.ListCallLog)
        Me.Name = "CallLogsFrm"
        Me.Text = "Call Logs"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListCallLog As System.Windows.Forms.ListView
End Class
