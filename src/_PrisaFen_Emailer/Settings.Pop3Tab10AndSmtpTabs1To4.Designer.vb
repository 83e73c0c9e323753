Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePop3Tab10AndSmtpTabs1To4()
        Me.chckPop3Enabled9.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled9.Name = "chckPop3Enabled9"
        Me.chckPop3Enabled9.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled9.TabIndex = 0
        Me.chckPop3Enabled9.UseVisualStyleBackColor = True
        '
        'txtPop3Seconds9
        '
        Me.txtPop3Seconds9.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds9.Name = "txtPop3Seconds9"
        Me.txtPop3Seconds9.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds9.TabIndex = 10
        '
        'txtPop3Incoming9
        '
        Me.txtPop3Incoming9.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming9.Name = "txtPop3Incoming9"
        Me.txtPop3Incoming9.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming9.TabIndex = 5
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(33, 321)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(142, 13)
        Me.Label121.TabIndex = 131
        Me.Label121.Text = "Save emails into date folders"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(33, 41)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(55, 13)
        Me.Label122.TabIndex = 130
        Me.Label122.Text = "Username"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(33, 69)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(53, 13)
        Me.Label123.TabIndex = 129
        Me.Label123.Text = "Password"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(33, 125)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(26, 13)
        Me.Label124.TabIndex = 128
        Me.Label124.Text = "Port"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(33, 97)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(69, 13)
        Me.Label125.TabIndex = 127
        Me.Label125.Text = "Server Name"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(33, 181)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(138, 13)
        Me.Label126.TabIndex = 126
        Me.Label126.Text = "Delete message from server"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(33, 209)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(90, 13)
        Me.Label127.TabIndex = 125
        Me.Label127.Text = "Forward message"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(33, 237)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(126, 13)
        Me.Label128.TabIndex = 124
        Me.Label128.Text = "Forwarding email address"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(33, 293)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(132, 13)
        Me.Label129.TabIndex = 123
        Me.Label129.Text = "Get unread messages only"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(33, 17)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(74, 13)
        Me.Label130.TabIndex = 122
        Me.Label130.Text = "Pop3 Enabled"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(33, 265)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(174, 13)
        Me.Label131.TabIndex = 121
        Me.Label131.Text = "Connect To Server Time (Seconds)"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(33, 153)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(95, 13)
        Me.Label132.TabIndex = 120
        Me.Label132.Text = "Incoming Directory"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Button9)
        Me.TabPage10.Controls.Add(Me.txtPop3ForwardEmail10)
        Me.TabPage10.Controls.Add(Me.chckPop3SaveEmails10)
        Me.TabPage10.Controls.Add(Me.chckPop3Unread10)
        Me.TabPage10.Controls.Add(Me.chckPop3ForwardMessage10)
        Me.TabPage10.Controls.Add(Me.chckPop3DeleteMessage10)
        Me.TabPage10.Controls.Add(Me.txtpop3Port10)
        Me.TabPage10.Controls.Add(Me.txtpop3Server10)
        Me.TabPage10.Controls.Add(Me.txtpop3Password10)
        Me.TabPage10.Controls.Add(Me.btnIncoming10)
        Me.TabPage10.Controls.Add(Me.txtpop3UserName10)
        Me.TabPage10.Controls.Add(Me.chckPop3Enabled10)
        Me.TabPage10.Controls.Add(Me.txtPop3Seconds10)
        Me.TabPage10.Controls.Add(Me.txtPop3Incoming10)
        Me.TabPage10.Controls.Add(Me.Label133)
        Me.TabPage10.Controls.Add(Me.Label134)
        Me.TabPage10.Controls.Add(Me.Label135)
        Me.TabPage10.Controls.Add(Me.Label136)
        Me.TabPage10.Controls.Add(Me.Label137)
        Me.TabPage10.Controls.Add(Me.Label138)
        Me.TabPage10.Controls.Add(Me.Label139)
        Me.TabPage10.Controls.Add(Me.Label140)
        Me.TabPage10.Controls.Add(Me.Label141)
        Me.TabPage10.Controls.Add(Me.Label142)
        Me.TabPage10.Controls.Add(Me.Label143)
        Me.TabPage10.Controls.Add(Me.Label144)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(575, 389)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Pop3 (10)"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(359, 311)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 23)
        Me.Button9.TabIndex = 13
        Me.Button9.Text = "Copy From Pop3 (1)"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail10
        '
        Me.txtPop3ForwardEmail10.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail10.Name = "txtPop3ForwardEmail10"
        Me.txtPop3ForwardEmail10.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail10.TabIndex = 9
        '
        'chckPop3SaveEmails10
        '
        Me.chckPop3SaveEmails10.AutoSize = True
        Me.chckPop3SaveEmails10.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails10.Name = "chckPop3SaveEmails10"
        Me.chckPop3SaveEmails10.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails10.TabIndex = 12
        Me.chckPop3SaveEmails10.UseVisualStyleBackColor = True
        '
        'chckPop3Unread10
        '
        Me.chckPop3Unread10.AutoSize = True
        Me.chckPop3Unread10.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread10.Name = "chckPop3Unread10"
        Me.chckPop3Unread10.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread10.TabIndex = 11
        Me.chckPop3Unread10.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage10
        '
        Me.chckPop3ForwardMessage10.AutoSize = True
        Me.chckPop3ForwardMessage10.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage10.Name = "chckPop3ForwardMessage10"
        Me.chckPop3ForwardMessage10.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage10.TabIndex = 8
        Me.chckPop3ForwardMessage10.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage10
        '
        Me.chckPop3DeleteMessage10.AutoSize = True
        Me.chckPop3DeleteMessage10.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage10.Name = "chckPop3DeleteMessage10"
        Me.chckPop3DeleteMessage10.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage10.TabIndex = 7
        Me.chckPop3DeleteMessage10.UseVisualStyleBackColor = True
        '
        'txtpop3Port10
        '
        Me.txtpop3Port10.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port10.Name = "txtpop3Port10"
        Me.txtpop3Port10.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port10.TabIndex = 4
        '
        'txtpop3Server10
        '
        Me.txtpop3Server10.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server10.Name = "txtpop3Server10"
        Me.txtpop3Server10.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server10.TabIndex = 3
        '
        'txtpop3Password10
        '
        Me.txtpop3Password10.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password10.Name = "txtpop3Password10"
        Me.txtpop3Password10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password10.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password10.TabIndex = 2
        '
        'btnIncoming10
        '
        Me.btnIncoming10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming10.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming10.Name = "btnIncoming10"
        Me.btnIncoming10.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming10.TabIndex = 6
        Me.btnIncoming10.Text = ".."
        Me.btnIncoming10.UseVisualStyleBackColor = True
        '
        'txtpop3UserName10
        '
        Me.txtpop3UserName10.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName10.Name = "txtpop3UserName10"
        Me.txtpop3UserName10.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName10.TabIndex = 1
        '
        'chckPop3Enabled10
        '
        Me.chckPop3Enabled10.AutoSize = True
        Me.chckPop3Enabled10.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled10.Name = "chckPop3Enabled10"
        Me.chckPop3Enabled10.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled10.TabIndex = 0
        Me.chckPop3Enabled10.UseVisualStyleBackColor = True
        '
        'txtPop3Seconds10
        '
        Me.txtPop3Seconds10.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds10.Name = "txtPop3Seconds10"
        Me.txtPop3Seconds10.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds10.TabIndex = 10
        '
        'txtPop3Incoming10
        '
        Me.txtPop3Incoming10.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming10.Name = "txtPop3Incoming10"
        Me.txtPop3Incoming10.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming10.TabIndex = 5
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(33, 321)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(142, 13)
        Me.Label133.TabIndex = 131
        Me.Label133.Text = "Save emails into date folders"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(33, 41)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(55, 13)
        Me.Label134.TabIndex = 130
        Me.Label134.Text = "Username"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(33, 69)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(53, 13)
        Me.Label135.TabIndex = 129
        Me.Label135.Text = "Password"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(33, 125)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(26, 13)
        Me.Label136.TabIndex = 128
        Me.Label136.Text = "Port"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(33, 97)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(69, 13)
        Me.Label137.TabIndex = 127
        Me.Label137.Text = "Server Name"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(33, 181)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(138, 13)
        Me.Label138.TabIndex = 126
        Me.Label138.Text = "Delete message from server"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(33, 209)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(90, 13)
        Me.Label139.TabIndex = 125
        Me.Label139.Text = "Forward message"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(33, 237)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(126, 13)
        Me.Label140.TabIndex = 124
        Me.Label140.Text = "Forwarding email address"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(33, 293)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(132, 13)
        Me.Label141.TabIndex = 123
        Me.Label141.Text = "Get unread messages only"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(33, 17)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(74, 13)
        Me.Label142.TabIndex = 122
        Me.Label142.Text = "Pop3 Enabled"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(33, 265)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(174, 13)
        Me.Label143.TabIndex = 121
        Me.Label143.Text = "Connect To Server Time (Seconds)"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(33, 153)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(95, 13)
        Me.Label144.TabIndex = 120
        Me.Label144.Text = "Incoming Directory"
        '
        'tabsmtp
        '
        Me.tabsmtp.Controls.Add(Me.TabControl3)
        Me.tabsmtp.Location = New System.Drawing.Point(4, 22)
        Me.tabsmtp.Name = "tabsmtp"
        Me.tabsmtp.Padding = New System.Windows.Forms.Padding(3)
        Me.tabsmtp.Size = New System.Drawing.Size(647, 427)
        Me.tabsmtp.TabIndex = 1
        Me.tabsmtp.Text = "SMTP"
        Me.tabsmtp.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage11)
        Me.TabControl3.Controls.Add(Me.TabPage12)
        Me.TabControl3.Controls.Add(Me.TabPage13)
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Controls.Add(Me.TabPage18)
        Me.TabControl3.Controls.Add(Me.TabPage19)
        Me.TabControl3.Controls.Add(Me.TabPage20)
        Me.TabControl3.Location = New System.Drawing.Point(6, 6)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(635, 385)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.chckSMTPDeleteFile)
        Me.TabPage11.Controls.Add(Me.Label36)
        Me.TabPage11.Controls.Add(Me.chckSMTPSaveEmails)
        Me.TabPage11.Controls.Add(Me.chckSMTPEnabled)
        Me.TabPage11.Controls.Add(Me.btnFBDError)
        Me.TabPage11.Controls.Add(Me.txtSMTPError)
        Me.TabPage11.Controls.Add(Me.txtSMTPSeconds)
        Me.TabPage11.Controls.Add(Me.txtSMTPPort)
        Me.TabPage11.Controls.Add(Me.txtSMTPServer)
        Me.TabPage11.Controls.Add(Me.txtSMTPPassword)
        Me.TabPage11.Controls.Add(Me.txtSMTPUsername)
        Me.TabPage11.Controls.Add(Me.btnFBDOutgoing)
        Me.TabPage11.Controls.Add(Me.Label21)
        Me.TabPage11.Controls.Add(Me.Label20)
        Me.TabPage11.Controls.Add(Me.Label19)
        Me.TabPage11.Controls.Add(Me.Label18)
        Me.TabPage11.Controls.Add(Me.Label17)
        Me.TabPage11.Controls.Add(Me.Label16)
        Me.TabPage11.Controls.Add(Me.Label15)
        Me.TabPage11.Controls.Add(Me.Label11)
        Me.TabPage11.Controls.Add(Me.txtSMTPOutgoing)
        Me.TabPage11.Controls.Add(Me.Label4)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(627, 359)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "SMTP (1)"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile
        '
        Me.chckSMTPDeleteFile.AutoSize = True
        Me.chckSMTPDeleteFile.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile.Name = "chckSMTPDeleteFile"
        Me.chckSMTPDeleteFile.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile.TabIndex = 11
        Me.chckSMTPDeleteFile.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(46, 281)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(174, 13)
        Me.Label36.TabIndex = 102
        Me.Label36.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails
        '
        Me.chckSMTPSaveEmails.AutoSize = True
        Me.chckSMTPSaveEmails.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails.Name = "chckSMTPSaveEmails"
        Me.chckSMTPSaveEmails.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails.TabIndex = 10
        Me.chckSMTPSaveEmails.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled
        '
        Me.chckSMTPEnabled.AutoSize = True
        Me.chckSMTPEnabled.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled.Name = "chckSMTPEnabled"
        Me.chckSMTPEnabled.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled.TabIndex = 0
        Me.chckSMTPEnabled.UseVisualStyleBackColor = True
        '
        'btnFBDError
        '
        Me.btnFBDError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError.Name = "btnFBDError"
        Me.btnFBDError.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError.TabIndex = 8
        Me.btnFBDError.Text = ".."
        Me.btnFBDError.UseVisualStyleBackColor = True
        '
        'txtSMTPError
        '
        Me.txtSMTPError.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError.Name = "txtSMTPError"
        Me.txtSMTPError.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError.TabIndex = 7
        '
        'txtSMTPSeconds
        '
        Me.txtSMTPSeconds.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds.Name = "txtSMTPSeconds"
        Me.txtSMTPSeconds.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds.TabIndex = 9
        '
        'txtSMTPPort
        '
        Me.txtSMTPPort.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort.Name = "txtSMTPPort"
        Me.txtSMTPPort.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort.TabIndex = 4
        '
        'txtSMTPServer
        '
        Me.txtSMTPServer.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer.Name = "txtSMTPServer"
        Me.txtSMTPServer.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer.TabIndex = 3
        '
        'txtSMTPPassword
        '
        Me.txtSMTPPassword.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword.Name = "txtSMTPPassword"
        Me.txtSMTPPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword.TabIndex = 2
        '
        'txtSMTPUsername
        '
        Me.txtSMTPUsername.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername.Name = "txtSMTPUsername"
        Me.txtSMTPUsername.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername.TabIndex = 1
        '
        'btnFBDOutgoing
        '
        Me.btnFBDOutgoing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing.Name = "btnFBDOutgoing"
        Me.btnFBDOutgoing.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing.TabIndex = 6
        Me.btnFBDOutgoing.Text = ".."
        Me.btnFBDOutgoing.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(46, 252)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(142, 13)
        Me.Label21.TabIndex = 91
        Me.Label21.Text = "Save emails into date folders"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(46, 224)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(164, 13)
        Me.Label20.TabIndex = 90
        Me.Label20.Text = "Connect to server time (Seconds)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(46, 196)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 13)
        Me.Label19.TabIndex = 89
        Me.Label19.Text = "Error Directory"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(46, 168)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 13)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "Outgoing Directory"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(46, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(26, 13)
        Me.Label17.TabIndex = 87
        Me.Label17.Text = "Port"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(46, 112)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 86
        Me.Label16.Text = "Server"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(46, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 85
        Me.Label15.Text = "Password"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(46, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "Username"
        '
        'txtSMTPOutgoing
        '
        Me.txtSMTPOutgoing.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing.Name = "txtSMTPOutgoing"
        Me.txtSMTPOutgoing.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(46, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "SMTP Enabled"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.chckSMTPDeleteFile2)
        Me.TabPage12.Controls.Add(Me.Label145)
        Me.TabPage12.Controls.Add(Me.chckSMTPSaveEmails2)
        Me.TabPage12.Controls.Add(Me.chckSMTPEnabled2)
        Me.TabPage12.Controls.Add(Me.btnFBDError2)
        Me.TabPage12.Controls.Add(Me.txtSMTPError2)
        Me.TabPage12.Controls.Add(Me.txtSMTPSeconds2)
        Me.TabPage12.Controls.Add(Me.txtSMTPPort2)
        Me.TabPage12.Controls.Add(Me.txtSMTPServer2)
        Me.TabPage12.Controls.Add(Me.txtSMTPPassword2)
        Me.TabPage12.Controls.Add(Me.txtSMTPUsername2)
        Me.TabPage12.Controls.Add(Me.btnFBDOutgoing2)
        Me.TabPage12.Controls.Add(Me.Label146)
        Me.TabPage12.Controls.Add(Me.Label147)
        Me.TabPage12.Controls.Add(Me.Label148)
        Me.TabPage12.Controls.Add(Me.Label149)
        Me.TabPage12.Controls.Add(Me.Label150)
        Me.TabPage12.Controls.Add(Me.Label151)
        Me.TabPage12.Controls.Add(Me.Label152)
        Me.TabPage12.Controls.Add(Me.Label153)
        Me.TabPage12.Controls.Add(Me.txtSMTPOutgoing2)
        Me.TabPage12.Controls.Add(Me.Label154)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(627, 359)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "SMTP (2)"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile2
        '
        Me.chckSMTPDeleteFile2.AutoSize = True
        Me.chckSMTPDeleteFile2.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile2.Name = "chckSMTPDeleteFile2"
        Me.chckSMTPDeleteFile2.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile2.TabIndex = 11
        Me.chckSMTPDeleteFile2.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(46, 281)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(174, 13)
        Me.Label145.TabIndex = 102
        Me.Label145.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails2
        '
        Me.chckSMTPSaveEmails2.AutoSize = True
        Me.chckSMTPSaveEmails2.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails2.Name = "chckSMTPSaveEmails2"
        Me.chckSMTPSaveEmails2.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails2.TabIndex = 10
        Me.chckSMTPSaveEmails2.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled2
        '
        Me.chckSMTPEnabled2.AutoSize = True
        Me.chckSMTPEnabled2.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled2.Name = "chckSMTPEnabled2"
        Me.chckSMTPEnabled2.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled2.TabIndex = 0
        Me.chckSMTPEnabled2.UseVisualStyleBackColor = True
        '
        'btnFBDError2
        '
        Me.btnFBDError2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError2.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError2.Name = "btnFBDError2"
        Me.btnFBDError2.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError2.TabIndex = 8
        Me.btnFBDError2.Text = ".."
        Me.btnFBDError2.UseVisualStyleBackColor = True
        '
        'txtSMTPError2
        '
        Me.txtSMTPError2.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError2.Name = "txtSMTPError2"
        Me.txtSMTPError2.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError2.TabIndex = 7
        '
        'txtSMTPSeconds2
        '
        Me.txtSMTPSeconds2.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds2.Name = "txtSMTPSeconds2"
        Me.txtSMTPSeconds2.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds2.TabIndex = 9
        '
        'txtSMTPPort2
        '
        Me.txtSMTPPort2.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort2.Name = "txtSMTPPort2"
        Me.txtSMTPPort2.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort2.TabIndex = 4
        '
        'txtSMTPServer2
        '
        Me.txtSMTPServer2.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer2.Name = "txtSMTPServer2"
        Me.txtSMTPServer2.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer2.TabIndex = 3
        '
        'txtSMTPPassword2
        '
        Me.txtSMTPPassword2.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword2.Name = "txtSMTPPassword2"
        Me.txtSMTPPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword2.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword2.TabIndex = 2
        '
        'txtSMTPUsername2
        '
        Me.txtSMTPUsername2.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername2.Name = "txtSMTPUsername2"
        Me.txtSMTPUsername2.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername2.TabIndex = 1
        '
        'btnFBDOutgoing2
        '
        Me.btnFBDOutgoing2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing2.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing2.Name = "btnFBDOutgoing2"
        Me.btnFBDOutgoing2.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing2.TabIndex = 6
        Me.btnFBDOutgoing2.Text = ".."
        Me.btnFBDOutgoing2.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(46, 252)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(142, 13)
        Me.Label146.TabIndex = 91
        Me.Label146.Text = "Save emails into date folders"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(46, 224)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(164, 13)
        Me.Label147.TabIndex = 90
        Me.Label147.Text = "Connect to server time (Seconds)"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(46, 196)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(74, 13)
        Me.Label148.TabIndex = 89
        Me.Label148.Text = "Error Directory"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(46, 168)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(95, 13)
        Me.Label149.TabIndex = 88
        Me.Label149.Text = "Outgoing Directory"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(46, 140)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(26, 13)
        Me.Label150.TabIndex = 87
        Me.Label150.Text = "Port"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(46, 112)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(38, 13)
        Me.Label151.TabIndex = 86
        Me.Label151.Text = "Server"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(46, 84)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(53, 13)
        Me.Label152.TabIndex = 85
        Me.Label152.Text = "Password"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(46, 56)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(55, 13)
        Me.Label153.TabIndex = 84
        Me.Label153.Text = "Username"
        '
        'txtSMTPOutgoing2
        '
        Me.txtSMTPOutgoing2.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing2.Name = "txtSMTPOutgoing2"
        Me.txtSMTPOutgoing2.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing2.TabIndex = 5
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(46, 28)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(79, 13)
        Me.Label154.TabIndex = 82
        Me.Label154.Text = "SMTP Enabled"
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.chckSMTPDeleteFile3)
        Me.TabPage13.Controls.Add(Me.Label155)
        Me.TabPage13.Controls.Add(Me.chckSMTPSaveEmails3)
        Me.TabPage13.Controls.Add(Me.chckSMTPEnabled3)
        Me.TabPage13.Controls.Add(Me.btnFBDError3)
        Me.TabPage13.Controls.Add(Me.txtSMTPError3)
        Me.TabPage13.Controls.Add(Me.txtSMTPSeconds3)
        Me.TabPage13.Controls.Add(Me.txtSMTPPort3)
        Me.TabPage13.Controls.Add(Me.txtSMTPServer3)
        Me.TabPage13.Controls.Add(Me.txtSMTPPassword3)
        Me.TabPage13.Controls.Add(Me.txtSMTPUsername3)
        Me.TabPage13.Controls.Add(Me.btnFBDOutgoing3)
        Me.TabPage13.Controls.Add(Me.Label156)
        Me.TabPage13.Controls.Add(Me.Label157)
        Me.TabPage13.Controls.Add(Me.Label158)
        Me.TabPage13.Controls.Add(Me.Label159)
        Me.TabPage13.Controls.Add(Me.Label160)
        Me.TabPage13.Controls.Add(Me.Label161)
        Me.TabPage13.Controls.Add(Me.Label162)
        Me.TabPage13.Controls.Add(Me.Label163)
        Me.TabPage13.Controls.Add(Me.txtSMTPOutgoing3)
        Me.TabPage13.Controls.Add(Me.Label164)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(627, 359)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "SMTP (3)"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile3
        '
        Me.chckSMTPDeleteFile3.AutoSize = True
        Me.chckSMTPDeleteFile3.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile3.Name = "chckSMTPDeleteFile3"
        Me.chckSMTPDeleteFile3.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile3.TabIndex = 11
        Me.chckSMTPDeleteFile3.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(46, 281)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(174, 13)
        Me.Label155.TabIndex = 102
        Me.Label155.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails3
        '
        Me.chckSMTPSaveEmails3.AutoSize = True
        Me.chckSMTPSaveEmails3.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails3.Name = "chckSMTPSaveEmails3"
        Me.chckSMTPSaveEmails3.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails3.TabIndex = 10
        Me.chckSMTPSaveEmails3.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled3
        '
        Me.chckSMTPEnabled3.AutoSize = True
        Me.chckSMTPEnabled3.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled3.Name = "chckSMTPEnabled3"
        Me.chckSMTPEnabled3.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled3.TabIndex = 0
        Me.chckSMTPEnabled3.UseVisualStyleBackColor = True
        '
        'btnFBDError3
        '
        Me.btnFBDError3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError3.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError3.Name = "btnFBDError3"
        Me.btnFBDError3.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError3.TabIndex = 8
        Me.btnFBDError3.Text = ".."
        Me.btnFBDError3.UseVisualStyleBackColor = True
        '
        'txtSMTPError3
        '
        Me.txtSMTPError3.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError3.Name = "txtSMTPError3"
        Me.txtSMTPError3.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError3.TabIndex = 7
        '
        'txtSMTPSeconds3
        '
        Me.txtSMTPSeconds3.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds3.Name = "txtSMTPSeconds3"
        Me.txtSMTPSeconds3.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds3.TabIndex = 9
        '
        'txtSMTPPort3
        '
        Me.txtSMTPPort3.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort3.Name = "txtSMTPPort3"
        Me.txtSMTPPort3.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort3.TabIndex = 4
        '
        'txtSMTPServer3
        '
        Me.txtSMTPServer3.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer3.Name = "txtSMTPServer3"
        Me.txtSMTPServer3.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer3.TabIndex = 3
        '
        'txtSMTPPassword3
        '
        Me.txtSMTPPassword3.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword3.Name = "txtSMTPPassword3"
        Me.txtSMTPPassword3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword3.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword3.TabIndex = 2
        '
        'txtSMTPUsername3
        '
        Me.txtSMTPUsername3.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername3.Name = "txtSMTPUsername3"
        Me.txtSMTPUsername3.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername3.TabIndex = 1
        '
        'btnFBDOutgoing3
        '
        Me.btnFBDOutgoing3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing3.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing3.Name = "btnFBDOutgoing3"
        Me.btnFBDOutgoing3.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing3.TabIndex = 6
        Me.btnFBDOutgoing3.Text = ".."
        Me.btnFBDOutgoing3.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(46, 252)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(142, 13)
        Me.Label156.TabIndex = 91
        Me.Label156.Text = "Save emails into date folders"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(46, 224)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(164, 13)
        Me.Label157.TabIndex = 90
        Me.Label157.Text = "Connect to server time (Seconds)"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(46, 196)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(74, 13)
        Me.Label158.TabIndex = 89
        Me.Label158.Text = "Error Directory"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(46, 168)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(95, 13)
        Me.Label159.TabIndex = 88
        Me.Label159.Text = "Outgoing Directory"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(46, 140)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(26, 13)
        Me.Label160.TabIndex = 87
        Me.Label160.Text = "Port"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(46, 112)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(38, 13)
        Me.Label161.TabIndex = 86
        Me.Label161.Text = "Server"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(46, 84)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(53, 13)
        Me.Label162.TabIndex = 85
        Me.Label162.Text = "Password"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(46, 56)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(55, 13)
        Me.Label163.TabIndex = 84
        Me.Label163.Text = "Username"
        '
        'txtSMTPOutgoing3
        '
        Me.txtSMTPOutgoing3.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing3.Name = "txtSMTPOutgoing3"
        Me.txtSMTPOutgoing3.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing3.TabIndex = 5
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(46, 28)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(79, 13)
        Me.Label164.TabIndex = 82
        Me.Label164.Text = "SMTP Enabled"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.chckSMTPDeleteFile4)
        Me.TabPage14.Controls.Add(Me.Label165)
        Me.TabPage14.Controls.Add(Me.chckSMTPSaveEmails4)
        Me.TabPage14.Controls.Add(Me.chckSMTPEnabled4)
        Me.TabPage14.Controls.Add(Me.btnFBDError4)
        Me.TabPage14.Controls.Add(Me.txtSMTPError4)
        Me.TabPage14.Controls.Add(Me.txtSMTPSeconds4)
        Me.TabPage14.Controls.Add(Me.txtSMTPPort4)
        Me.TabPage14.Controls.Add(Me.txtSMTPServer4)
        Me.TabPage14.Controls.Add(Me.txtSMTPPassword4)
        Me.TabPage14.Controls.Add(Me.txtSMTPUsername4)
        Me.TabPage14.Controls.Add(Me.btnFBDOutgoing4)
        Me.TabPage14.Controls.Add(Me.Label166)
        Me.TabPage14.Controls.Add(Me.Label167)
        Me.TabPage14.Controls.Add(Me.Label168)
        Me.TabPage14.Controls.Add(Me.Label169)
        Me.TabPage14.Controls.Add(Me.Label170)
        Me.TabPage14.Controls.Add(Me.Label171)
        Me.TabPage14.Controls.Add(Me.Label172)
        Me.TabPage14.Controls.Add(Me.Label173)
        Me.TabPage14.Controls.Add(Me.txtSMTPOutgoing4)
        Me.TabPage14.Controls.Add(Me.Label174)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(627, 359)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "SMTP (4)"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile4
        '
        Me.chckSMTPDeleteFile4.AutoSize = True
        Me.chckSMTPDeleteFile4.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile4.Name = "chckSMTPDeleteFile4"
        Me.chckSMTPDeleteFile4.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile4.TabIndex = 11
        Me.chckSMTPDeleteFile4.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(46, 281)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(174, 13)
        Me.Label165.TabIndex = 102
        Me.Label165.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails4
        '
        Me.chckSMTPSaveEmails4.AutoSize = True
        Me.chckSMTPSaveEmails4.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails4.Name = "chckSMTPSaveEmails4"
        Me.chckSMTPSaveEmails4.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails4.TabIndex = 10
        Me.chckSMTPSaveEmails4.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled4
        '
        Me.chckSMTPEnabled4.AutoSize = True
        Me.chckSMTPEnabled4.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled4.Name = "chckSMTPEnabled4"
        Me.chckSMTPEnabled4.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled4.TabIndex = 0
        Me.chckSMTPEnabled4.UseVisualStyleBackColor = True
        '
        'btnFBDError4
        '
        Me.btnFBDError4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError4.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError4.Name = "btnFBDError4"
        Me.btnFBDError4.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError4.TabIndex = 8
        Me.btnFBDError4.Text = ".."
        Me.btnFBDError4.UseVisualStyleBackColor = True
        '
        'txtSMTPError4
        '
        Me.txtSMTPError4.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError4.Name = "txtSMTPError4"
        Me.txtSMTPError4.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError4.TabIndex = 7
        '
        'txtSMTPSeconds4
        '
        Me.txtSMTPSeconds4.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds4.Name = "txtSMTPSeconds4"
        Me.txtSMTPSeconds4.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds4.TabIndex = 9
        '
        'txtSMTPPort4
        '
        Me.txtSMTPPort4.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort4.Name = "txtSMTPPort4"
        Me.txtSMTPPort4.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort4.TabIndex = 4
        '
        'txtSMTPServer4
        '
        Me.txtSMTPServer4.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer4.Name = "txtSMTPServer4"
        Me.txtSMTPServer4.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer4.TabIndex = 3
        '
        'txtSMTPPassword4
        '
        Me.txtSMTPPassword4.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword4.Name = "txtSMTPPassword4"
        Me.txtSMTPPassword4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword4.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword4.TabIndex = 2
        '
        'txtSMTPUsername4
        '
        Me.txtSMTPUsername4.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername4.Name = "txtSMTPUsername4"
        Me.txtSMTPUsername4.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername4.TabIndex = 1
        '
        'btnFBDOutgoing4
        '
        Me.btnFBDOutgoing4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing4.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing4.Name = "btnFBDOutgoing4"
        Me.btnFBDOutgoing4.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing4.TabIndex = 6
        Me.btnFBDOutgoing4.Text = ".."
        Me.btnFBDOutgoing4.UseVisualStyleBackColor = True
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(46, 252)
    End Sub
End Class
End Namespace
