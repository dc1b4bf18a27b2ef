<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen_Startup
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.L_Version = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'L_Version
        '
        Me.L_Version.AutoSize = True
        Me.L_Version.BackColor = System.Drawing.Color.Transparent
        Me.L_Version.Location = New System.Drawing.Point(12, 220)
        Me.L_Version.Name = "L_Version"
        Me.L_Version.TabIndex = 0
        Me.L_Version.Text = "Version " & Global.ReportTool.Form1.version
        '
        'SplashScreen_Startup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.ReportTool.My.Resources.Resources.Splash_6x_final1
        Me.ClientSize = New System.Drawing.Size(400, 250)
        Me.ControlBox = False
        Me.Controls.Add(Me.L_Version)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreen_Startup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents L_Version As System.Windows.Forms.Label
End Class
