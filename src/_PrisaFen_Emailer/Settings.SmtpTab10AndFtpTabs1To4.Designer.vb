Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSmtpTab10AndFtpTabs1To4()
        '
        'TabPage20
        '
        Me.TabPage20.Size = New System.Drawing.Size(627, 359)
        Me.TabPage20.TabIndex = 9
        Me.TabPage20.Text = "SMTP (10)"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile10
        '
        Me.chckSMTPDeleteFile10.AutoSize = True
        Me.chckSMTPDeleteFile10.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile10.Name = "chckSMTPDeleteFile10"
        Me.chckSMTPDeleteFile10.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile10.TabIndex = 11
        Me.chckSMTPDeleteFile10.UseVisualStyleBackColor = True
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Location = New System.Drawing.Point(46, 281)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(174, 13)
        Me.Label225.TabIndex = 102
        Me.Label225.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails10
        '
        Me.chckSMTPSaveEmails10.AutoSize = True
        Me.chckSMTPSaveEmails10.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails10.Name = "chckSMTPSaveEmails10"
        Me.chckSMTPSaveEmails10.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails10.TabIndex = 10
        Me.chckSMTPSaveEmails10.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled10
        '
        Me.chckSMTPEnabled10.AutoSize = True
        Me.chckSMTPEnabled10.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled10.Name = "chckSMTPEnabled10"
        Me.chckSMTPEnabled10.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled10.TabIndex = 0
        Me.chckSMTPEnabled10.UseVisualStyleBackColor = True
        '
        'btnFBDError10
        '
        Me.btnFBDError10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError10.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError10.Name = "btnFBDError10"
        Me.btnFBDError10.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError10.TabIndex = 8
        Me.btnFBDError10.Text = ".."
        Me.btnFBDError10.UseVisualStyleBackColor = True
        '
        'txtSMTPError10
        '
        Me.txtSMTPError10.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError10.Name = "txtSMTPError10"
        Me.txtSMTPError10.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError10.TabIndex = 7
        '
        'txtSMTPSeconds10
        '
        Me.txtSMTPSeconds10.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds10.Name = "txtSMTPSeconds10"
        Me.txtSMTPSeconds10.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds10.TabIndex = 9
        '
        'txtSMTPPort10
        '
        Me.txtSMTPPort10.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort10.Name = "txtSMTPPort10"
        Me.txtSMTPPort10.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort10.TabIndex = 4
        '
        'txtSMTPServer10
        '
        Me.txtSMTPServer10.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer10.Name = "txtSMTPServer10"
        Me.txtSMTPServer10.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer10.TabIndex = 3
        '
        'txtSMTPPassword10
        '
        Me.txtSMTPPassword10.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword10.Name = "txtSMTPPassword10"
        Me.txtSMTPPassword10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword10.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword10.TabIndex = 2
        '
        'txtSMTPUsername10
        '
        Me.txtSMTPUsername10.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername10.Name = "txtSMTPUsername10"
        Me.txtSMTPUsername10.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername10.TabIndex = 1
        '
        'btnFBDOutgoing10
        '
        Me.btnFBDOutgoing10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing10.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing10.Name = "btnFBDOutgoing10"
        Me.btnFBDOutgoing10.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing10.TabIndex = 6
        Me.btnFBDOutgoing10.Text = ".."
        Me.btnFBDOutgoing10.UseVisualStyleBackColor = True
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(46, 252)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(142, 13)
        Me.Label226.TabIndex = 91
        Me.Label226.Text = "Save emails into date folders"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(46, 224)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(164, 13)
        Me.Label227.TabIndex = 90
        Me.Label227.Text = "Connect to server time (Seconds)"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Location = New System.Drawing.Point(46, 196)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(74, 13)
        Me.Label228.TabIndex = 89
        Me.Label228.Text = "Error Directory"
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Location = New System.Drawing.Point(46, 168)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(95, 13)
        Me.Label229.TabIndex = 88
        Me.Label229.Text = "Outgoing Directory"
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(46, 140)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(26, 13)
        Me.Label230.TabIndex = 87
        Me.Label230.Text = "Port"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(46, 112)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(38, 13)
        Me.Label231.TabIndex = 86
        Me.Label231.Text = "Server"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(46, 84)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(53, 13)
        Me.Label232.TabIndex = 85
        Me.Label232.Text = "Password"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(46, 56)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(55, 13)
        Me.Label233.TabIndex = 84
        Me.Label233.Text = "Username"
        '
        'txtSMTPOutgoing10
        '
        Me.txtSMTPOutgoing10.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing10.Name = "txtSMTPOutgoing10"
        Me.txtSMTPOutgoing10.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing10.TabIndex = 5
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(46, 28)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(79, 13)
        Me.Label234.TabIndex = 82
        Me.Label234.Text = "SMTP Enabled"
        '
        'tabftp
        '
        Me.tabftp.Controls.Add(Me.TabControl4)
        Me.tabftp.Location = New System.Drawing.Point(4, 22)
        Me.tabftp.Name = "tabftp"
        Me.tabftp.Size = New System.Drawing.Size(647, 427)
        Me.tabftp.TabIndex = 2
        Me.tabftp.Text = "FTP"
        Me.tabftp.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage21)
        Me.TabControl4.Controls.Add(Me.TabPage22)
        Me.TabControl4.Controls.Add(Me.TabPage23)
        Me.TabControl4.Controls.Add(Me.TabPage24)
        Me.TabControl4.Controls.Add(Me.TabPage25)
        Me.TabControl4.Controls.Add(Me.TabPage26)
        Me.TabControl4.Controls.Add(Me.TabPage27)
        Me.TabControl4.Controls.Add(Me.TabPage28)
        Me.TabControl4.Controls.Add(Me.TabPage29)
        Me.TabControl4.Controls.Add(Me.TabPage30)
        Me.TabControl4.Location = New System.Drawing.Point(6, 6)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(635, 416)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.chckFTPBinary)
        Me.TabPage21.Controls.Add(Me.Label502)
        Me.TabPage21.Controls.Add(Me.chckFTPReceiveEnabled)
        Me.TabPage21.Controls.Add(Me.Label34)
        Me.TabPage21.Controls.Add(Me.txtFTPServerUpload)
        Me.TabPage21.Controls.Add(Me.txtFTPServerDownload)
        Me.TabPage21.Controls.Add(Me.Label33)
        Me.TabPage21.Controls.Add(Me.Label32)
        Me.TabPage21.Controls.Add(Me.chckFTPDeleteIncoming)
        Me.TabPage21.Controls.Add(Me.Label31)
        Me.TabPage21.Controls.Add(Me.chckFTPDeleteOutgoing)
        Me.TabPage21.Controls.Add(Me.chckFTPSendEnabled)
        Me.TabPage21.Controls.Add(Me.btnFTPIncoming)
        Me.TabPage21.Controls.Add(Me.txtFTPIncoming)
        Me.TabPage21.Controls.Add(Me.txtFTPSeconds)
        Me.TabPage21.Controls.Add(Me.txtFTPPort)
        Me.TabPage21.Controls.Add(Me.txtFTPServername)
        Me.TabPage21.Controls.Add(Me.txtFTPPassword)
        Me.TabPage21.Controls.Add(Me.txtFTPUsername)
        Me.TabPage21.Controls.Add(Me.btnFTPOutgoing)
        Me.TabPage21.Controls.Add(Me.Label22)
        Me.TabPage21.Controls.Add(Me.Label23)
        Me.TabPage21.Controls.Add(Me.Label24)
        Me.TabPage21.Controls.Add(Me.Label25)
        Me.TabPage21.Controls.Add(Me.Label26)
        Me.TabPage21.Controls.Add(Me.Label27)
        Me.TabPage21.Controls.Add(Me.Label28)
        Me.TabPage21.Controls.Add(Me.Label29)
        Me.TabPage21.Controls.Add(Me.txtFTPOutgoing)
        Me.TabPage21.Controls.Add(Me.Label30)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(627, 390)
        Me.TabPage21.TabIndex = 0
        Me.TabPage21.Text = "FTP (1)"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'chckFTPReceiveEnabled
        '
        Me.chckFTPReceiveEnabled.AutoSize = True
        Me.chckFTPReceiveEnabled.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled.Name = "chckFTPReceiveEnabled"
        Me.chckFTPReceiveEnabled.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled.TabIndex = 1
        Me.chckFTPReceiveEnabled.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(44, 37)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(112, 13)
        Me.Label34.TabIndex = 140
        Me.Label34.Text = "FTP Receive Enabled"
        '
        'txtFTPServerUpload
        '
        Me.txtFTPServerUpload.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload.Name = "txtFTPServerUpload"
        Me.txtFTPServerUpload.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload.TabIndex = 11
        '
        'txtFTPServerDownload
        '
        Me.txtFTPServerDownload.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload.Name = "txtFTPServerDownload"
        Me.txtFTPServerDownload.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload.TabIndex = 10
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(44, 259)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 13)
        Me.Label33.TabIndex = 137
        Me.Label33.Text = "Server Upload Directory"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(44, 230)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(134, 13)
        Me.Label32.TabIndex = 136
        Me.Label32.Text = "Server Download Directory"
        '
        'chckFTPDeleteIncoming
        '
        Me.chckFTPDeleteIncoming.AutoSize = True
        Me.chckFTPDeleteIncoming.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming.Name = "chckFTPDeleteIncoming"
        Me.chckFTPDeleteIncoming.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming.TabIndex = 14
        Me.chckFTPDeleteIncoming.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(44, 344)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(108, 13)
        Me.Label31.TabIndex = 134
        Me.Label31.Text = "Delete Incoming Files"
        '
        'chckFTPDeleteOutgoing
        '
        Me.chckFTPDeleteOutgoing.AutoSize = True
        Me.chckFTPDeleteOutgoing.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing.Name = "chckFTPDeleteOutgoing"
        Me.chckFTPDeleteOutgoing.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing.TabIndex = 13
        Me.chckFTPDeleteOutgoing.UseVisualStyleBackColor = True
        '
        'chckFTPSendEnabled
        '
        Me.chckFTPSendEnabled.AutoSize = True
        Me.chckFTPSendEnabled.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled.Name = "chckFTPSendEnabled"
        Me.chckFTPSendEnabled.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled.TabIndex = 0
        Me.chckFTPSendEnabled.UseVisualStyleBackColor = True
        '
        'btnFTPIncoming
        '
        Me.btnFTPIncoming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming.Name = "btnFTPIncoming"
        Me.btnFTPIncoming.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming.TabIndex = 9
        Me.btnFTPIncoming.Text = ".."
        Me.btnFTPIncoming.UseVisualStyleBackColor = True
        '
        'txtFTPIncoming
        '
        Me.txtFTPIncoming.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming.Name = "txtFTPIncoming"
        Me.txtFTPIncoming.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming.TabIndex = 8
        '
        'txtFTPSeconds
        '
        Me.txtFTPSeconds.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds.Name = "txtFTPSeconds"
        Me.txtFTPSeconds.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds.TabIndex = 12
        '
        'txtFTPPort
        '
        Me.txtFTPPort.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort.Name = "txtFTPPort"
        Me.txtFTPPort.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort.TabIndex = 5
        '
        'txtFTPServername
        '
        Me.txtFTPServername.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername.Name = "txtFTPServername"
        Me.txtFTPServername.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername.TabIndex = 4
        '
        'txtFTPPassword
        '
        Me.txtFTPPassword.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword.Name = "txtFTPPassword"
        Me.txtFTPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword.TabIndex = 3
        '
        'txtFTPUsername
        '
        Me.txtFTPUsername.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername.Name = "txtFTPUsername"
        Me.txtFTPUsername.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername.TabIndex = 2
        '
        'btnFTPOutgoing
        '
        Me.btnFTPOutgoing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing.Name = "btnFTPOutgoing"
        Me.btnFTPOutgoing.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing.TabIndex = 7
        Me.btnFTPOutgoing.Text = ".."
        Me.btnFTPOutgoing.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(44, 317)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 13)
        Me.Label22.TabIndex = 123
        Me.Label22.Text = "Delete Outgoing Files"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(44, 289)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(164, 13)
        Me.Label23.TabIndex = 122
        Me.Label23.Text = "Connect to server time (Seconds)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(44, 202)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(95, 13)
        Me.Label24.TabIndex = 121
        Me.Label24.Text = "Incoming Directory"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(44, 174)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 13)
        Me.Label25.TabIndex = 120
        Me.Label25.Text = "Outgoing Directory"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(44, 146)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 13)
        Me.Label26.TabIndex = 119
        Me.Label26.Text = "Port"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(44, 118)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(38, 13)
        Me.Label27.TabIndex = 118
        Me.Label27.Text = "Server"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(44, 90)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 13)
        Me.Label28.TabIndex = 117
        Me.Label28.Text = "Password"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(44, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 13)
        Me.Label29.TabIndex = 116
        Me.Label29.Text = "Username"
        '
        'txtFTPOutgoing
        '
        Me.txtFTPOutgoing.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing.Name = "txtFTPOutgoing"
        Me.txtFTPOutgoing.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing.TabIndex = 6
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(44, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(97, 13)
        Me.Label30.TabIndex = 114
        Me.Label30.Text = "FTP Send Enabled"
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.chckFTPBinary2)
        Me.TabPage22.Controls.Add(Me.Label503)
        Me.TabPage22.Controls.Add(Me.chckFTPReceiveEnabled2)
        Me.TabPage22.Controls.Add(Me.Label235)
        Me.TabPage22.Controls.Add(Me.txtFTPServerUpload2)
        Me.TabPage22.Controls.Add(Me.txtFTPServerDownload2)
        Me.TabPage22.Controls.Add(Me.Label236)
        Me.TabPage22.Controls.Add(Me.Label237)
        Me.TabPage22.Controls.Add(Me.chckFTPDeleteIncoming2)
        Me.TabPage22.Controls.Add(Me.Label238)
        Me.TabPage22.Controls.Add(Me.chckFTPDeleteOutgoing2)
        Me.TabPage22.Controls.Add(Me.chckFTPSendEnabled2)
        Me.TabPage22.Controls.Add(Me.btnFTPIncoming2)
        Me.TabPage22.Controls.Add(Me.txtFTPIncoming2)
        Me.TabPage22.Controls.Add(Me.txtFTPSeconds2)
        Me.TabPage22.Controls.Add(Me.txtFTPPort2)
        Me.TabPage22.Controls.Add(Me.txtFTPServername2)
        Me.TabPage22.Controls.Add(Me.txtFTPPassword2)
        Me.TabPage22.Controls.Add(Me.txtFTPUsername2)
        Me.TabPage22.Controls.Add(Me.btnFTPOutgoing2)
        Me.TabPage22.Controls.Add(Me.Label239)
        Me.TabPage22.Controls.Add(Me.Label240)
        Me.TabPage22.Controls.Add(Me.Label241)
        Me.TabPage22.Controls.Add(Me.Label242)
        Me.TabPage22.Controls.Add(Me.Label243)
        Me.TabPage22.Controls.Add(Me.Label244)
        Me.TabPage22.Controls.Add(Me.Label245)
        Me.TabPage22.Controls.Add(Me.Label246)
        Me.TabPage22.Controls.Add(Me.txtFTPOutgoing2)
        Me.TabPage22.Controls.Add(Me.Label247)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(627, 390)
        Me.TabPage22.TabIndex = 1
        Me.TabPage22.Text = "FTP (2)"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'chckFTPReceiveEnabled2
        '
        Me.chckFTPReceiveEnabled2.AutoSize = True
        Me.chckFTPReceiveEnabled2.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled2.Name = "chckFTPReceiveEnabled2"
        Me.chckFTPReceiveEnabled2.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled2.TabIndex = 1
        Me.chckFTPReceiveEnabled2.UseVisualStyleBackColor = True
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(44, 37)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(112, 13)
        Me.Label235.TabIndex = 140
        Me.Label235.Text = "FTP Receive Enabled"
        '
        'txtFTPServerUpload2
        '
        Me.txtFTPServerUpload2.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload2.Name = "txtFTPServerUpload2"
        Me.txtFTPServerUpload2.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload2.TabIndex = 11
        '
        'txtFTPServerDownload2
        '
        Me.txtFTPServerDownload2.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload2.Name = "txtFTPServerDownload2"
        Me.txtFTPServerDownload2.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload2.TabIndex = 10
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Location = New System.Drawing.Point(44, 259)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(120, 13)
        Me.Label236.TabIndex = 137
        Me.Label236.Text = "Server Upload Directory"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Location = New System.Drawing.Point(44, 230)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(134, 13)
        Me.Label237.TabIndex = 136
        Me.Label237.Text = "Server Download Directory"
        '
        'chckFTPDeleteIncoming2
        '
        Me.chckFTPDeleteIncoming2.AutoSize = True
        Me.chckFTPDeleteIncoming2.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming2.Name = "chckFTPDeleteIncoming2"
        Me.chckFTPDeleteIncoming2.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming2.TabIndex = 14
        Me.chckFTPDeleteIncoming2.UseVisualStyleBackColor = True
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Location = New System.Drawing.Point(44, 344)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(108, 13)
        Me.Label238.TabIndex = 134
        Me.Label238.Text = "Delete Incoming Files"
        '
        'chckFTPDeleteOutgoing2
        '
        Me.chckFTPDeleteOutgoing2.AutoSize = True
        Me.chckFTPDeleteOutgoing2.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing2.Name = "chckFTPDeleteOutgoing2"
        Me.chckFTPDeleteOutgoing2.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing2.TabIndex = 13
        Me.chckFTPDeleteOutgoing2.UseVisualStyleBackColor = True
        '
        'chckFTPSendEnabled2
        '
        Me.chckFTPSendEnabled2.AutoSize = True
        Me.chckFTPSendEnabled2.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled2.Name = "chckFTPSendEnabled2"
        Me.chckFTPSendEnabled2.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled2.TabIndex = 0
        Me.chckFTPSendEnabled2.UseVisualStyleBackColor = True
        '
        'btnFTPIncoming2
        '
        Me.btnFTPIncoming2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming2.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming2.Name = "btnFTPIncoming2"
        Me.btnFTPIncoming2.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming2.TabIndex = 9
        Me.btnFTPIncoming2.Text = ".."
        Me.btnFTPIncoming2.UseVisualStyleBackColor = True
        '
        'txtFTPIncoming2
        '
        Me.txtFTPIncoming2.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming2.Name = "txtFTPIncoming2"
        Me.txtFTPIncoming2.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming2.TabIndex = 8
        '
        'txtFTPSeconds2
        '
        Me.txtFTPSeconds2.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds2.Name = "txtFTPSeconds2"
        Me.txtFTPSeconds2.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds2.TabIndex = 12
        '
        'txtFTPPort2
        '
        Me.txtFTPPort2.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort2.Name = "txtFTPPort2"
        Me.txtFTPPort2.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort2.TabIndex = 5
        '
        'txtFTPServername2
        '
        Me.txtFTPServername2.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername2.Name = "txtFTPServername2"
        Me.txtFTPServername2.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername2.TabIndex = 4
        '
        'txtFTPPassword2
        '
        Me.txtFTPPassword2.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword2.Name = "txtFTPPassword2"
        Me.txtFTPPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword2.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword2.TabIndex = 3
        '
        'txtFTPUsername2
        '
        Me.txtFTPUsername2.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername2.Name = "txtFTPUsername2"
        Me.txtFTPUsername2.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername2.TabIndex = 2
        '
        'btnFTPOutgoing2
        '
        Me.btnFTPOutgoing2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing2.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing2.Name = "btnFTPOutgoing2"
        Me.btnFTPOutgoing2.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing2.TabIndex = 7
        Me.btnFTPOutgoing2.Text = ".."
        Me.btnFTPOutgoing2.UseVisualStyleBackColor = True
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Location = New System.Drawing.Point(44, 317)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(108, 13)
        Me.Label239.TabIndex = 123
        Me.Label239.Text = "Delete Outgoing Files"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(44, 289)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(164, 13)
        Me.Label240.TabIndex = 122
        Me.Label240.Text = "Connect to server time (Seconds)"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(44, 202)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(95, 13)
        Me.Label241.TabIndex = 121
        Me.Label241.Text = "Incoming Directory"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Location = New System.Drawing.Point(44, 174)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(95, 13)
        Me.Label242.TabIndex = 120
        Me.Label242.Text = "Outgoing Directory"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(44, 146)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(26, 13)
        Me.Label243.TabIndex = 119
        Me.Label243.Text = "Port"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(44, 118)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(38, 13)
        Me.Label244.TabIndex = 118
        Me.Label244.Text = "Server"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(44, 90)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(53, 13)
        Me.Label245.TabIndex = 117
        Me.Label245.Text = "Password"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(44, 62)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(55, 13)
        Me.Label246.TabIndex = 116
        Me.Label246.Text = "Username"
        '
        'txtFTPOutgoing2
        '
        Me.txtFTPOutgoing2.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing2.Name = "txtFTPOutgoing2"
        Me.txtFTPOutgoing2.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing2.TabIndex = 6
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(44, 13)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(97, 13)
        Me.Label247.TabIndex = 114
        Me.Label247.Text = "FTP Send Enabled"
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.chckFTPBinary3)
        Me.TabPage23.Controls.Add(Me.Label504)
        Me.TabPage23.Controls.Add(Me.chckFTPReceiveEnabled3)
        Me.TabPage23.Controls.Add(Me.Label248)
        Me.TabPage23.Controls.Add(Me.txtFTPServerUpload3)
        Me.TabPage23.Controls.Add(Me.txtFTPServerDownload3)
        Me.TabPage23.Controls.Add(Me.Label249)
        Me.TabPage23.Controls.Add(Me.Label250)
        Me.TabPage23.Controls.Add(Me.chckFTPDeleteIncoming3)
        Me.TabPage23.Controls.Add(Me.Label251)
        Me.TabPage23.Controls.Add(Me.chckFTPDeleteOutgoing3)
        Me.TabPage23.Controls.Add(Me.chckFTPSendEnabled3)
        Me.TabPage23.Controls.Add(Me.btnFTPIncoming3)
        Me.TabPage23.Controls.Add(Me.txtFTPIncoming3)
        Me.TabPage23.Controls.Add(Me.txtFTPSeconds3)
        Me.TabPage23.Controls.Add(Me.txtFTPPort3)
        Me.TabPage23.Controls.Add(Me.txtFTPServername3)
        Me.TabPage23.Controls.Add(Me.txtFTPPassword3)
        Me.TabPage23.Controls.Add(Me.txtFTPUsername3)
        Me.TabPage23.Controls.Add(Me.btnFTPOutgoing3)
        Me.TabPage23.Controls.Add(Me.Label252)
        Me.TabPage23.Controls.Add(Me.Label253)
        Me.TabPage23.Controls.Add(Me.Label254)
        Me.TabPage23.Controls.Add(Me.Label255)
        Me.TabPage23.Controls.Add(Me.Label256)
        Me.TabPage23.Controls.Add(Me.Label257)
        Me.TabPage23.Controls.Add(Me.Label258)
        Me.TabPage23.Controls.Add(Me.Label259)
        Me.TabPage23.Controls.Add(Me.txtFTPOutgoing3)
        Me.TabPage23.Controls.Add(Me.Label260)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(627, 390)
        Me.TabPage23.TabIndex = 2
        Me.TabPage23.Text = "FTP (3)"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'chckFTPReceiveEnabled3
        '
        Me.chckFTPReceiveEnabled3.AutoSize = True
        Me.chckFTPReceiveEnabled3.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled3.Name = "chckFTPReceiveEnabled3"
        Me.chckFTPReceiveEnabled3.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled3.TabIndex = 1
        Me.chckFTPReceiveEnabled3.UseVisualStyleBackColor = True
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Location = New System.Drawing.Point(44, 37)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(112, 13)
        Me.Label248.TabIndex = 140
        Me.Label248.Text = "FTP Receive Enabled"
        '
        'txtFTPServerUpload3
        '
        Me.txtFTPServerUpload3.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload3.Name = "txtFTPServerUpload3"
        Me.txtFTPServerUpload3.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload3.TabIndex = 11
        '
        'txtFTPServerDownload3
        '
        Me.txtFTPServerDownload3.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload3.Name = "txtFTPServerDownload3"
        Me.txtFTPServerDownload3.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload3.TabIndex = 10
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Location = New System.Drawing.Point(44, 259)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(120, 13)
        Me.Label249.TabIndex = 137
        Me.Label249.Text = "Server Upload Directory"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(44, 230)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(134, 13)
        Me.Label250.TabIndex = 136
        Me.Label250.Text = "Server Download Directory"
        '
        'chckFTPDeleteIncoming3
        '
        Me.chckFTPDeleteIncoming3.AutoSize = True
        Me.chckFTPDeleteIncoming3.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming3.Name = "chckFTPDeleteIncoming3"
        Me.chckFTPDeleteIncoming3.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming3.TabIndex = 14
        Me.chckFTPDeleteIncoming3.UseVisualStyleBackColor = True
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(44, 344)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(108, 13)
        Me.Label251.TabIndex = 134
        Me.Label251.Text = "Delete Incoming Files"
        '
        'chckFTPDeleteOutgoing3
        '
        Me.chckFTPDeleteOutgoing3.AutoSize = True
        Me.chckFTPDeleteOutgoing3.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing3.Name = "chckFTPDeleteOutgoing3"
        Me.chckFTPDeleteOutgoing3.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing3.TabIndex = 13
        Me.chckFTPDeleteOutgoing3.UseVisualStyleBackColor = True
        '
        'chckFTPSendEnabled3
        '
        Me.chckFTPSendEnabled3.AutoSize = True
        Me.chckFTPSendEnabled3.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled3.Name = "chckFTPSendEnabled3"
        Me.chckFTPSendEnabled3.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled3.TabIndex = 0
        Me.chckFTPSendEnabled3.UseVisualStyleBackColor = True
        '
        'btnFTPIncoming3
        '
        Me.btnFTPIncoming3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming3.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming3.Name = "btnFTPIncoming3"
        Me.btnFTPIncoming3.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming3.TabIndex = 9
        Me.btnFTPIncoming3.Text = ".."
        Me.btnFTPIncoming3.UseVisualStyleBackColor = True
        '
        'txtFTPIncoming3
        '
        Me.txtFTPIncoming3.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming3.Name = "txtFTPIncoming3"
        Me.txtFTPIncoming3.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming3.TabIndex = 8
        '
        'txtFTPSeconds3
        '
        Me.txtFTPSeconds3.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds3.Name = "txtFTPSeconds3"
        Me.txtFTPSeconds3.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds3.TabIndex = 12
        '
        'txtFTPPort3
        '
        Me.txtFTPPort3.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort3.Name = "txtFTPPort3"
        Me.txtFTPPort3.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort3.TabIndex = 5
        '
        'txtFTPServername3
        '
        Me.txtFTPServername3.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername3.Name = "txtFTPServername3"
        Me.txtFTPServername3.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername3.TabIndex = 4
        '
        'txtFTPPassword3
        '
        Me.txtFTPPassword3.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword3.Name = "txtFTPPassword3"
        Me.txtFTPPassword3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword3.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword3.TabIndex = 3
        '
        'txtFTPUsername3
        '
        Me.txtFTPUsername3.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername3.Name = "txtFTPUsername3"
        Me.txtFTPUsername3.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername3.TabIndex = 2
        '
        'btnFTPOutgoing3
        '
        Me.btnFTPOutgoing3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing3.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing3.Name = "btnFTPOutgoing3"
        Me.btnFTPOutgoing3.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing3.TabIndex = 7
        Me.btnFTPOutgoing3.Text = ".."
        Me.btnFTPOutgoing3.UseVisualStyleBackColor = True
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Location = New System.Drawing.Point(44, 317)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(108, 13)
        Me.Label252.TabIndex = 123
        Me.Label252.Text = "Delete Outgoing Files"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Location = New System.Drawing.Point(44, 289)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(164, 13)
        Me.Label253.TabIndex = 122
        Me.Label253.Text = "Connect to server time (Seconds)"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(44, 202)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(95, 13)
        Me.Label254.TabIndex = 121
        Me.Label254.Text = "Incoming Directory"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(44, 174)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(95, 13)
        Me.Label255.TabIndex = 120
        Me.Label255.Text = "Outgoing Directory"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(44, 146)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(26, 13)
        Me.Label256.TabIndex = 119
        Me.Label256.Text = "Port"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(44, 118)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(38, 13)
        Me.Label257.TabIndex = 118
        Me.Label257.Text = "Server"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(44, 90)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(53, 13)
        Me.Label258.TabIndex = 117
        Me.Label258.Text = "Password"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(44, 62)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(55, 13)
        Me.Label259.TabIndex = 116
        Me.Label259.Text = "Username"
        '
        'txtFTPOutgoing3
        '
        Me.txtFTPOutgoing3.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing3.Name = "txtFTPOutgoing3"
        Me.txtFTPOutgoing3.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing3.TabIndex = 6
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(44, 13)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(97, 13)
        Me.Label260.TabIndex = 114
        Me.Label260.Text = "FTP Send Enabled"
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.chckFTPBinary4)
        Me.TabPage24.Controls.Add(Me.Label505)
        Me.TabPage24.Controls.Add(Me.chckFTPReceiveEnabled4)
        Me.TabPage24.Controls.Add(Me.Label261)
        Me.TabPage24.Controls.Add(Me.txtFTPServerUpload4)
        Me.TabPage24.Controls.Add(Me.txtFTPServerDownload4)
        Me.TabPage24.Controls.Add(Me.Label262)
        Me.TabPage24.Controls.Add(Me.Label263)
        Me.TabPage24.Controls.Add(Me.chckFTPDeleteIncoming4)
        Me.TabPage24.Controls.Add(Me.Label264)
        Me.TabPage24.Controls.Add(Me.chckFTPDeleteOutgoing4)
        Me.TabPage24.Controls.Add(Me.chckFTPSendEnabled4)
        Me.TabPage24.Controls.Add(Me.btnFTPIncoming4)
        Me.TabPage24.Controls.Add(Me.txtFTPIncoming4)
        Me.TabPage24.Controls.Add(Me.txtFTPSeconds4)
        Me.TabPage24.Controls.Add(Me.txtFTPPort4)
        Me.TabPage24.Controls.Add(Me.txtFTPServername4)
        Me.TabPage24.Controls.Add(Me.txtFTPPassword4)
        Me.TabPage24.Controls.Add(Me.txtFTPUsername4)
        Me.TabPage24.Controls.Add(Me.btnFTPOutgoing4)
        Me.TabPage24.Controls.Add(Me.Label265)
        Me.TabPage24.Controls.Add(Me.Label266)
        Me.TabPage24.Controls.Add(Me.Label267)
        Me.TabPage24.Controls.Add(Me.Label268)
        Me.TabPage24.Controls.Add(Me.Label269)
        Me.TabPage24.Controls.Add(Me.Label270)
        Me.TabPage24.Controls.Add(Me.Label271)
        Me.TabPage24.Controls.Add(Me.Label272)
        Me.TabPage24.Controls.Add(Me.txtFTPOutgoing4)
        Me.TabPage24.Controls.Add(Me.Label273)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(627, 390)
        Me.TabPage24.TabIndex = 3
        Me.TabPage24.Text = "FTP (4)"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'chckFTPReceiveEnabled4
        '
        Me.chckFTPReceiveEnabled4.AutoSize = True
        Me.chckFTPReceiveEnabled4.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled4.Name = "chckFTPReceiveEnabled4"
        Me.chckFTPReceiveEnabled4.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled4.TabIndex = 1
        Me.chckFTPReceiveEnabled4.UseVisualStyleBackColor = True
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(44, 37)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(112, 13)
        Me.Label261.TabIndex = 140
        Me.Label261.Text = "FTP Receive Enabled"
        '
        'txtFTPServerUpload4
        '
        Me.txtFTPServerUpload4.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload4.Name = "txtFTPServerUpload4"
        Me.txtFTPServerUpload4.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload4.TabIndex = 11
        '
        'txtFTPServerDownload4
        '
        Me.txtFTPServerDownload4.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload4.Name = "txtFTPServerDownload4"
        Me.txtFTPServerDownload4.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload4.TabIndex = 10
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(44, 259)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(120, 13)
        Me.Label262.TabIndex = 137
        Me.Label262.Text = "Server Upload Directory"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Location = New System.Drawing.Point(44, 230)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(134, 13)
        Me.Label263.TabIndex = 136
        Me.Label263.Text = "Server Download Directory"
        '
        'chckFTPDeleteIncoming4
        '
        Me.chckFTPDeleteIncoming4.AutoSize = True
        Me.chckFTPDeleteIncoming4.Location = New System.Drawing.Point(242, 346)
        Me.chckFTPDeleteIncoming4.Name = "chckFTPDeleteIncoming4"
        Me.chckFTPDeleteIncoming4.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming4.TabIndex = 14
        Me.chckFTPDeleteIncoming4.UseVisualStyleBackColor = True
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Location = New System.Drawing.Point(44, 346)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(108, 13)
        Me.Label264.TabIndex = 134
        Me.Label264.Text = "Delete Incoming Files"
        '
        'chckFTPDeleteOutgoing4
        '
        Me.chckFTPDeleteOutgoing4.AutoSize = True
        Me.chckFTPDeleteOutgoing4.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing4.Name = "chckFTPDeleteOutgoing4"
        Me.chckFTPDeleteOutgoing4.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing4.TabIndex = 13
        Me.chckFTPDeleteOutgoing4.UseVisualStyleBackColor = True
        '
        'chckFTPSendEnabled4
        '
        Me.chckFTPSendEnabled4.AutoSize = True
        Me.chckFTPSendEnabled4.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled4.Name = "chckFTPSendEnabled4"
        Me.chckFTPSendEnabled4.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled4.TabIndex = 0
        Me.chckFTPSendEnabled4.UseVisualStyleBackColor = True
        '
        'btnFTPIncoming4
        '
        Me.btnFTPIncoming4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming4.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming4.Name = "btnFTPIncoming4"

    End Sub

End Class
End Namespace
