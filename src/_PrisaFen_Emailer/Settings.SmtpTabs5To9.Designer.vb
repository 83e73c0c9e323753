Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSmtpTabs5To9()
        '
        'Label166
        '
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(142, 13)
        Me.Label166.TabIndex = 91
        Me.Label166.Text = "Save emails into date folders"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(46, 224)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(164, 13)
        Me.Label167.TabIndex = 90
        Me.Label167.Text = "Connect to server time (Seconds)"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(46, 196)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(74, 13)
        Me.Label168.TabIndex = 89
        Me.Label168.Text = "Error Directory"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(46, 168)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(95, 13)
        Me.Label169.TabIndex = 88
        Me.Label169.Text = "Outgoing Directory"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(46, 140)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(26, 13)
        Me.Label170.TabIndex = 87
        Me.Label170.Text = "Port"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(46, 112)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(38, 13)
        Me.Label171.TabIndex = 86
        Me.Label171.Text = "Server"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(46, 84)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(53, 13)
        Me.Label172.TabIndex = 85
        Me.Label172.Text = "Password"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(46, 56)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(55, 13)
        Me.Label173.TabIndex = 84
        Me.Label173.Text = "Username"
        '
        'txtSMTPOutgoing4
        '
        Me.txtSMTPOutgoing4.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing4.Name = "txtSMTPOutgoing4"
        Me.txtSMTPOutgoing4.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing4.TabIndex = 5
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(46, 28)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(79, 13)
        Me.Label174.TabIndex = 82
        Me.Label174.Text = "SMTP Enabled"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.chckSMTPDeleteFile5)
        Me.TabPage15.Controls.Add(Me.Label175)
        Me.TabPage15.Controls.Add(Me.chckSMTPSaveEmails5)
        Me.TabPage15.Controls.Add(Me.chckSMTPEnabled5)
        Me.TabPage15.Controls.Add(Me.btnFBDError5)
        Me.TabPage15.Controls.Add(Me.txtSMTPError5)
        Me.TabPage15.Controls.Add(Me.txtSMTPSeconds5)
        Me.TabPage15.Controls.Add(Me.txtSMTPPort5)
        Me.TabPage15.Controls.Add(Me.txtSMTPServer5)
        Me.TabPage15.Controls.Add(Me.txtSMTPPassword5)
        Me.TabPage15.Controls.Add(Me.txtSMTPUsername5)
        Me.TabPage15.Controls.Add(Me.btnFBDOutgoing5)
        Me.TabPage15.Controls.Add(Me.Label176)
        Me.TabPage15.Controls.Add(Me.Label177)
        Me.TabPage15.Controls.Add(Me.Label178)
        Me.TabPage15.Controls.Add(Me.Label179)
        Me.TabPage15.Controls.Add(Me.Label180)
        Me.TabPage15.Controls.Add(Me.Label181)
        Me.TabPage15.Controls.Add(Me.Label182)
        Me.TabPage15.Controls.Add(Me.Label183)
        Me.TabPage15.Controls.Add(Me.txtSMTPOutgoing5)
        Me.TabPage15.Controls.Add(Me.Label184)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(627, 359)
        Me.TabPage15.TabIndex = 4
        Me.TabPage15.Text = "SMTP (5)"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile5
        '
        Me.chckSMTPDeleteFile5.AutoSize = True
        Me.chckSMTPDeleteFile5.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile5.Name = "chckSMTPDeleteFile5"
        Me.chckSMTPDeleteFile5.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile5.TabIndex = 11
        Me.chckSMTPDeleteFile5.UseVisualStyleBackColor = True
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(46, 281)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(174, 13)
        Me.Label175.TabIndex = 102
        Me.Label175.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails5
        '
        Me.chckSMTPSaveEmails5.AutoSize = True
        Me.chckSMTPSaveEmails5.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails5.Name = "chckSMTPSaveEmails5"
        Me.chckSMTPSaveEmails5.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails5.TabIndex = 10
        Me.chckSMTPSaveEmails5.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled5
        '
        Me.chckSMTPEnabled5.AutoSize = True
        Me.chckSMTPEnabled5.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled5.Name = "chckSMTPEnabled5"
        Me.chckSMTPEnabled5.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled5.TabIndex = 0
        Me.chckSMTPEnabled5.UseVisualStyleBackColor = True
        '
        'btnFBDError5
        '
        Me.btnFBDError5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError5.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError5.Name = "btnFBDError5"
        Me.btnFBDError5.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError5.TabIndex = 8
        Me.btnFBDError5.Text = ".."
        Me.btnFBDError5.UseVisualStyleBackColor = True
        '
        'txtSMTPError5
        '
        Me.txtSMTPError5.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError5.Name = "txtSMTPError5"
        Me.txtSMTPError5.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError5.TabIndex = 7
        '
        'txtSMTPSeconds5
        '
        Me.txtSMTPSeconds5.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds5.Name = "txtSMTPSeconds5"
        Me.txtSMTPSeconds5.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds5.TabIndex = 9
        '
        'txtSMTPPort5
        '
        Me.txtSMTPPort5.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort5.Name = "txtSMTPPort5"
        Me.txtSMTPPort5.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort5.TabIndex = 4
        '
        'txtSMTPServer5
        '
        Me.txtSMTPServer5.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer5.Name = "txtSMTPServer5"
        Me.txtSMTPServer5.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer5.TabIndex = 3
        '
        'txtSMTPPassword5
        '
        Me.txtSMTPPassword5.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword5.Name = "txtSMTPPassword5"
        Me.txtSMTPPassword5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword5.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword5.TabIndex = 2
        '
        'txtSMTPUsername5
        '
        Me.txtSMTPUsername5.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername5.Name = "txtSMTPUsername5"
        Me.txtSMTPUsername5.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername5.TabIndex = 1
        '
        'btnFBDOutgoing5
        '
        Me.btnFBDOutgoing5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing5.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing5.Name = "btnFBDOutgoing5"
        Me.btnFBDOutgoing5.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing5.TabIndex = 6
        Me.btnFBDOutgoing5.Text = ".."
        Me.btnFBDOutgoing5.UseVisualStyleBackColor = True
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(46, 252)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(142, 13)
        Me.Label176.TabIndex = 91
        Me.Label176.Text = "Save emails into date folders"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(46, 224)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(164, 13)
        Me.Label177.TabIndex = 90
        Me.Label177.Text = "Connect to server time (Seconds)"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(46, 196)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(74, 13)
        Me.Label178.TabIndex = 89
        Me.Label178.Text = "Error Directory"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(46, 168)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(95, 13)
        Me.Label179.TabIndex = 88
        Me.Label179.Text = "Outgoing Directory"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(46, 140)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(26, 13)
        Me.Label180.TabIndex = 87
        Me.Label180.Text = "Port"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(46, 112)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(38, 13)
        Me.Label181.TabIndex = 86
        Me.Label181.Text = "Server"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(46, 84)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(53, 13)
        Me.Label182.TabIndex = 85
        Me.Label182.Text = "Password"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(46, 56)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(55, 13)
        Me.Label183.TabIndex = 84
        Me.Label183.Text = "Username"
        '
        'txtSMTPOutgoing5
        '
        Me.txtSMTPOutgoing5.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing5.Name = "txtSMTPOutgoing5"
        Me.txtSMTPOutgoing5.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing5.TabIndex = 5
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(46, 28)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(79, 13)
        Me.Label184.TabIndex = 82
        Me.Label184.Text = "SMTP Enabled"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.chckSMTPDeleteFile6)
        Me.TabPage16.Controls.Add(Me.Label185)
        Me.TabPage16.Controls.Add(Me.chckSMTPSaveEmails6)
        Me.TabPage16.Controls.Add(Me.chckSMTPEnabled6)
        Me.TabPage16.Controls.Add(Me.btnFBDError6)
        Me.TabPage16.Controls.Add(Me.txtSMTPError6)
        Me.TabPage16.Controls.Add(Me.txtSMTPSeconds6)
        Me.TabPage16.Controls.Add(Me.txtSMTPPort6)
        Me.TabPage16.Controls.Add(Me.txtSMTPServer6)
        Me.TabPage16.Controls.Add(Me.txtSMTPPassword6)
        Me.TabPage16.Controls.Add(Me.txtSMTPUsername6)
        Me.TabPage16.Controls.Add(Me.btnFBDOutgoing6)
        Me.TabPage16.Controls.Add(Me.Label186)
        Me.TabPage16.Controls.Add(Me.Label187)
        Me.TabPage16.Controls.Add(Me.Label188)
        Me.TabPage16.Controls.Add(Me.Label189)
        Me.TabPage16.Controls.Add(Me.Label190)
        Me.TabPage16.Controls.Add(Me.Label191)
        Me.TabPage16.Controls.Add(Me.Label192)
        Me.TabPage16.Controls.Add(Me.Label193)
        Me.TabPage16.Controls.Add(Me.txtSMTPOutgoing6)
        Me.TabPage16.Controls.Add(Me.Label194)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(627, 359)
        Me.TabPage16.TabIndex = 5
        Me.TabPage16.Text = "SMTP (6)"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile6
        '
        Me.chckSMTPDeleteFile6.AutoSize = True
        Me.chckSMTPDeleteFile6.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile6.Name = "chckSMTPDeleteFile6"
        Me.chckSMTPDeleteFile6.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile6.TabIndex = 11
        Me.chckSMTPDeleteFile6.UseVisualStyleBackColor = True
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(46, 281)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(174, 13)
        Me.Label185.TabIndex = 102
        Me.Label185.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails6
        '
        Me.chckSMTPSaveEmails6.AutoSize = True
        Me.chckSMTPSaveEmails6.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails6.Name = "chckSMTPSaveEmails6"
        Me.chckSMTPSaveEmails6.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails6.TabIndex = 10
        Me.chckSMTPSaveEmails6.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled6
        '
        Me.chckSMTPEnabled6.AutoSize = True
        Me.chckSMTPEnabled6.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled6.Name = "chckSMTPEnabled6"
        Me.chckSMTPEnabled6.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled6.TabIndex = 0
        Me.chckSMTPEnabled6.UseVisualStyleBackColor = True
        '
        'btnFBDError6
        '
        Me.btnFBDError6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError6.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError6.Name = "btnFBDError6"
        Me.btnFBDError6.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError6.TabIndex = 8
        Me.btnFBDError6.Text = ".."
        Me.btnFBDError6.UseVisualStyleBackColor = True
        '
        'txtSMTPError6
        '
        Me.txtSMTPError6.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError6.Name = "txtSMTPError6"
        Me.txtSMTPError6.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError6.TabIndex = 7
        '
        'txtSMTPSeconds6
        '
        Me.txtSMTPSeconds6.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds6.Name = "txtSMTPSeconds6"
        Me.txtSMTPSeconds6.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds6.TabIndex = 9
        '
        'txtSMTPPort6
        '
        Me.txtSMTPPort6.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort6.Name = "txtSMTPPort6"
        Me.txtSMTPPort6.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort6.TabIndex = 4
        '
        'txtSMTPServer6
        '
        Me.txtSMTPServer6.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer6.Name = "txtSMTPServer6"
        Me.txtSMTPServer6.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer6.TabIndex = 3
        '
        'txtSMTPPassword6
        '
        Me.txtSMTPPassword6.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword6.Name = "txtSMTPPassword6"
        Me.txtSMTPPassword6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword6.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword6.TabIndex = 2
        '
        'txtSMTPUsername6
        '
        Me.txtSMTPUsername6.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername6.Name = "txtSMTPUsername6"
        Me.txtSMTPUsername6.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername6.TabIndex = 1
        '
        'btnFBDOutgoing6
        '
        Me.btnFBDOutgoing6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing6.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing6.Name = "btnFBDOutgoing6"
        Me.btnFBDOutgoing6.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing6.TabIndex = 6
        Me.btnFBDOutgoing6.Text = ".."
        Me.btnFBDOutgoing6.UseVisualStyleBackColor = True
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(46, 252)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(142, 13)
        Me.Label186.TabIndex = 91
        Me.Label186.Text = "Save emails into date folders"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(46, 224)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(164, 13)
        Me.Label187.TabIndex = 90
        Me.Label187.Text = "Connect to server time (Seconds)"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(46, 196)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(74, 13)
        Me.Label188.TabIndex = 89
        Me.Label188.Text = "Error Directory"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(46, 168)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(95, 13)
        Me.Label189.TabIndex = 88
        Me.Label189.Text = "Outgoing Directory"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(46, 140)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(26, 13)
        Me.Label190.TabIndex = 87
        Me.Label190.Text = "Port"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(46, 112)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(38, 13)
        Me.Label191.TabIndex = 86
        Me.Label191.Text = "Server"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(46, 84)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(53, 13)
        Me.Label192.TabIndex = 85
        Me.Label192.Text = "Password"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(46, 56)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(55, 13)
        Me.Label193.TabIndex = 84
        Me.Label193.Text = "Username"
        '
        'txtSMTPOutgoing6
        '
        Me.txtSMTPOutgoing6.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing6.Name = "txtSMTPOutgoing6"
        Me.txtSMTPOutgoing6.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing6.TabIndex = 5
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(46, 28)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(79, 13)
        Me.Label194.TabIndex = 82
        Me.Label194.Text = "SMTP Enabled"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.chckSMTPDeleteFile7)
        Me.TabPage17.Controls.Add(Me.Label195)
        Me.TabPage17.Controls.Add(Me.chckSMTPSaveEmails7)
        Me.TabPage17.Controls.Add(Me.chckSMTPEnabled7)
        Me.TabPage17.Controls.Add(Me.btnFBDError7)
        Me.TabPage17.Controls.Add(Me.txtSMTPError7)
        Me.TabPage17.Controls.Add(Me.txtSMTPSeconds7)
        Me.TabPage17.Controls.Add(Me.txtSMTPPort7)
        Me.TabPage17.Controls.Add(Me.txtSMTPServer7)
        Me.TabPage17.Controls.Add(Me.txtSMTPPassword7)
        Me.TabPage17.Controls.Add(Me.txtSMTPUsername7)
        Me.TabPage17.Controls.Add(Me.btnFBDOutgoing7)
        Me.TabPage17.Controls.Add(Me.Label196)
        Me.TabPage17.Controls.Add(Me.Label197)
        Me.TabPage17.Controls.Add(Me.Label198)
        Me.TabPage17.Controls.Add(Me.Label199)
        Me.TabPage17.Controls.Add(Me.Label200)
        Me.TabPage17.Controls.Add(Me.Label201)
        Me.TabPage17.Controls.Add(Me.Label202)
        Me.TabPage17.Controls.Add(Me.Label203)
        Me.TabPage17.Controls.Add(Me.txtSMTPOutgoing7)
        Me.TabPage17.Controls.Add(Me.Label204)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(627, 359)
        Me.TabPage17.TabIndex = 6
        Me.TabPage17.Text = "SMTP (7)"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile7
        '
        Me.chckSMTPDeleteFile7.AutoSize = True
        Me.chckSMTPDeleteFile7.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile7.Name = "chckSMTPDeleteFile7"
        Me.chckSMTPDeleteFile7.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile7.TabIndex = 11
        Me.chckSMTPDeleteFile7.UseVisualStyleBackColor = True
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(46, 281)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(174, 13)
        Me.Label195.TabIndex = 102
        Me.Label195.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails7
        '
        Me.chckSMTPSaveEmails7.AutoSize = True
        Me.chckSMTPSaveEmails7.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails7.Name = "chckSMTPSaveEmails7"
        Me.chckSMTPSaveEmails7.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails7.TabIndex = 10
        Me.chckSMTPSaveEmails7.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled7
        '
        Me.chckSMTPEnabled7.AutoSize = True
        Me.chckSMTPEnabled7.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled7.Name = "chckSMTPEnabled7"
        Me.chckSMTPEnabled7.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled7.TabIndex = 0
        Me.chckSMTPEnabled7.UseVisualStyleBackColor = True
        '
        'btnFBDError7
        '
        Me.btnFBDError7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError7.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError7.Name = "btnFBDError7"
        Me.btnFBDError7.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError7.TabIndex = 8
        Me.btnFBDError7.Text = ".."
        Me.btnFBDError7.UseVisualStyleBackColor = True
        '
        'txtSMTPError7
        '
        Me.txtSMTPError7.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError7.Name = "txtSMTPError7"
        Me.txtSMTPError7.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError7.TabIndex = 7
        '
        'txtSMTPSeconds7
        '
        Me.txtSMTPSeconds7.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds7.Name = "txtSMTPSeconds7"
        Me.txtSMTPSeconds7.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds7.TabIndex = 9
        '
        'txtSMTPPort7
        '
        Me.txtSMTPPort7.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort7.Name = "txtSMTPPort7"
        Me.txtSMTPPort7.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort7.TabIndex = 4
        '
        'txtSMTPServer7
        '
        Me.txtSMTPServer7.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer7.Name = "txtSMTPServer7"
        Me.txtSMTPServer7.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer7.TabIndex = 3
        '
        'txtSMTPPassword7
        '
        Me.txtSMTPPassword7.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword7.Name = "txtSMTPPassword7"
        Me.txtSMTPPassword7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword7.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword7.TabIndex = 2
        '
        'txtSMTPUsername7
        '
        Me.txtSMTPUsername7.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername7.Name = "txtSMTPUsername7"
        Me.txtSMTPUsername7.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername7.TabIndex = 1
        '
        'btnFBDOutgoing7
        '
        Me.btnFBDOutgoing7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing7.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing7.Name = "btnFBDOutgoing7"
        Me.btnFBDOutgoing7.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing7.TabIndex = 6
        Me.btnFBDOutgoing7.Text = ".."
        Me.btnFBDOutgoing7.UseVisualStyleBackColor = True
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(46, 252)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(142, 13)
        Me.Label196.TabIndex = 91
        Me.Label196.Text = "Save emails into date folders"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(46, 224)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(164, 13)
        Me.Label197.TabIndex = 90
        Me.Label197.Text = "Connect to server time (Seconds)"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(46, 196)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(74, 13)
        Me.Label198.TabIndex = 89
        Me.Label198.Text = "Error Directory"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(46, 168)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(95, 13)
        Me.Label199.TabIndex = 88
        Me.Label199.Text = "Outgoing Directory"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(46, 140)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(26, 13)
        Me.Label200.TabIndex = 87
        Me.Label200.Text = "Port"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(46, 112)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(38, 13)
        Me.Label201.TabIndex = 86
        Me.Label201.Text = "Server"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Location = New System.Drawing.Point(46, 84)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(53, 13)
        Me.Label202.TabIndex = 85
        Me.Label202.Text = "Password"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(46, 56)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(55, 13)
        Me.Label203.TabIndex = 84
        Me.Label203.Text = "Username"
        '
        'txtSMTPOutgoing7
        '
        Me.txtSMTPOutgoing7.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing7.Name = "txtSMTPOutgoing7"
        Me.txtSMTPOutgoing7.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing7.TabIndex = 5
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(46, 28)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(79, 13)
        Me.Label204.TabIndex = 82
        Me.Label204.Text = "SMTP Enabled"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.chckSMTPDeleteFile8)
        Me.TabPage18.Controls.Add(Me.Label205)
        Me.TabPage18.Controls.Add(Me.chckSMTPSaveEmails8)
        Me.TabPage18.Controls.Add(Me.chckSMTPEnabled8)
        Me.TabPage18.Controls.Add(Me.btnFBDError8)
        Me.TabPage18.Controls.Add(Me.txtSMTPError8)
        Me.TabPage18.Controls.Add(Me.txtSMTPSeconds8)
        Me.TabPage18.Controls.Add(Me.txtSMTPPort8)
        Me.TabPage18.Controls.Add(Me.txtSMTPServer8)
        Me.TabPage18.Controls.Add(Me.txtSMTPPassword8)
        Me.TabPage18.Controls.Add(Me.txtSMTPUsername8)
        Me.TabPage18.Controls.Add(Me.btnFBDOutgoing8)
        Me.TabPage18.Controls.Add(Me.Label206)
        Me.TabPage18.Controls.Add(Me.Label207)
        Me.TabPage18.Controls.Add(Me.Label208)
        Me.TabPage18.Controls.Add(Me.Label209)
        Me.TabPage18.Controls.Add(Me.Label210)
        Me.TabPage18.Controls.Add(Me.Label211)
        Me.TabPage18.Controls.Add(Me.Label212)
        Me.TabPage18.Controls.Add(Me.Label213)
        Me.TabPage18.Controls.Add(Me.txtSMTPOutgoing8)
        Me.TabPage18.Controls.Add(Me.Label214)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(627, 359)
        Me.TabPage18.TabIndex = 7
        Me.TabPage18.Text = "SMTP (8)"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile8
        '
        Me.chckSMTPDeleteFile8.AutoSize = True
        Me.chckSMTPDeleteFile8.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile8.Name = "chckSMTPDeleteFile8"
        Me.chckSMTPDeleteFile8.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile8.TabIndex = 11
        Me.chckSMTPDeleteFile8.UseVisualStyleBackColor = True
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(46, 281)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(174, 13)
        Me.Label205.TabIndex = 102
        Me.Label205.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails8
        '
        Me.chckSMTPSaveEmails8.AutoSize = True
        Me.chckSMTPSaveEmails8.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails8.Name = "chckSMTPSaveEmails8"
        Me.chckSMTPSaveEmails8.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails8.TabIndex = 10
        Me.chckSMTPSaveEmails8.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled8
        '
        Me.chckSMTPEnabled8.AutoSize = True
        Me.chckSMTPEnabled8.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled8.Name = "chckSMTPEnabled8"
        Me.chckSMTPEnabled8.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled8.TabIndex = 0
        Me.chckSMTPEnabled8.UseVisualStyleBackColor = True
        '
        'btnFBDError8
        '
        Me.btnFBDError8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError8.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError8.Name = "btnFBDError8"
        Me.btnFBDError8.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError8.TabIndex = 8
        Me.btnFBDError8.Text = ".."
        Me.btnFBDError8.UseVisualStyleBackColor = True
        '
        'txtSMTPError8
        '
        Me.txtSMTPError8.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError8.Name = "txtSMTPError8"
        Me.txtSMTPError8.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError8.TabIndex = 7
        '
        'txtSMTPSeconds8
        '
        Me.txtSMTPSeconds8.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds8.Name = "txtSMTPSeconds8"
        Me.txtSMTPSeconds8.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds8.TabIndex = 9
        '
        'txtSMTPPort8
        '
        Me.txtSMTPPort8.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort8.Name = "txtSMTPPort8"
        Me.txtSMTPPort8.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort8.TabIndex = 4
        '
        'txtSMTPServer8
        '
        Me.txtSMTPServer8.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer8.Name = "txtSMTPServer8"
        Me.txtSMTPServer8.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer8.TabIndex = 3
        '
        'txtSMTPPassword8
        '
        Me.txtSMTPPassword8.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword8.Name = "txtSMTPPassword8"
        Me.txtSMTPPassword8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword8.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword8.TabIndex = 2
        '
        'txtSMTPUsername8
        '
        Me.txtSMTPUsername8.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername8.Name = "txtSMTPUsername8"
        Me.txtSMTPUsername8.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername8.TabIndex = 1
        '
        'btnFBDOutgoing8
        '
        Me.btnFBDOutgoing8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing8.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing8.Name = "btnFBDOutgoing8"
        Me.btnFBDOutgoing8.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing8.TabIndex = 6
        Me.btnFBDOutgoing8.Text = ".."
        Me.btnFBDOutgoing8.UseVisualStyleBackColor = True
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(46, 252)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(142, 13)
        Me.Label206.TabIndex = 91
        Me.Label206.Text = "Save emails into date folders"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(46, 224)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(164, 13)
        Me.Label207.TabIndex = 90
        Me.Label207.Text = "Connect to server time (Seconds)"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(46, 196)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(74, 13)
        Me.Label208.TabIndex = 89
        Me.Label208.Text = "Error Directory"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(46, 168)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(95, 13)
        Me.Label209.TabIndex = 88
        Me.Label209.Text = "Outgoing Directory"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(46, 140)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(26, 13)
        Me.Label210.TabIndex = 87
        Me.Label210.Text = "Port"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(46, 112)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(38, 13)
        Me.Label211.TabIndex = 86
        Me.Label211.Text = "Server"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(46, 84)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(53, 13)
        Me.Label212.TabIndex = 85
        Me.Label212.Text = "Password"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(46, 56)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(55, 13)
        Me.Label213.TabIndex = 84
        Me.Label213.Text = "Username"
        '
        'txtSMTPOutgoing8
        '
        Me.txtSMTPOutgoing8.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing8.Name = "txtSMTPOutgoing8"
        Me.txtSMTPOutgoing8.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing8.TabIndex = 5
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(46, 28)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(79, 13)
        Me.Label214.TabIndex = 82
        Me.Label214.Text = "SMTP Enabled"
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.chckSMTPDeleteFile9)
        Me.TabPage19.Controls.Add(Me.Label215)
        Me.TabPage19.Controls.Add(Me.chckSMTPSaveEmails9)
        Me.TabPage19.Controls.Add(Me.chckSMTPEnabled9)
        Me.TabPage19.Controls.Add(Me.btnFBDError9)
        Me.TabPage19.Controls.Add(Me.txtSMTPError9)
        Me.TabPage19.Controls.Add(Me.txtSMTPSeconds9)
        Me.TabPage19.Controls.Add(Me.txtSMTPPort9)
        Me.TabPage19.Controls.Add(Me.txtSMTPServer9)
        Me.TabPage19.Controls.Add(Me.txtSMTPPassword9)
        Me.TabPage19.Controls.Add(Me.txtSMTPUsername9)
        Me.TabPage19.Controls.Add(Me.btnFBDOutgoing9)
        Me.TabPage19.Controls.Add(Me.Label216)
        Me.TabPage19.Controls.Add(Me.Label217)
        Me.TabPage19.Controls.Add(Me.Label218)
        Me.TabPage19.Controls.Add(Me.Label219)
        Me.TabPage19.Controls.Add(Me.Label220)
        Me.TabPage19.Controls.Add(Me.Label221)
        Me.TabPage19.Controls.Add(Me.Label222)
        Me.TabPage19.Controls.Add(Me.Label223)
        Me.TabPage19.Controls.Add(Me.txtSMTPOutgoing9)
        Me.TabPage19.Controls.Add(Me.Label224)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(627, 359)
        Me.TabPage19.TabIndex = 8
        Me.TabPage19.Text = "SMTP (9)"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'chckSMTPDeleteFile9
        '
        Me.chckSMTPDeleteFile9.AutoSize = True
        Me.chckSMTPDeleteFile9.Location = New System.Drawing.Point(244, 281)
        Me.chckSMTPDeleteFile9.Name = "chckSMTPDeleteFile9"
        Me.chckSMTPDeleteFile9.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPDeleteFile9.TabIndex = 11
        Me.chckSMTPDeleteFile9.UseVisualStyleBackColor = True
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(46, 281)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(174, 13)
        Me.Label215.TabIndex = 102
        Me.Label215.Text = "Delete message from local machine"
        '
        'chckSMTPSaveEmails9
        '
        Me.chckSMTPSaveEmails9.AutoSize = True
        Me.chckSMTPSaveEmails9.Location = New System.Drawing.Point(244, 252)
        Me.chckSMTPSaveEmails9.Name = "chckSMTPSaveEmails9"
        Me.chckSMTPSaveEmails9.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPSaveEmails9.TabIndex = 10
        Me.chckSMTPSaveEmails9.UseVisualStyleBackColor = True
        '
        'chckSMTPEnabled9
        '
        Me.chckSMTPEnabled9.AutoSize = True
        Me.chckSMTPEnabled9.Location = New System.Drawing.Point(244, 28)
        Me.chckSMTPEnabled9.Name = "chckSMTPEnabled9"
        Me.chckSMTPEnabled9.Size = New System.Drawing.Size(15, 14)
        Me.chckSMTPEnabled9.TabIndex = 0
        Me.chckSMTPEnabled9.UseVisualStyleBackColor = True
        '
        'btnFBDError9
        '
        Me.btnFBDError9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDError9.Location = New System.Drawing.Point(513, 191)
        Me.btnFBDError9.Name = "btnFBDError9"
        Me.btnFBDError9.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDError9.TabIndex = 8
        Me.btnFBDError9.Text = ".."
        Me.btnFBDError9.UseVisualStyleBackColor = True
        '
        'txtSMTPError9
        '
        Me.txtSMTPError9.Location = New System.Drawing.Point(244, 193)
        Me.txtSMTPError9.Name = "txtSMTPError9"
        Me.txtSMTPError9.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPError9.TabIndex = 7
        '
        'txtSMTPSeconds9
        '
        Me.txtSMTPSeconds9.Location = New System.Drawing.Point(244, 221)
        Me.txtSMTPSeconds9.Name = "txtSMTPSeconds9"
        Me.txtSMTPSeconds9.Size = New System.Drawing.Size(30, 20)
        Me.txtSMTPSeconds9.TabIndex = 9
        '
        'txtSMTPPort9
        '
        Me.txtSMTPPort9.Location = New System.Drawing.Point(244, 137)
        Me.txtSMTPPort9.Name = "txtSMTPPort9"
        Me.txtSMTPPort9.Size = New System.Drawing.Size(39, 20)
        Me.txtSMTPPort9.TabIndex = 4
        '
        'txtSMTPServer9
        '
        Me.txtSMTPServer9.Location = New System.Drawing.Point(244, 109)
        Me.txtSMTPServer9.Name = "txtSMTPServer9"
        Me.txtSMTPServer9.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPServer9.TabIndex = 3
        '
        'txtSMTPPassword9
        '
        Me.txtSMTPPassword9.Location = New System.Drawing.Point(244, 81)
        Me.txtSMTPPassword9.Name = "txtSMTPPassword9"
        Me.txtSMTPPassword9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPPassword9.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPPassword9.TabIndex = 2
        '
        'txtSMTPUsername9
        '
        Me.txtSMTPUsername9.Location = New System.Drawing.Point(244, 53)
        Me.txtSMTPUsername9.Name = "txtSMTPUsername9"
        Me.txtSMTPUsername9.Size = New System.Drawing.Size(187, 20)
        Me.txtSMTPUsername9.TabIndex = 1
        '
        'btnFBDOutgoing9
        '
        Me.btnFBDOutgoing9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFBDOutgoing9.Location = New System.Drawing.Point(513, 163)
        Me.btnFBDOutgoing9.Name = "btnFBDOutgoing9"
        Me.btnFBDOutgoing9.Size = New System.Drawing.Size(21, 23)
        Me.btnFBDOutgoing9.TabIndex = 6
        Me.btnFBDOutgoing9.Text = ".."
        Me.btnFBDOutgoing9.UseVisualStyleBackColor = True
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(46, 252)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(142, 13)
        Me.Label216.TabIndex = 91
        Me.Label216.Text = "Save emails into date folders"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(46, 224)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(164, 13)
        Me.Label217.TabIndex = 90
        Me.Label217.Text = "Connect to server time (Seconds)"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(46, 196)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(74, 13)
        Me.Label218.TabIndex = 89
        Me.Label218.Text = "Error Directory"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(46, 168)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(95, 13)
        Me.Label219.TabIndex = 88
        Me.Label219.Text = "Outgoing Directory"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(46, 140)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(26, 13)
        Me.Label220.TabIndex = 87
        Me.Label220.Text = "Port"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(46, 112)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(38, 13)
        Me.Label221.TabIndex = 86
        Me.Label221.Text = "Server"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(46, 84)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(53, 13)
        Me.Label222.TabIndex = 85
        Me.Label222.Text = "Password"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(46, 56)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(55, 13)
        Me.Label223.TabIndex = 84
        Me.Label223.Text = "Username"
        '
        'txtSMTPOutgoing9
        '
        Me.txtSMTPOutgoing9.Location = New System.Drawing.Point(244, 165)
        Me.txtSMTPOutgoing9.Name = "txtSMTPOutgoing9"
        Me.txtSMTPOutgoing9.Size = New System.Drawing.Size(263, 20)
        Me.txtSMTPOutgoing9.TabIndex = 5
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(46, 28)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(79, 13)
        Me.Label224.TabIndex = 82
        Me.Label224.Text = "SMTP Enabled"
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.chckSMTPDeleteFile10)
        Me.TabPage20.Controls.Add(Me.Label225)
        Me.TabPage20.Controls.Add(Me.chckSMTPSaveEmails10)
        Me.TabPage20.Controls.Add(Me.chckSMTPEnabled10)
        Me.TabPage20.Controls.Add(Me.btnFBDError10)
        Me.TabPage20.Controls.Add(Me.txtSMTPError10)
        Me.TabPage20.Controls.Add(Me.txtSMTPSeconds10)
        Me.TabPage20.Controls.Add(Me.txtSMTPPort10)
        Me.TabPage20.Controls.Add(Me.txtSMTPServer10)
        Me.TabPage20.Controls.Add(Me.txtSMTPPassword10)
        Me.TabPage20.Controls.Add(Me.txtSMTPUsername10)
        Me.TabPage20.Controls.Add(Me.btnFBDOutgoing10)
        Me.TabPage20.Controls.Add(Me.Label226)
        Me.TabPage20.Controls.Add(Me.Label227)
        Me.TabPage20.Controls.Add(Me.Label228)
        Me.TabPage20.Controls.Add(Me.Label229)
        Me.TabPage20.Controls.Add(Me.Label230)
        Me.TabPage20.Controls.Add(Me.Label231)
        Me.TabPage20.Controls.Add(Me.Label232)
        Me.TabPage20.Controls.Add(Me.Label233)
        Me.TabPage20.Controls.Add(Me.txtSMTPOutgoing10)
        Me.TabPage20.Controls.Add(Me.Label234)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
    End Sub

End Class
End Namespace
