Namespace _PrisaFen_Emailer
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFilesImported = New System.Windows.Forms.Label
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.btnQuit = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFilesExported = New System.Windows.Forms.Label
        Me.btnSettings = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtLastChecked = New System.Windows.Forms.Label
        Me.btnManual = New System.Windows.Forms.Button
        Me.btnManualReceive = New System.Windows.Forms.Button
        Me.btnManualSend = New System.Windows.Forms.Button
        Me.btnManualFTP = New System.Windows.Forms.Button
        Me.pop3Timer = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer = New System.Windows.Forms.Timer(Me.components)
        Me.txtLog = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtFilesNotExported = New System.Windows.Forms.Label
        Me.pop3Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.pop3Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.pop3Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.pop3Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.pop3Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.pop3Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.pop3Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.pop3Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.pop3Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer3 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer4 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer5 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer6 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer7 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer8 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer9 = New System.Windows.Forms.Timer(Me.components)
        Me.smtpTimer10 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer4 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer5 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer6 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer7 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer8 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer9 = New System.Windows.Forms.Timer(Me.components)
        Me.ftpTimer10 = New System.Windows.Forms.Timer(Me.components)
        Me.SMSPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.smsTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer2 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer3 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer4 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer5 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer6 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer7 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer8 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer9 = New System.Windows.Forms.Timer(Me.components)
        Me.smsTimer10 = New System.Windows.Forms.Timer(Me.components)
        Me.btnManualSMS = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSMSFilesExported = New System.Windows.Forms.Label
        Me.txtFTPFilesExported = New System.Windows.Forms.Label
        Me.txtSMSFilesImported = New System.Windows.Forms.Label
        Me.txtFTPFilesImported = New System.Windows.Forms.Label
        Me.btnClearLog = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Emails Imported"
        '
        'txtFilesImported
        '
        Me.txtFilesImported.AutoSize = True
        Me.txtFilesImported.Location = New System.Drawing.Point(148, 9)
        Me.txtFilesImported.Name = "txtFilesImported"
        Me.txtFilesImported.Size = New System.Drawing.Size(0, 13)
        Me.txtFilesImported.TabIndex = 1
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "+PrisaFen Email/FTP/SMS File Sender"
        Me.NotifyIcon1.Visible = True
        '
        'btnQuit
        '
        Me.btnQuit.Location = New System.Drawing.Point(754, 160)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(75, 23)
        Me.btnQuit.TabIndex = 3
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Emails Sent"
        '
        'txtFilesExported
        '
        Me.txtFilesExported.AutoSize = True
        Me.txtFilesExported.Location = New System.Drawing.Point(148, 35)
        Me.txtFilesExported.MaximumSize = New System.Drawing.Size(100, 0)
        Me.txtFilesExported.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtFilesExported.Name = "txtFilesExported"
        Me.txtFilesExported.Size = New System.Drawing.Size(100, 13)
        Me.txtFilesExported.TabIndex = 6
        '
        'btnSettings
        '
        Me.btnSettings.Location = New System.Drawing.Point(592, 160)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(75, 23)
        Me.btnSettings.TabIndex = 8
        Me.btnSettings.Text = "Settings"
        Me.btnSettings.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Last Checked"
        '
        'txtLastChecked
        '
        Me.txtLastChecked.AutoSize = True
        Me.txtLastChecked.Location = New System.Drawing.Point(148, 129)
        Me.txtLastChecked.Name = "txtLastChecked"
        Me.txtLastChecked.Size = New System.Drawing.Size(0, 13)
        Me.txtLastChecked.TabIndex = 10
        '
        'btnManual
        '
        Me.btnManual.Location = New System.Drawing.Point(11, 160)
        Me.btnManual.Name = "btnManual"
        Me.btnManual.Size = New System.Drawing.Size(128, 23)
        Me.btnManual.TabIndex = 17
        Me.btnManual.Text = "Manual Send/Receive"
        Me.btnManual.UseVisualStyleBackColor = True
        '
        'btnManualReceive
        '
        Me.btnManualReceive.Location = New System.Drawing.Point(145, 160)
        Me.btnManualReceive.Name = "btnManualReceive"
        Me.btnManualReceive.Size = New System.Drawing.Size(137, 23)
        Me.btnManualReceive.TabIndex = 18
        Me.btnManualReceive.Text = "Manual Email Receive"
        Me.btnManualReceive.UseVisualStyleBackColor = True
        '
        'btnManualSend
        '
        Me.btnManualSend.Location = New System.Drawing.Point(288, 160)
        Me.btnManualSend.Name = "btnManualSend"
        Me.btnManualSend.Size = New System.Drawing.Size(110, 23)
        Me.btnManualSend.TabIndex = 19
        Me.btnManualSend.Text = "Manual Email Send"
        Me.btnManualSend.UseVisualStyleBackColor = True
        '
        'btnManualFTP
        '
        Me.btnManualFTP.Location = New System.Drawing.Point(404, 160)
        Me.btnManualFTP.Name = "btnManualFTP"
        Me.btnManualFTP.Size = New System.Drawing.Size(88, 23)
        Me.btnManualFTP.TabIndex = 20
        Me.btnManualFTP.Text = "Manual FTP"
        Me.btnManualFTP.UseVisualStyleBackColor = True
        '
        'pop3Timer
        '
        Me.pop3Timer.Enabled = True
        '
        'smtpTimer
        '
        Me.smtpTimer.Enabled = True
        '
        'ftpTimer
        '
        Me.ftpTimer.Enabled = True
        '
        'txtLog
        '
        Me.txtLog.Location = New System.Drawing.Point(15, 189)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ReadOnly = True
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(814, 283)
        Me.txtLog.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(311, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Emails Not Sent"
        '
        'txtFilesNotExported
        '
        Me.txtFilesNotExported.AutoSize = True
        Me.txtFilesNotExported.Location = New System.Drawing.Point(475, 35)
        Me.txtFilesNotExported.MaximumSize = New System.Drawing.Size(100, 0)
        Me.txtFilesNotExported.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtFilesNotExported.Name = "txtFilesNotExported"
        Me.txtFilesNotExported.Size = New System.Drawing.Size(100, 13)
        Me.txtFilesNotExported.TabIndex = 23
        '
        'pop3Timer2
        '
        Me.pop3Timer2.Enabled = True
        '
        'pop3Timer3
        '
        Me.pop3Timer3.Enabled = True
        '
        'pop3Timer4
        '
        Me.pop3Timer4.Enabled = True
        '
        'pop3Timer5
        '
        Me.pop3Timer5.Enabled = True
        '
        'pop3Timer6
        '
        Me.pop3Timer6.Enabled = True
        '
        'pop3Timer7
        '
        Me.pop3Timer7.Enabled = True
        '
        'pop3Timer8
        '
        Me.pop3Timer8.Enabled = True
        '
        'pop3Timer9
        '
        Me.pop3Timer9.Enabled = True
        '
        'pop3Timer10
        '
        Me.pop3Timer10.Enabled = True
        '
        'smtpTimer2
        '
        Me.smtpTimer2.Enabled = True
        '
        'smtpTimer3
        '
        Me.smtpTimer3.Enabled = True
        '
        'smtpTimer4
        '
        Me.smtpTimer4.Enabled = True
        '
        'smtpTimer5
        '
        Me.smtpTimer5.Enabled = True
        '
        'smtpTimer6
        '
        Me.smtpTimer6.Enabled = True
        '
        'smtpTimer7
        '
        Me.smtpTimer7.Enabled = True
        '
        'smtpTimer8
        '
        Me.smtpTimer8.Enabled = True
        '
        'smtpTimer9
        '
        Me.smtpTimer9.Enabled = True
        '
        'smtpTimer10
        '
        Me.smtpTimer10.Enabled = True
        '
        'ftpTimer2
        '
        Me.ftpTimer2.Enabled = True
        '
        'ftpTimer3
        '
        Me.ftpTimer3.Enabled = True
        '
        'ftpTimer4
        '
        Me.ftpTimer4.Enabled = True
        '
        'ftpTimer5
        '
        Me.ftpTimer5.Enabled = True
        '
        'ftpTimer6
        '
        Me.ftpTimer6.Enabled = True
        '
        'ftpTimer7
        '
        Me.ftpTimer7.Enabled = True
        '
        'ftpTimer8
        '
        Me.ftpTimer8.Enabled = True
        '
        'ftpTimer9
        '
        Me.ftpTimer9.Enabled = True
        '
        'ftpTimer10
        '
        Me.ftpTimer10.Enabled = True
        '
        'SMSPort1
        '
        Me.SMSPort1.RtsEnable = True
        '
        'smsTimer1
        '
        Me.smsTimer1.Enabled = True
        '
        'smsTimer2
        '
        Me.smsTimer2.Enabled = True
        '
        'smsTimer3
        '
        Me.smsTimer3.Enabled = True
        '
        'smsTimer4
        '
        Me.smsTimer4.Enabled = True
        '
        'smsTimer5
        '
        Me.smsTimer5.Enabled = True
        '
        'smsTimer6
        '
        Me.smsTimer6.Enabled = True
        '
        'smsTimer7
        '
        Me.smsTimer7.Enabled = True
        '
        'smsTimer8
        '
        Me.smsTimer8.Enabled = True
        '
        'smsTimer9
        '
        Me.smsTimer9.Enabled = True
        '
        'smsTimer10
        '
        Me.smsTimer10.Enabled = True
        '
        'btnManualSMS
        '
        Me.btnManualSMS.Location = New System.Drawing.Point(498, 160)
        Me.btnManualSMS.Name = "btnManualSMS"
        Me.btnManualSMS.Size = New System.Drawing.Size(88, 23)
        Me.btnManualSMS.TabIndex = 26
        Me.btnManualSMS.Text = "Manual SMS"
        Me.btnManualSMS.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "FTP Files Sent"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(311, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "FTP Files Received"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(311, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "SMS Messages Received"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "SMS Messages Sent"
        '
        'txtSMSFilesExported
        '
        Me.txtSMSFilesExported.AutoSize = True
        Me.txtSMSFilesExported.Location = New System.Drawing.Point(148, 91)
        Me.txtSMSFilesExported.MaximumSize = New System.Drawing.Size(100, 0)
        Me.txtSMSFilesExported.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtSMSFilesExported.Name = "txtSMSFilesExported"
        Me.txtSMSFilesExported.Size = New System.Drawing.Size(100, 13)
        Me.txtSMSFilesExported.TabIndex = 32
        '
        'txtFTPFilesExported
        '
        Me.txtFTPFilesExported.AutoSize = True
        Me.txtFTPFilesExported.Location = New System.Drawing.Point(148, 65)
        Me.txtFTPFilesExported.Name = "txtFTPFilesExported"
        Me.txtFTPFilesExported.Size = New System.Drawing.Size(0, 13)
        Me.txtFTPFilesExported.TabIndex = 31
        '
        'txtSMSFilesImported
        '
        Me.txtSMSFilesImported.AutoSize = True
        Me.txtSMSFilesImported.Location = New System.Drawing.Point(475, 91)
        Me.txtSMSFilesImported.MaximumSize = New System.Drawing.Size(100, 0)
        Me.txtSMSFilesImported.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtSMSFilesImported.Name = "txtSMSFilesImported"
        Me.txtSMSFilesImported.Size = New System.Drawing.Size(100, 13)
        Me.txtSMSFilesImported.TabIndex = 34
        '
        'txtFTPFilesImported
        '
        Me.txtFTPFilesImported.AutoSize = True
        Me.txtFTPFilesImported.Location = New System.Drawing.Point(475, 65)
        Me.txtFTPFilesImported.Name = "txtFTPFilesImported"
        Me.txtFTPFilesImported.Size = New System.Drawing.Size(0, 13)
        Me.txtFTPFilesImported.TabIndex = 33
        '
        'btnClearLog
        '
        Me.btnClearLog.Location = New System.Drawing.Point(673, 160)
        Me.btnClearLog.Name = "btnClearLog"
        Me.btnClearLog.Size = New System.Drawing.Size(75, 23)
        Me.btnClearLog.TabIndex = 35
        Me.btnClearLog.Text = "Clear Log"
        Me.btnClearLog.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(871, 484)
        Me.Controls.Add(Me.btnClearLog)
        Me.Controls.Add(Me.txtSMSFilesImported)
        Me.Controls.Add(Me.txtFTPFilesImported)
        Me.Controls.Add(Me.txtSMSFilesExported)
        Me.Controls.Add(Me.txtFTPFilesExported)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnManualSMS)
        Me.Controls.Add(Me.txtFilesNotExported)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.btnManualFTP)
        Me.Controls.Add(Me.btnManualSend)
        Me.Controls.Add(Me.btnManualReceive)
        Me.Controls.Add(Me.btnManual)
        Me.Controls.Add(Me.txtLastChecked)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSettings)
        Me.Controls.Add(Me.txtFilesExported)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.txtFilesImported)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(887, 520)
        Me.MinimumSize = New System.Drawing.Size(887, 520)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "+PrisaFen Email/FTP/SMS File Sender"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFilesImported As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFilesExported As System.Windows.Forms.Label
    Friend WithEvents btnSettings As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLastChecked As System.Windows.Forms.Label
    Friend WithEvents btnManual As System.Windows.Forms.Button
    Friend WithEvents btnManualReceive As System.Windows.Forms.Button
    Friend WithEvents btnManualSend As System.Windows.Forms.Button
    Friend WithEvents btnManualFTP As System.Windows.Forms.Button
    Friend WithEvents pop3Timer As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer As System.Windows.Forms.Timer
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFilesNotExported As System.Windows.Forms.Label
    Friend WithEvents pop3Timer2 As System.Windows.Forms.Timer

End Class
End Namespace
