<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MonitorLogs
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
        Me.Logs = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Logs
        '
        Me.Logs.BackColor = System.Drawing.Color.Black
        Me.Logs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Logs.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logs.ForeColor = System.Drawing.Color.Lime
        Me.Logs.Location = New System.Drawing.Point(0, 0)
        Me.Logs.Multiline = True
        Me.Logs.Name = "Logs"
        Me.Logs.ReadOnly = True
        Me.Logs.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Logs.Size = New System.Drawing.Size(484, 261)
        Me.Logs.TabIndex = 0
        '
        'MonitorLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 261)
        Me.Controls.Add(Me.Logs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "MonitorLogs"
        Me.Text = "Monitor Logs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Logs As System.Windows.Forms.TextBox
End Class
