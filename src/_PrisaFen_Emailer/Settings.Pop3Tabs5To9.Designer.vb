Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePop3Tabs5To9()
        '
        'Label66
        '
        Me.Label66.Size = New System.Drawing.Size(138, 13)
        Me.Label66.TabIndex = 126
        Me.Label66.Text = "Delete message from server"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(33, 209)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(90, 13)
        Me.Label67.TabIndex = 125
        Me.Label67.Text = "Forward message"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(33, 237)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(126, 13)
        Me.Label68.TabIndex = 124
        Me.Label68.Text = "Forwarding email address"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(33, 293)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(132, 13)
        Me.Label69.TabIndex = 123
        Me.Label69.Text = "Get unread messages only"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(33, 17)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(74, 13)
        Me.Label70.TabIndex = 122
        Me.Label70.Text = "Pop3 Enabled"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(33, 265)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(174, 13)
        Me.Label71.TabIndex = 121
        Me.Label71.Text = "Connect To Server Time (Seconds)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(33, 153)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(95, 13)
        Me.Label72.TabIndex = 120
        Me.Label72.Text = "Incoming Directory"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button4)
        Me.TabPage5.Controls.Add(Me.txtPop3ForwardEmail5)
        Me.TabPage5.Controls.Add(Me.chckPop3SaveEmails5)
        Me.TabPage5.Controls.Add(Me.chckPop3Unread5)
        Me.TabPage5.Controls.Add(Me.chckPop3ForwardMessage5)
        Me.TabPage5.Controls.Add(Me.chckPop3DeleteMessage5)
        Me.TabPage5.Controls.Add(Me.txtpop3Port5)
        Me.TabPage5.Controls.Add(Me.txtpop3Server5)
        Me.TabPage5.Controls.Add(Me.txtpop3Password5)
        Me.TabPage5.Controls.Add(Me.btnIncoming5)
        Me.TabPage5.Controls.Add(Me.txtpop3UserName5)
        Me.TabPage5.Controls.Add(Me.chckPop3Enabled5)
        Me.TabPage5.Controls.Add(Me.txtPop3Seconds5)
        Me.TabPage5.Controls.Add(Me.txtPop3Incoming5)
        Me.TabPage5.Controls.Add(Me.Label73)
        Me.TabPage5.Controls.Add(Me.Label74)
        Me.TabPage5.Controls.Add(Me.Label75)
        Me.TabPage5.Controls.Add(Me.Label76)
        Me.TabPage5.Controls.Add(Me.Label77)
        Me.TabPage5.Controls.Add(Me.Label78)
        Me.TabPage5.Controls.Add(Me.Label79)
        Me.TabPage5.Controls.Add(Me.Label80)
        Me.TabPage5.Controls.Add(Me.Label81)
        Me.TabPage5.Controls.Add(Me.Label82)
        Me.TabPage5.Controls.Add(Me.Label83)
        Me.TabPage5.Controls.Add(Me.Label84)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(575, 389)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Pop3 (5)"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(359, 311)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(136, 23)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "Copy From Pop3 (1)"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail5
        '
        Me.txtPop3ForwardEmail5.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail5.Name = "txtPop3ForwardEmail5"
        Me.txtPop3ForwardEmail5.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail5.TabIndex = 9
        '
        'chckPop3SaveEmails5
        '
        Me.chckPop3SaveEmails5.AutoSize = True
        Me.chckPop3SaveEmails5.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails5.Name = "chckPop3SaveEmails5"
        Me.chckPop3SaveEmails5.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails5.TabIndex = 12
        Me.chckPop3SaveEmails5.UseVisualStyleBackColor = True
        '
        'chckPop3Unread5
        '
        Me.chckPop3Unread5.AutoSize = True
        Me.chckPop3Unread5.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread5.Name = "chckPop3Unread5"
        Me.chckPop3Unread5.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread5.TabIndex = 11
        Me.chckPop3Unread5.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage5
        '
        Me.chckPop3ForwardMessage5.AutoSize = True
        Me.chckPop3ForwardMessage5.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage5.Name = "chckPop3ForwardMessage5"
        Me.chckPop3ForwardMessage5.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage5.TabIndex = 8
        Me.chckPop3ForwardMessage5.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage5
        '
        Me.chckPop3DeleteMessage5.AutoSize = True
        Me.chckPop3DeleteMessage5.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage5.Name = "chckPop3DeleteMessage5"
        Me.chckPop3DeleteMessage5.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage5.TabIndex = 7
        Me.chckPop3DeleteMessage5.UseVisualStyleBackColor = True
        '
        'txtpop3Port5
        '
        Me.txtpop3Port5.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port5.Name = "txtpop3Port5"
        Me.txtpop3Port5.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port5.TabIndex = 4
        '
        'txtpop3Server5
        '
        Me.txtpop3Server5.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server5.Name = "txtpop3Server5"
        Me.txtpop3Server5.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server5.TabIndex = 3
        '
        'txtpop3Password5
        '
        Me.txtpop3Password5.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password5.Name = "txtpop3Password5"
        Me.txtpop3Password5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password5.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password5.TabIndex = 2
        '
        'btnIncoming5
        '
        Me.btnIncoming5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming5.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming5.Name = "btnIncoming5"
        Me.btnIncoming5.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming5.TabIndex = 6
        Me.btnIncoming5.Text = ".."
        Me.btnIncoming5.UseVisualStyleBackColor = True
        '
        'txtpop3UserName5
        '
        Me.txtpop3UserName5.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName5.Name = "txtpop3UserName5"
        Me.txtpop3UserName5.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName5.TabIndex = 1
        '
        'chckPop3Enabled5
        '
        Me.chckPop3Enabled5.AutoSize = True
        Me.chckPop3Enabled5.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled5.Name = "chckPop3Enabled5"
        Me.chckPop3Enabled5.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled5.TabIndex = 0
        Me.chckPop3Enabled5.UseVisualStyleBackColor = True
        '
        'txtPop3Seconds5
        '
        Me.txtPop3Seconds5.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds5.Name = "txtPop3Seconds5"
        Me.txtPop3Seconds5.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds5.TabIndex = 10
        '
        'txtPop3Incoming5
        '
        Me.txtPop3Incoming5.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming5.Name = "txtPop3Incoming5"
        Me.txtPop3Incoming5.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming5.TabIndex = 5
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(33, 321)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(142, 13)
        Me.Label73.TabIndex = 131
        Me.Label73.Text = "Save emails into date folders"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(33, 41)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(55, 13)
        Me.Label74.TabIndex = 130
        Me.Label74.Text = "Username"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(33, 69)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(53, 13)
        Me.Label75.TabIndex = 129
        Me.Label75.Text = "Password"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(33, 125)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(26, 13)
        Me.Label76.TabIndex = 128
        Me.Label76.Text = "Port"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(33, 97)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(69, 13)
        Me.Label77.TabIndex = 127
        Me.Label77.Text = "Server Name"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(33, 181)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(138, 13)
        Me.Label78.TabIndex = 126
        Me.Label78.Text = "Delete message from server"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(33, 209)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(90, 13)
        Me.Label79.TabIndex = 125
        Me.Label79.Text = "Forward message"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(33, 237)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(126, 13)
        Me.Label80.TabIndex = 124
        Me.Label80.Text = "Forwarding email address"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(33, 293)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(132, 13)
        Me.Label81.TabIndex = 123
        Me.Label81.Text = "Get unread messages only"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(33, 17)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(74, 13)
        Me.Label82.TabIndex = 122
        Me.Label82.Text = "Pop3 Enabled"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(33, 265)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(174, 13)
        Me.Label83.TabIndex = 121
        Me.Label83.Text = "Connect To Server Time (Seconds)"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(33, 153)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(95, 13)
        Me.Label84.TabIndex = 120
        Me.Label84.Text = "Incoming Directory"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button5)
        Me.TabPage6.Controls.Add(Me.txtPop3ForwardEmail6)
        Me.TabPage6.Controls.Add(Me.chckPop3SaveEmails6)
        Me.TabPage6.Controls.Add(Me.chckPop3Unread6)
        Me.TabPage6.Controls.Add(Me.chckPop3ForwardMessage6)
        Me.TabPage6.Controls.Add(Me.chckPop3DeleteMessage6)
        Me.TabPage6.Controls.Add(Me.txtpop3Port6)
        Me.TabPage6.Controls.Add(Me.txtpop3Server6)
        Me.TabPage6.Controls.Add(Me.txtpop3Password6)
        Me.TabPage6.Controls.Add(Me.btnIncoming6)
        Me.TabPage6.Controls.Add(Me.txtpop3UserName6)
        Me.TabPage6.Controls.Add(Me.chckPop3Enabled6)
        Me.TabPage6.Controls.Add(Me.txtPop3Seconds6)
        Me.TabPage6.Controls.Add(Me.txtPop3Incoming6)
        Me.TabPage6.Controls.Add(Me.Label85)
        Me.TabPage6.Controls.Add(Me.Label86)
        Me.TabPage6.Controls.Add(Me.Label87)
        Me.TabPage6.Controls.Add(Me.Label88)
        Me.TabPage6.Controls.Add(Me.Label89)
        Me.TabPage6.Controls.Add(Me.Label90)
        Me.TabPage6.Controls.Add(Me.Label91)
        Me.TabPage6.Controls.Add(Me.Label92)
        Me.TabPage6.Controls.Add(Me.Label93)
        Me.TabPage6.Controls.Add(Me.Label94)
        Me.TabPage6.Controls.Add(Me.Label95)
        Me.TabPage6.Controls.Add(Me.Label96)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(575, 389)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Pop3 (6)"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(359, 312)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(136, 23)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Copy From Pop3 (1)"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail6
        '
        Me.txtPop3ForwardEmail6.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail6.Name = "txtPop3ForwardEmail6"
        Me.txtPop3ForwardEmail6.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail6.TabIndex = 9
        '
        'chckPop3SaveEmails6
        '
        Me.chckPop3SaveEmails6.AutoSize = True
        Me.chckPop3SaveEmails6.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails6.Name = "chckPop3SaveEmails6"
        Me.chckPop3SaveEmails6.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails6.TabIndex = 12
        Me.chckPop3SaveEmails6.UseVisualStyleBackColor = True
        '
        'chckPop3Unread6
        '
        Me.chckPop3Unread6.AutoSize = True
        Me.chckPop3Unread6.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread6.Name = "chckPop3Unread6"
        Me.chckPop3Unread6.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread6.TabIndex = 11
        Me.chckPop3Unread6.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage6
        '
        Me.chckPop3ForwardMessage6.AutoSize = True
        Me.chckPop3ForwardMessage6.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage6.Name = "chckPop3ForwardMessage6"
        Me.chckPop3ForwardMessage6.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage6.TabIndex = 8
        Me.chckPop3ForwardMessage6.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage6
        '
        Me.chckPop3DeleteMessage6.AutoSize = True
        Me.chckPop3DeleteMessage6.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage6.Name = "chckPop3DeleteMessage6"
        Me.chckPop3DeleteMessage6.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage6.TabIndex = 7
        Me.chckPop3DeleteMessage6.UseVisualStyleBackColor = True
        '
        'txtpop3Port6
        '
        Me.txtpop3Port6.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port6.Name = "txtpop3Port6"
        Me.txtpop3Port6.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port6.TabIndex = 4
        '
        'txtpop3Server6
        '
        Me.txtpop3Server6.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server6.Name = "txtpop3Server6"
        Me.txtpop3Server6.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server6.TabIndex = 3
        '
        'txtpop3Password6
        '
        Me.txtpop3Password6.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password6.Name = "txtpop3Password6"
        Me.txtpop3Password6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password6.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password6.TabIndex = 2
        '
        'btnIncoming6
        '
        Me.btnIncoming6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming6.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming6.Name = "btnIncoming6"
        Me.btnIncoming6.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming6.TabIndex = 6
        Me.btnIncoming6.Text = ".."
        Me.btnIncoming6.UseVisualStyleBackColor = True
        '
        'txtpop3UserName6
        '
        Me.txtpop3UserName6.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName6.Name = "txtpop3UserName6"
        Me.txtpop3UserName6.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName6.TabIndex = 1
        '
        'chckPop3Enabled6
        '
        Me.chckPop3Enabled6.AutoSize = True
        Me.chckPop3Enabled6.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled6.Name = "chckPop3Enabled6"
        Me.chckPop3Enabled6.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled6.TabIndex = 0
        Me.chckPop3Enabled6.UseVisualStyleBackColor = True
        '
        'txtPop3Seconds6
        '
        Me.txtPop3Seconds6.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds6.Name = "txtPop3Seconds6"
        Me.txtPop3Seconds6.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds6.TabIndex = 10
        '
        'txtPop3Incoming6
        '
        Me.txtPop3Incoming6.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming6.Name = "txtPop3Incoming6"
        Me.txtPop3Incoming6.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming6.TabIndex = 5
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(33, 321)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(142, 13)
        Me.Label85.TabIndex = 131
        Me.Label85.Text = "Save emails into date folders"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(33, 41)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(55, 13)
        Me.Label86.TabIndex = 130
        Me.Label86.Text = "Username"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(33, 69)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(53, 13)
        Me.Label87.TabIndex = 129
        Me.Label87.Text = "Password"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(33, 125)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(26, 13)
        Me.Label88.TabIndex = 128
        Me.Label88.Text = "Port"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(33, 97)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(69, 13)
        Me.Label89.TabIndex = 127
        Me.Label89.Text = "Server Name"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(33, 181)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(138, 13)
        Me.Label90.TabIndex = 126
        Me.Label90.Text = "Delete message from server"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(33, 209)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(90, 13)
        Me.Label91.TabIndex = 125
        Me.Label91.Text = "Forward message"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(33, 237)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(126, 13)
        Me.Label92.TabIndex = 124
        Me.Label92.Text = "Forwarding email address"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(33, 293)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(132, 13)
        Me.Label93.TabIndex = 123
        Me.Label93.Text = "Get unread messages only"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(33, 17)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(74, 13)
        Me.Label94.TabIndex = 122
        Me.Label94.Text = "Pop3 Enabled"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(33, 265)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(174, 13)
        Me.Label95.TabIndex = 121
        Me.Label95.Text = "Connect To Server Time (Seconds)"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(33, 153)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(95, 13)
        Me.Label96.TabIndex = 120
        Me.Label96.Text = "Incoming Directory"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button6)
        Me.TabPage7.Controls.Add(Me.txtPop3ForwardEmail7)
        Me.TabPage7.Controls.Add(Me.chckPop3SaveEmails7)
        Me.TabPage7.Controls.Add(Me.chckPop3Unread7)
        Me.TabPage7.Controls.Add(Me.chckPop3ForwardMessage7)
        Me.TabPage7.Controls.Add(Me.chckPop3DeleteMessage7)
        Me.TabPage7.Controls.Add(Me.txtpop3Port7)
        Me.TabPage7.Controls.Add(Me.txtpop3Server7)
        Me.TabPage7.Controls.Add(Me.txtpop3Password7)
        Me.TabPage7.Controls.Add(Me.btnIncoming7)
        Me.TabPage7.Controls.Add(Me.txtpop3UserName7)
        Me.TabPage7.Controls.Add(Me.chckPop3Enabled7)
        Me.TabPage7.Controls.Add(Me.txtPop3Seconds7)
        Me.TabPage7.Controls.Add(Me.txtPop3Incoming7)
        Me.TabPage7.Controls.Add(Me.Label97)
        Me.TabPage7.Controls.Add(Me.Label98)
        Me.TabPage7.Controls.Add(Me.Label99)
        Me.TabPage7.Controls.Add(Me.Label100)
        Me.TabPage7.Controls.Add(Me.Label101)
        Me.TabPage7.Controls.Add(Me.Label102)
        Me.TabPage7.Controls.Add(Me.Label103)
        Me.TabPage7.Controls.Add(Me.Label104)
        Me.TabPage7.Controls.Add(Me.Label105)
        Me.TabPage7.Controls.Add(Me.Label106)
        Me.TabPage7.Controls.Add(Me.Label107)
        Me.TabPage7.Controls.Add(Me.Label108)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(575, 389)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Pop3 (7)"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(359, 311)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(136, 23)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Copy From Pop3 (1)"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail7
        '
        Me.txtPop3ForwardEmail7.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail7.Name = "txtPop3ForwardEmail7"
        Me.txtPop3ForwardEmail7.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail7.TabIndex = 9
        '
        'chckPop3SaveEmails7
        '
        Me.chckPop3SaveEmails7.AutoSize = True
        Me.chckPop3SaveEmails7.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails7.Name = "chckPop3SaveEmails7"
        Me.chckPop3SaveEmails7.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails7.TabIndex = 12
        Me.chckPop3SaveEmails7.UseVisualStyleBackColor = True
        '
        'chckPop3Unread7
        '
        Me.chckPop3Unread7.AutoSize = True
        Me.chckPop3Unread7.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread7.Name = "chckPop3Unread7"
        Me.chckPop3Unread7.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread7.TabIndex = 11
        Me.chckPop3Unread7.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage7
        '
        Me.chckPop3ForwardMessage7.AutoSize = True
        Me.chckPop3ForwardMessage7.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage7.Name = "chckPop3ForwardMessage7"
        Me.chckPop3ForwardMessage7.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage7.TabIndex = 8
        Me.chckPop3ForwardMessage7.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage7
        '
        Me.chckPop3DeleteMessage7.AutoSize = True
        Me.chckPop3DeleteMessage7.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage7.Name = "chckPop3DeleteMessage7"
        Me.chckPop3DeleteMessage7.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage7.TabIndex = 7
        Me.chckPop3DeleteMessage7.UseVisualStyleBackColor = True
        '
        'txtpop3Port7
        '
        Me.txtpop3Port7.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port7.Name = "txtpop3Port7"
        Me.txtpop3Port7.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port7.TabIndex = 4
        '
        'txtpop3Server7
        '
        Me.txtpop3Server7.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server7.Name = "txtpop3Server7"
        Me.txtpop3Server7.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server7.TabIndex = 3
        '
        'txtpop3Password7
        '
        Me.txtpop3Password7.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password7.Name = "txtpop3Password7"
        Me.txtpop3Password7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password7.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password7.TabIndex = 2
        '
        'btnIncoming7
        '
        Me.btnIncoming7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming7.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming7.Name = "btnIncoming7"
        Me.btnIncoming7.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming7.TabIndex = 6
        Me.btnIncoming7.Text = ".."
        Me.btnIncoming7.UseVisualStyleBackColor = True
        '
        'txtpop3UserName7
        '
        Me.txtpop3UserName7.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName7.Name = "txtpop3UserName7"
        Me.txtpop3UserName7.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName7.TabIndex = 1
        '
        'chckPop3Enabled7
        '
        Me.chckPop3Enabled7.AutoSize = True
        Me.chckPop3Enabled7.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled7.Name = "chckPop3Enabled7"
        Me.chckPop3Enabled7.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled7.TabIndex = 0
        Me.chckPop3Enabled7.UseVisualStyleBackColor = True
        '
        'txtPop3Seconds7
        '
        Me.txtPop3Seconds7.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds7.Name = "txtPop3Seconds7"
        Me.txtPop3Seconds7.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds7.TabIndex = 10
        '
        'txtPop3Incoming7
        '
        Me.txtPop3Incoming7.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming7.Name = "txtPop3Incoming7"
        Me.txtPop3Incoming7.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming7.TabIndex = 5
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(33, 321)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(142, 13)
        Me.Label97.TabIndex = 131
        Me.Label97.Text = "Save emails into date folders"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(33, 41)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(55, 13)
        Me.Label98.TabIndex = 130
        Me.Label98.Text = "Username"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(33, 69)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(53, 13)
        Me.Label99.TabIndex = 129
        Me.Label99.Text = "Password"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(33, 125)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(26, 13)
        Me.Label100.TabIndex = 128
        Me.Label100.Text = "Port"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(33, 97)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(69, 13)
        Me.Label101.TabIndex = 127
        Me.Label101.Text = "Server Name"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(33, 181)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(138, 13)
        Me.Label102.TabIndex = 126
        Me.Label102.Text = "Delete message from server"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(33, 209)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(90, 13)
        Me.Label103.TabIndex = 125
        Me.Label103.Text = "Forward message"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(33, 237)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(126, 13)
        Me.Label104.TabIndex = 124
        Me.Label104.Text = "Forwarding email address"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(33, 293)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(132, 13)
        Me.Label105.TabIndex = 123
        Me.Label105.Text = "Get unread messages only"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(33, 17)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(74, 13)
        Me.Label106.TabIndex = 122
        Me.Label106.Text = "Pop3 Enabled"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(33, 265)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(174, 13)
        Me.Label107.TabIndex = 121
        Me.Label107.Text = "Connect To Server Time (Seconds)"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(33, 153)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(95, 13)
        Me.Label108.TabIndex = 120
        Me.Label108.Text = "Incoming Directory"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button7)
        Me.TabPage8.Controls.Add(Me.txtPop3ForwardEmail8)
        Me.TabPage8.Controls.Add(Me.chckPop3SaveEmails8)
        Me.TabPage8.Controls.Add(Me.chckPop3Unread8)
        Me.TabPage8.Controls.Add(Me.chckPop3ForwardMessage8)
        Me.TabPage8.Controls.Add(Me.chckPop3DeleteMessage8)
        Me.TabPage8.Controls.Add(Me.txtpop3Port8)
        Me.TabPage8.Controls.Add(Me.txtpop3Server8)
        Me.TabPage8.Controls.Add(Me.txtpop3Password8)
        Me.TabPage8.Controls.Add(Me.btnIncoming8)
        Me.TabPage8.Controls.Add(Me.txtpop3UserName8)
        Me.TabPage8.Controls.Add(Me.chckPop3Enabled8)
        Me.TabPage8.Controls.Add(Me.txtPop3Seconds8)
        Me.TabPage8.Controls.Add(Me.txtPop3Incoming8)
        Me.TabPage8.Controls.Add(Me.Label109)
        Me.TabPage8.Controls.Add(Me.Label110)
        Me.TabPage8.Controls.Add(Me.Label111)
        Me.TabPage8.Controls.Add(Me.Label112)
        Me.TabPage8.Controls.Add(Me.Label113)
        Me.TabPage8.Controls.Add(Me.Label114)
        Me.TabPage8.Controls.Add(Me.Label115)
        Me.TabPage8.Controls.Add(Me.Label116)
        Me.TabPage8.Controls.Add(Me.Label117)
        Me.TabPage8.Controls.Add(Me.Label118)
        Me.TabPage8.Controls.Add(Me.Label119)
        Me.TabPage8.Controls.Add(Me.Label120)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(575, 389)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Pop3 (8)"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(359, 311)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(136, 23)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "Copy From Pop3 (1)"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail8
        '
        Me.txtPop3ForwardEmail8.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail8.Name = "txtPop3ForwardEmail8"
        Me.txtPop3ForwardEmail8.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail8.TabIndex = 9
        '
        'chckPop3SaveEmails8
        '
        Me.chckPop3SaveEmails8.AutoSize = True
        Me.chckPop3SaveEmails8.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails8.Name = "chckPop3SaveEmails8"
        Me.chckPop3SaveEmails8.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails8.TabIndex = 12
        Me.chckPop3SaveEmails8.UseVisualStyleBackColor = True
        '
        'chckPop3Unread8
        '
        Me.chckPop3Unread8.AutoSize = True
        Me.chckPop3Unread8.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread8.Name = "chckPop3Unread8"
        Me.chckPop3Unread8.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread8.TabIndex = 11
        Me.chckPop3Unread8.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage8
        '
        Me.chckPop3ForwardMessage8.AutoSize = True
        Me.chckPop3ForwardMessage8.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage8.Name = "chckPop3ForwardMessage8"
        Me.chckPop3ForwardMessage8.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage8.TabIndex = 8
        Me.chckPop3ForwardMessage8.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage8
        '
        Me.chckPop3DeleteMessage8.AutoSize = True
        Me.chckPop3DeleteMessage8.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage8.Name = "chckPop3DeleteMessage8"
        Me.chckPop3DeleteMessage8.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage8.TabIndex = 7
        Me.chckPop3DeleteMessage8.UseVisualStyleBackColor = True
        '
        'txtpop3Port8
        '
        Me.txtpop3Port8.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port8.Name = "txtpop3Port8"
        Me.txtpop3Port8.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port8.TabIndex = 4
        '
        'txtpop3Server8
        '
        Me.txtpop3Server8.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server8.Name = "txtpop3Server8"
        Me.txtpop3Server8.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server8.TabIndex = 3
        '
        'txtpop3Password8
        '
        Me.txtpop3Password8.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password8.Name = "txtpop3Password8"
        Me.txtpop3Password8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password8.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password8.TabIndex = 2
        '
        'btnIncoming8
        '
        Me.btnIncoming8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming8.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming8.Name = "btnIncoming8"
        Me.btnIncoming8.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming8.TabIndex = 6
        Me.btnIncoming8.Text = ".."
        Me.btnIncoming8.UseVisualStyleBackColor = True
        '
        'txtpop3UserName8
        '
        Me.txtpop3UserName8.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName8.Name = "txtpop3UserName8"
        Me.txtpop3UserName8.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName8.TabIndex = 1
        '
        'chckPop3Enabled8
        '
        Me.chckPop3Enabled8.AutoSize = True
        Me.chckPop3Enabled8.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled8.Name = "chckPop3Enabled8"
        Me.chckPop3Enabled8.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled8.TabIndex = 0
        Me.chckPop3Enabled8.UseVisualStyleBackColor = True
        '
        'txtPop3Seconds8
        '
        Me.txtPop3Seconds8.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds8.Name = "txtPop3Seconds8"
        Me.txtPop3Seconds8.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds8.TabIndex = 10
        '
        'txtPop3Incoming8
        '
        Me.txtPop3Incoming8.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming8.Name = "txtPop3Incoming8"
        Me.txtPop3Incoming8.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming8.TabIndex = 5
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(33, 321)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(142, 13)
        Me.Label109.TabIndex = 131
        Me.Label109.Text = "Save emails into date folders"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(33, 41)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(55, 13)
        Me.Label110.TabIndex = 130
        Me.Label110.Text = "Username"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(33, 69)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(53, 13)
        Me.Label111.TabIndex = 129
        Me.Label111.Text = "Password"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(33, 125)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(26, 13)
        Me.Label112.TabIndex = 128
        Me.Label112.Text = "Port"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(33, 97)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(69, 13)
        Me.Label113.TabIndex = 127
        Me.Label113.Text = "Server Name"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(33, 181)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(138, 13)
        Me.Label114.TabIndex = 126
        Me.Label114.Text = "Delete message from server"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(33, 209)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(90, 13)
        Me.Label115.TabIndex = 125
        Me.Label115.Text = "Forward message"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(33, 237)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(126, 13)
        Me.Label116.TabIndex = 124
        Me.Label116.Text = "Forwarding email address"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(33, 293)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(132, 13)
        Me.Label117.TabIndex = 123
        Me.Label117.Text = "Get unread messages only"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(33, 17)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(74, 13)
        Me.Label118.TabIndex = 122
        Me.Label118.Text = "Pop3 Enabled"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(33, 265)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(174, 13)
        Me.Label119.TabIndex = 121
        Me.Label119.Text = "Connect To Server Time (Seconds)"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(33, 153)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(95, 13)
        Me.Label120.TabIndex = 120
        Me.Label120.Text = "Incoming Directory"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Button8)
        Me.TabPage9.Controls.Add(Me.txtPop3ForwardEmail9)
        Me.TabPage9.Controls.Add(Me.chckPop3SaveEmails9)
        Me.TabPage9.Controls.Add(Me.chckPop3Unread9)
        Me.TabPage9.Controls.Add(Me.chckPop3ForwardMessage9)
        Me.TabPage9.Controls.Add(Me.chckPop3DeleteMessage9)
        Me.TabPage9.Controls.Add(Me.txtpop3Port9)
        Me.TabPage9.Controls.Add(Me.txtpop3Server9)
        Me.TabPage9.Controls.Add(Me.txtpop3Password9)
        Me.TabPage9.Controls.Add(Me.btnIncoming9)
        Me.TabPage9.Controls.Add(Me.txtpop3UserName9)
        Me.TabPage9.Controls.Add(Me.chckPop3Enabled9)
        Me.TabPage9.Controls.Add(Me.txtPop3Seconds9)
        Me.TabPage9.Controls.Add(Me.txtPop3Incoming9)
        Me.TabPage9.Controls.Add(Me.Label121)
        Me.TabPage9.Controls.Add(Me.Label122)
        Me.TabPage9.Controls.Add(Me.Label123)
        Me.TabPage9.Controls.Add(Me.Label124)
        Me.TabPage9.Controls.Add(Me.Label125)
        Me.TabPage9.Controls.Add(Me.Label126)
        Me.TabPage9.Controls.Add(Me.Label127)
        Me.TabPage9.Controls.Add(Me.Label128)
        Me.TabPage9.Controls.Add(Me.Label129)
        Me.TabPage9.Controls.Add(Me.Label130)
        Me.TabPage9.Controls.Add(Me.Label131)
        Me.TabPage9.Controls.Add(Me.Label132)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(575, 389)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Pop3 (9)"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(359, 311)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(136, 23)
        Me.Button8.TabIndex = 13
        Me.Button8.Text = "Copy From Pop3 (1)"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail9
        '
        Me.txtPop3ForwardEmail9.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail9.Name = "txtPop3ForwardEmail9"
        Me.txtPop3ForwardEmail9.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail9.TabIndex = 9
        '
        'chckPop3SaveEmails9
        '
        Me.chckPop3SaveEmails9.AutoSize = True
        Me.chckPop3SaveEmails9.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails9.Name = "chckPop3SaveEmails9"
        Me.chckPop3SaveEmails9.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails9.TabIndex = 12
        Me.chckPop3SaveEmails9.UseVisualStyleBackColor = True
        '
        'chckPop3Unread9
        '
        Me.chckPop3Unread9.AutoSize = True
        Me.chckPop3Unread9.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread9.Name = "chckPop3Unread9"
        Me.chckPop3Unread9.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread9.TabIndex = 11
        Me.chckPop3Unread9.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage9
        '
        Me.chckPop3ForwardMessage9.AutoSize = True
        Me.chckPop3ForwardMessage9.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage9.Name = "chckPop3ForwardMessage9"
        Me.chckPop3ForwardMessage9.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage9.TabIndex = 8
        Me.chckPop3ForwardMessage9.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage9
        '
        Me.chckPop3DeleteMessage9.AutoSize = True
        Me.chckPop3DeleteMessage9.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage9.Name = "chckPop3DeleteMessage9"
        Me.chckPop3DeleteMessage9.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage9.TabIndex = 7
        Me.chckPop3DeleteMessage9.UseVisualStyleBackColor = True
        '
        'txtpop3Port9
        '
        Me.txtpop3Port9.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port9.Name = "txtpop3Port9"
        Me.txtpop3Port9.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port9.TabIndex = 4
        '
        'txtpop3Server9
        '
        Me.txtpop3Server9.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server9.Name = "txtpop3Server9"
        Me.txtpop3Server9.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server9.TabIndex = 3
        '
        'txtpop3Password9
        '
        Me.txtpop3Password9.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password9.Name = "txtpop3Password9"
        Me.txtpop3Password9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password9.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password9.TabIndex = 2
        '
        'btnIncoming9
        '
        Me.btnIncoming9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming9.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming9.Name = "btnIncoming9"
        Me.btnIncoming9.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming9.TabIndex = 6
        Me.btnIncoming9.Text = ".."
        Me.btnIncoming9.UseVisualStyleBackColor = True
        '
        'txtpop3UserName9
        '
        Me.txtpop3UserName9.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName9.Name = "txtpop3UserName9"
        Me.txtpop3UserName9.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName9.TabIndex = 1
        '
        'chckPop3Enabled9
        '
        Me.chckPop3Enabled9.AutoSize = True
    End Sub

End Class
End Namespace
