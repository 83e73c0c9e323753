Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFtpTabs5To8()
        Me.btnFTPIncoming4.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming4.TabIndex = 9
        Me.btnFTPIncoming4.Text = ".."
        Me.btnFTPIncoming4.UseVisualStyleBackColor = True
        Me.txtFTPIncoming4.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming4.Name = "txtFTPIncoming4"
        Me.txtFTPIncoming4.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming4.TabIndex = 8
        Me.txtFTPSeconds4.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds4.Name = "txtFTPSeconds4"
        Me.txtFTPSeconds4.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds4.TabIndex = 12
        Me.txtFTPPort4.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort4.Name = "txtFTPPort4"
        Me.txtFTPPort4.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort4.TabIndex = 5
        Me.txtFTPServername4.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername4.Name = "txtFTPServername4"
        Me.txtFTPServername4.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername4.TabIndex = 4
        Me.txtFTPPassword4.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword4.Name = "txtFTPPassword4"
        Me.txtFTPPassword4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword4.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword4.TabIndex = 3
        Me.txtFTPUsername4.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername4.Name = "txtFTPUsername4"
        Me.txtFTPUsername4.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername4.TabIndex = 2
        Me.btnFTPOutgoing4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing4.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing4.Name = "btnFTPOutgoing4"
        Me.btnFTPOutgoing4.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing4.TabIndex = 7
        Me.btnFTPOutgoing4.Text = ".."
        Me.btnFTPOutgoing4.UseVisualStyleBackColor = True
        Me.Label265.AutoSize = True
        Me.Label265.Location = New System.Drawing.Point(44, 317)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(108, 13)
        Me.Label265.TabIndex = 123
        Me.Label265.Text = "Delete Outgoing Files"
        Me.Label266.AutoSize = True
        Me.Label266.Location = New System.Drawing.Point(44, 289)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(164, 13)
        Me.Label266.TabIndex = 122
        Me.Label266.Text = "Connect to server time (Seconds)"
        Me.Label267.AutoSize = True
        Me.Label267.Location = New System.Drawing.Point(44, 202)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(95, 13)
        Me.Label267.TabIndex = 121
        Me.Label267.Text = "Incoming Directory"
        Me.Label268.AutoSize = True
        Me.Label268.Location = New System.Drawing.Point(44, 174)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(95, 13)
        Me.Label268.TabIndex = 120
        Me.Label268.Text = "Outgoing Directory"
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(44, 146)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(26, 13)
        Me.Label269.TabIndex = 119
        Me.Label269.Text = "Port"
        Me.Label270.AutoSize = True
        Me.Label270.Location = New System.Drawing.Point(44, 118)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(38, 13)
        Me.Label270.TabIndex = 118
        Me.Label270.Text = "Server"
        Me.Label271.AutoSize = True
        Me.Label271.Location = New System.Drawing.Point(44, 90)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(53, 13)
        Me.Label271.TabIndex = 117
        Me.Label271.Text = "Password"
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(44, 62)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(55, 13)
        Me.Label272.TabIndex = 116
        Me.Label272.Text = "Username"
        Me.txtFTPOutgoing4.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing4.Name = "txtFTPOutgoing4"
        Me.txtFTPOutgoing4.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing4.TabIndex = 6
        Me.Label273.AutoSize = True
        Me.Label273.Location = New System.Drawing.Point(44, 13)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(97, 13)
        Me.Label273.TabIndex = 114
        Me.Label273.Text = "FTP Send Enabled"
        Me.TabPage25.Controls.Add(Me.chckFTPBinary5)
        Me.TabPage25.Controls.Add(Me.Label506)
        Me.TabPage25.Controls.Add(Me.chckFTPReceiveEnabled5)
        Me.TabPage25.Controls.Add(Me.Label274)
        Me.TabPage25.Controls.Add(Me.txtFTPServerUpload5)
        Me.TabPage25.Controls.Add(Me.txtFTPServerDownload5)
        Me.TabPage25.Controls.Add(Me.Label275)
        Me.TabPage25.Controls.Add(Me.Label276)
        Me.TabPage25.Controls.Add(Me.chckFTPDeleteIncoming5)
        Me.TabPage25.Controls.Add(Me.Label277)
        Me.TabPage25.Controls.Add(Me.chckFTPDeleteOutgoing5)
        Me.TabPage25.Controls.Add(Me.chckFTPSendEnabled5)
        Me.TabPage25.Controls.Add(Me.btnFTPIncoming5)
        Me.TabPage25.Controls.Add(Me.txtFTPIncoming5)
        Me.TabPage25.Controls.Add(Me.txtFTPSeconds5)
        Me.TabPage25.Controls.Add(Me.txtFTPPort5)
        Me.TabPage25.Controls.Add(Me.txtFTPServername5)
        Me.TabPage25.Controls.Add(Me.txtFTPPassword5)
        Me.TabPage25.Controls.Add(Me.txtFTPUsername5)
        Me.TabPage25.Controls.Add(Me.btnFTPOutgoing5)
        Me.TabPage25.Controls.Add(Me.Label278)
        Me.TabPage25.Controls.Add(Me.Label279)
        Me.TabPage25.Controls.Add(Me.Label280)
        Me.TabPage25.Controls.Add(Me.Label281)
        Me.TabPage25.Controls.Add(Me.Label282)
        Me.TabPage25.Controls.Add(Me.Label283)
        Me.TabPage25.Controls.Add(Me.Label284)
        Me.TabPage25.Controls.Add(Me.Label285)
        Me.TabPage25.Controls.Add(Me.txtFTPOutgoing5)
        Me.TabPage25.Controls.Add(Me.Label286)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(627, 390)
        Me.TabPage25.TabIndex = 4
        Me.TabPage25.Text = "FTP (5)"
        Me.TabPage25.UseVisualStyleBackColor = True
        Me.chckFTPReceiveEnabled5.AutoSize = True
        Me.chckFTPReceiveEnabled5.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled5.Name = "chckFTPReceiveEnabled5"
        Me.chckFTPReceiveEnabled5.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled5.TabIndex = 1
        Me.chckFTPReceiveEnabled5.UseVisualStyleBackColor = True
        Me.Label274.AutoSize = True
        Me.Label274.Location = New System.Drawing.Point(44, 37)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(112, 13)
        Me.Label274.TabIndex = 140
        Me.Label274.Text = "FTP Receive Enabled"
        Me.txtFTPServerUpload5.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload5.Name = "txtFTPServerUpload5"
        Me.txtFTPServerUpload5.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload5.TabIndex = 11
        Me.txtFTPServerDownload5.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload5.Name = "txtFTPServerDownload5"
        Me.txtFTPServerDownload5.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload5.TabIndex = 10
        Me.Label275.AutoSize = True
        Me.Label275.Location = New System.Drawing.Point(44, 259)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(120, 13)
        Me.Label275.TabIndex = 137
        Me.Label275.Text = "Server Upload Directory"
        Me.Label276.AutoSize = True
        Me.Label276.Location = New System.Drawing.Point(44, 230)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(134, 13)
        Me.Label276.TabIndex = 136
        Me.Label276.Text = "Server Download Directory"
        Me.chckFTPDeleteIncoming5.AutoSize = True
        Me.chckFTPDeleteIncoming5.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming5.Name = "chckFTPDeleteIncoming5"
        Me.chckFTPDeleteIncoming5.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming5.TabIndex = 14
        Me.chckFTPDeleteIncoming5.UseVisualStyleBackColor = True
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(44, 344)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(108, 13)
        Me.Label277.TabIndex = 134
        Me.Label277.Text = "Delete Incoming Files"
        Me.chckFTPDeleteOutgoing5.AutoSize = True
        Me.chckFTPDeleteOutgoing5.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing5.Name = "chckFTPDeleteOutgoing5"
        Me.chckFTPDeleteOutgoing5.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing5.TabIndex = 13
        Me.chckFTPDeleteOutgoing5.UseVisualStyleBackColor = True
        Me.chckFTPSendEnabled5.AutoSize = True
        Me.chckFTPSendEnabled5.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled5.Name = "chckFTPSendEnabled5"
        Me.chckFTPSendEnabled5.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled5.TabIndex = 0
        Me.chckFTPSendEnabled5.UseVisualStyleBackColor = True
        Me.btnFTPIncoming5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming5.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming5.Name = "btnFTPIncoming5"
        Me.btnFTPIncoming5.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming5.TabIndex = 9
        Me.btnFTPIncoming5.Text = ".."
        Me.btnFTPIncoming5.UseVisualStyleBackColor = True
        Me.txtFTPIncoming5.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming5.Name = "txtFTPIncoming5"
        Me.txtFTPIncoming5.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming5.TabIndex = 8
        Me.txtFTPSeconds5.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds5.Name = "txtFTPSeconds5"
        Me.txtFTPSeconds5.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds5.TabIndex = 12
        Me.txtFTPPort5.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort5.Name = "txtFTPPort5"
        Me.txtFTPPort5.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort5.TabIndex = 5
        Me.txtFTPServername5.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername5.Name = "txtFTPServername5"
        Me.txtFTPServername5.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername5.TabIndex = 4
        Me.txtFTPPassword5.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword5.Name = "txtFTPPassword5"
        Me.txtFTPPassword5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword5.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword5.TabIndex = 3
        Me.txtFTPUsername5.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername5.Name = "txtFTPUsername5"
        Me.txtFTPUsername5.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername5.TabIndex = 2
        Me.btnFTPOutgoing5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing5.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing5.Name = "btnFTPOutgoing5"
        Me.btnFTPOutgoing5.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing5.TabIndex = 7
        Me.btnFTPOutgoing5.Text = ".."
        Me.btnFTPOutgoing5.UseVisualStyleBackColor = True
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(44, 317)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(108, 13)
        Me.Label278.TabIndex = 123
        Me.Label278.Text = "Delete Outgoing Files"
        Me.Label279.AutoSize = True
        Me.Label279.Location = New System.Drawing.Point(44, 289)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(164, 13)
        Me.Label279.TabIndex = 122
        Me.Label279.Text = "Connect to server time (Seconds)"
        Me.Label280.AutoSize = True
        Me.Label280.Location = New System.Drawing.Point(44, 202)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(95, 13)
        Me.Label280.TabIndex = 121
        Me.Label280.Text = "Incoming Directory"
        Me.Label281.AutoSize = True
        Me.Label281.Location = New System.Drawing.Point(44, 174)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(95, 13)
        Me.Label281.TabIndex = 120
        Me.Label281.Text = "Outgoing Directory"
        Me.Label282.AutoSize = True
        Me.Label282.Location = New System.Drawing.Point(44, 146)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(26, 13)
        Me.Label282.TabIndex = 119
        Me.Label282.Text = "Port"
        Me.Label283.AutoSize = True
        Me.Label283.Location = New System.Drawing.Point(44, 118)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(38, 13)
        Me.Label283.TabIndex = 118
        Me.Label283.Text = "Server"
        Me.Label284.AutoSize = True
        Me.Label284.Location = New System.Drawing.Point(44, 90)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(53, 13)
        Me.Label284.TabIndex = 117
        Me.Label284.Text = "Password"
        Me.Label285.AutoSize = True
        Me.Label285.Location = New System.Drawing.Point(44, 62)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(55, 13)
        Me.Label285.TabIndex = 116
        Me.Label285.Text = "Username"
        Me.txtFTPOutgoing5.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing5.Name = "txtFTPOutgoing5"
        Me.txtFTPOutgoing5.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing5.TabIndex = 6
        Me.Label286.AutoSize = True
        Me.Label286.Location = New System.Drawing.Point(44, 13)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(97, 13)
        Me.Label286.TabIndex = 114
        Me.Label286.Text = "FTP Send Enabled"
        Me.TabPage26.Controls.Add(Me.chckFTPBinary6)
        Me.TabPage26.Controls.Add(Me.Label507)
        Me.TabPage26.Controls.Add(Me.chckFTPReceiveEnabled6)
        Me.TabPage26.Controls.Add(Me.Label287)
        Me.TabPage26.Controls.Add(Me.txtFTPServerUpload6)
        Me.TabPage26.Controls.Add(Me.txtFTPServerDownload6)
        Me.TabPage26.Controls.Add(Me.Label288)
        Me.TabPage26.Controls.Add(Me.Label289)
        Me.TabPage26.Controls.Add(Me.chckFTPDeleteIncoming6)
        Me.TabPage26.Controls.Add(Me.Label290)
        Me.TabPage26.Controls.Add(Me.chckFTPDeleteOutgoing6)
        Me.TabPage26.Controls.Add(Me.chckFTPSendEnabled6)
        Me.TabPage26.Controls.Add(Me.btnFTPIncoming6)
        Me.TabPage26.Controls.Add(Me.txtFTPIncoming6)
        Me.TabPage26.Controls.Add(Me.txtFTPSeconds6)
        Me.TabPage26.Controls.Add(Me.txtFTPPort6)
        Me.TabPage26.Controls.Add(Me.txtFTPServername6)
        Me.TabPage26.Controls.Add(Me.txtFTPPassword6)
        Me.TabPage26.Controls.Add(Me.txtFTPUsername6)
        Me.TabPage26.Controls.Add(Me.btnFTPOutgoing6)
        Me.TabPage26.Controls.Add(Me.Label291)
        Me.TabPage26.Controls.Add(Me.Label292)
        Me.TabPage26.Controls.Add(Me.Label293)
        Me.TabPage26.Controls.Add(Me.Label294)
        Me.TabPage26.Controls.Add(Me.Label295)
        Me.TabPage26.Controls.Add(Me.Label296)
        Me.TabPage26.Controls.Add(Me.Label297)
        Me.TabPage26.Controls.Add(Me.Label298)
        Me.TabPage26.Controls.Add(Me.txtFTPOutgoing6)
        Me.TabPage26.Controls.Add(Me.Label299)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(627, 390)
        Me.TabPage26.TabIndex = 5
        Me.TabPage26.Text = "FTP (6)"
        Me.TabPage26.UseVisualStyleBackColor = True
        Me.chckFTPReceiveEnabled6.AutoSize = True
        Me.chckFTPReceiveEnabled6.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled6.Name = "chckFTPReceiveEnabled6"
        Me.chckFTPReceiveEnabled6.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled6.TabIndex = 1
        Me.chckFTPReceiveEnabled6.UseVisualStyleBackColor = True
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(44, 37)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(112, 13)
        Me.Label287.TabIndex = 140
        Me.Label287.Text = "FTP Receive Enabled"
        Me.txtFTPServerUpload6.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload6.Name = "txtFTPServerUpload6"
        Me.txtFTPServerUpload6.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload6.TabIndex = 11
        Me.txtFTPServerDownload6.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload6.Name = "txtFTPServerDownload6"
        Me.txtFTPServerDownload6.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload6.TabIndex = 10
        Me.Label288.AutoSize = True
        Me.Label288.Location = New System.Drawing.Point(44, 259)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(120, 13)
        Me.Label288.TabIndex = 137
        Me.Label288.Text = "Server Upload Directory"
        Me.Label289.AutoSize = True
        Me.Label289.Location = New System.Drawing.Point(44, 230)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(134, 13)
        Me.Label289.TabIndex = 136
        Me.Label289.Text = "Server Download Directory"
        Me.chckFTPDeleteIncoming6.AutoSize = True
        Me.chckFTPDeleteIncoming6.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming6.Name = "chckFTPDeleteIncoming6"
        Me.chckFTPDeleteIncoming6.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming6.TabIndex = 14
        Me.chckFTPDeleteIncoming6.UseVisualStyleBackColor = True
        Me.Label290.AutoSize = True
        Me.Label290.Location = New System.Drawing.Point(44, 344)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(108, 13)
        Me.Label290.TabIndex = 134
        Me.Label290.Text = "Delete Incoming Files"
        Me.chckFTPDeleteOutgoing6.AutoSize = True
        Me.chckFTPDeleteOutgoing6.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing6.Name = "chckFTPDeleteOutgoing6"
        Me.chckFTPDeleteOutgoing6.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing6.TabIndex = 13
        Me.chckFTPDeleteOutgoing6.UseVisualStyleBackColor = True
        Me.chckFTPSendEnabled6.AutoSize = True
        Me.chckFTPSendEnabled6.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled6.Name = "chckFTPSendEnabled6"
        Me.chckFTPSendEnabled6.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled6.TabIndex = 0
        Me.chckFTPSendEnabled6.UseVisualStyleBackColor = True
        Me.btnFTPIncoming6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming6.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming6.Name = "btnFTPIncoming6"
        Me.btnFTPIncoming6.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming6.TabIndex = 9
        Me.btnFTPIncoming6.Text = ".."
        Me.btnFTPIncoming6.UseVisualStyleBackColor = True
        Me.txtFTPIncoming6.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming6.Name = "txtFTPIncoming6"
        Me.txtFTPIncoming6.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming6.TabIndex = 8
        Me.txtFTPSeconds6.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds6.Name = "txtFTPSeconds6"
        Me.txtFTPSeconds6.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds6.TabIndex = 12
        Me.txtFTPPort6.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort6.Name = "txtFTPPort6"
        Me.txtFTPPort6.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort6.TabIndex = 5
        Me.txtFTPServername6.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername6.Name = "txtFTPServername6"
        Me.txtFTPServername6.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername6.TabIndex = 4
        Me.txtFTPPassword6.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword6.Name = "txtFTPPassword6"
        Me.txtFTPPassword6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword6.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword6.TabIndex = 3
        Me.txtFTPUsername6.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername6.Name = "txtFTPUsername6"
        Me.txtFTPUsername6.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername6.TabIndex = 2
        Me.btnFTPOutgoing6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing6.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing6.Name = "btnFTPOutgoing6"
        Me.btnFTPOutgoing6.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing6.TabIndex = 7
        Me.btnFTPOutgoing6.Text = ".."
        Me.btnFTPOutgoing6.UseVisualStyleBackColor = True
        Me.Label291.AutoSize = True
        Me.Label291.Location = New System.Drawing.Point(44, 317)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(108, 13)
        Me.Label291.TabIndex = 123
        Me.Label291.Text = "Delete Outgoing Files"
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(44, 289)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(164, 13)
        Me.Label292.TabIndex = 122
        Me.Label292.Text = "Connect to server time (Seconds)"
        Me.Label293.AutoSize = True
        Me.Label293.Location = New System.Drawing.Point(44, 202)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(95, 13)
        Me.Label293.TabIndex = 121
        Me.Label293.Text = "Incoming Directory"
        Me.Label294.AutoSize = True
        Me.Label294.Location = New System.Drawing.Point(44, 174)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(95, 13)
        Me.Label294.TabIndex = 120
        Me.Label294.Text = "Outgoing Directory"
        Me.Label295.AutoSize = True
        Me.Label295.Location = New System.Drawing.Point(44, 146)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(26, 13)
        Me.Label295.TabIndex = 119
        Me.Label295.Text = "Port"
        Me.Label296.AutoSize = True
        Me.Label296.Location = New System.Drawing.Point(44, 118)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(38, 13)
        Me.Label296.TabIndex = 118
        Me.Label296.Text = "Server"
        Me.Label297.AutoSize = True
        Me.Label297.Location = New System.Drawing.Point(44, 90)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(53, 13)
        Me.Label297.TabIndex = 117
        Me.Label297.Text = "Password"
        Me.Label298.AutoSize = True
        Me.Label298.Location = New System.Drawing.Point(44, 62)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(55, 13)
        Me.Label298.TabIndex = 116
        Me.Label298.Text = "Username"
        Me.txtFTPOutgoing6.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing6.Name = "txtFTPOutgoing6"
        Me.txtFTPOutgoing6.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing6.TabIndex = 6
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(44, 13)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(97, 13)
        Me.Label299.TabIndex = 114
        Me.Label299.Text = "FTP Send Enabled"
        Me.TabPage27.Controls.Add(Me.chckFTPBinary7)
        Me.TabPage27.Controls.Add(Me.Label508)
        Me.TabPage27.Controls.Add(Me.chckFTPReceiveEnabled7)
        Me.TabPage27.Controls.Add(Me.Label300)
        Me.TabPage27.Controls.Add(Me.txtFTPServerUpload7)
        Me.TabPage27.Controls.Add(Me.txtFTPServerDownload7)
        Me.TabPage27.Controls.Add(Me.Label301)
        Me.TabPage27.Controls.Add(Me.Label302)
        Me.TabPage27.Controls.Add(Me.chckFTPDeleteIncoming7)
        Me.TabPage27.Controls.Add(Me.Label303)
        Me.TabPage27.Controls.Add(Me.chckFTPDeleteOutgoing7)
        Me.TabPage27.Controls.Add(Me.chckFTPSendEnabled7)
        Me.TabPage27.Controls.Add(Me.btnFTPIncoming7)
        Me.TabPage27.Controls.Add(Me.txtFTPIncoming7)
        Me.TabPage27.Controls.Add(Me.txtFTPSeconds7)
        Me.TabPage27.Controls.Add(Me.txtFTPPort7)
        Me.TabPage27.Controls.Add(Me.txtFTPServername7)
        Me.TabPage27.Controls.Add(Me.txtFTPPassword7)
        Me.TabPage27.Controls.Add(Me.txtFTPUsername7)
        Me.TabPage27.Controls.Add(Me.btnFTPOutgoing7)
        Me.TabPage27.Controls.Add(Me.Label304)
        Me.TabPage27.Controls.Add(Me.Label305)
        Me.TabPage27.Controls.Add(Me.Label306)
        Me.TabPage27.Controls.Add(Me.Label307)
        Me.TabPage27.Controls.Add(Me.Label308)
        Me.TabPage27.Controls.Add(Me.Label309)
        Me.TabPage27.Controls.Add(Me.Label310)
        Me.TabPage27.Controls.Add(Me.Label311)
        Me.TabPage27.Controls.Add(Me.txtFTPOutgoing7)
        Me.TabPage27.Controls.Add(Me.Label312)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(627, 390)
        Me.TabPage27.TabIndex = 6
        Me.TabPage27.Text = "FTP (7)"
        Me.TabPage27.UseVisualStyleBackColor = True
        Me.chckFTPReceiveEnabled7.AutoSize = True
        Me.chckFTPReceiveEnabled7.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled7.Name = "chckFTPReceiveEnabled7"
        Me.chckFTPReceiveEnabled7.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled7.TabIndex = 1
        Me.chckFTPReceiveEnabled7.UseVisualStyleBackColor = True
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(44, 37)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(112, 13)
        Me.Label300.TabIndex = 140
        Me.Label300.Text = "FTP Receive Enabled"
        Me.txtFTPServerUpload7.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload7.Name = "txtFTPServerUpload7"
        Me.txtFTPServerUpload7.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload7.TabIndex = 11
        Me.txtFTPServerDownload7.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload7.Name = "txtFTPServerDownload7"
        Me.txtFTPServerDownload7.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload7.TabIndex = 10
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(44, 259)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(120, 13)
        Me.Label301.TabIndex = 137
        Me.Label301.Text = "Server Upload Directory"
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(44, 230)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(134, 13)
        Me.Label302.TabIndex = 136
        Me.Label302.Text = "Server Download Directory"
        Me.chckFTPDeleteIncoming7.AutoSize = True
        Me.chckFTPDeleteIncoming7.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming7.Name = "chckFTPDeleteIncoming7"
        Me.chckFTPDeleteIncoming7.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming7.TabIndex = 14
        Me.chckFTPDeleteIncoming7.UseVisualStyleBackColor = True
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(44, 344)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(108, 13)
        Me.Label303.TabIndex = 134
        Me.Label303.Text = "Delete Incoming Files"
        Me.chckFTPDeleteOutgoing7.AutoSize = True
        Me.chckFTPDeleteOutgoing7.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing7.Name = "chckFTPDeleteOutgoing7"
        Me.chckFTPDeleteOutgoing7.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing7.TabIndex = 13
        Me.chckFTPDeleteOutgoing7.UseVisualStyleBackColor = True
        Me.chckFTPSendEnabled7.AutoSize = True
        Me.chckFTPSendEnabled7.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled7.Name = "chckFTPSendEnabled7"
        Me.chckFTPSendEnabled7.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled7.TabIndex = 0
        Me.chckFTPSendEnabled7.UseVisualStyleBackColor = True
        Me.btnFTPIncoming7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming7.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming7.Name = "btnFTPIncoming7"
        Me.btnFTPIncoming7.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming7.TabIndex = 9
        Me.btnFTPIncoming7.Text = ".."
        Me.btnFTPIncoming7.UseVisualStyleBackColor = True
        Me.txtFTPIncoming7.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming7.Name = "txtFTPIncoming7"
        Me.txtFTPIncoming7.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming7.TabIndex = 8
        Me.txtFTPSeconds7.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds7.Name = "txtFTPSeconds7"
        Me.txtFTPSeconds7.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds7.TabIndex = 12
        Me.txtFTPPort7.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort7.Name = "txtFTPPort7"
        Me.txtFTPPort7.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort7.TabIndex = 5
        Me.txtFTPServername7.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername7.Name = "txtFTPServername7"
        Me.txtFTPServername7.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername7.TabIndex = 4
        Me.txtFTPPassword7.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword7.Name = "txtFTPPassword7"
        Me.txtFTPPassword7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword7.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword7.TabIndex = 3
        Me.txtFTPUsername7.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername7.Name = "txtFTPUsername7"
        Me.txtFTPUsername7.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername7.TabIndex = 2
        Me.btnFTPOutgoing7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing7.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing7.Name = "btnFTPOutgoing7"
        Me.btnFTPOutgoing7.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing7.TabIndex = 7
        Me.btnFTPOutgoing7.Text = ".."
        Me.btnFTPOutgoing7.UseVisualStyleBackColor = True
        Me.Label304.AutoSize = True
        Me.Label304.Location = New System.Drawing.Point(44, 317)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(108, 13)
        Me.Label304.TabIndex = 123
        Me.Label304.Text = "Delete Outgoing Files"
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(44, 289)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(164, 13)
        Me.Label305.TabIndex = 122
        Me.Label305.Text = "Connect to server time (Seconds)"
        Me.Label306.AutoSize = True
        Me.Label306.Location = New System.Drawing.Point(44, 202)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(95, 13)
        Me.Label306.TabIndex = 121
        Me.Label306.Text = "Incoming Directory"
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(44, 174)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(95, 13)
        Me.Label307.TabIndex = 120
        Me.Label307.Text = "Outgoing Directory"
        Me.Label308.AutoSize = True
        Me.Label308.Location = New System.Drawing.Point(44, 146)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(26, 13)
        Me.Label308.TabIndex = 119
        Me.Label308.Text = "Port"
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(44, 118)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(38, 13)
        Me.Label309.TabIndex = 118
        Me.Label309.Text = "Server"
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(44, 90)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(53, 13)
        Me.Label310.TabIndex = 117
        Me.Label310.Text = "Password"
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(44, 62)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(55, 13)
        Me.Label311.TabIndex = 116
        Me.Label311.Text = "Username"
        Me.txtFTPOutgoing7.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing7.Name = "txtFTPOutgoing7"
        Me.txtFTPOutgoing7.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing7.TabIndex = 6
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(44, 13)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(97, 13)
        Me.Label312.TabIndex = 114
        Me.Label312.Text = "FTP Send Enabled"
        Me.TabPage28.Controls.Add(Me.chckFTPBinary8)
        Me.TabPage28.Controls.Add(Me.Label509)
        Me.TabPage28.Controls.Add(Me.chckFTPReceiveEnabled8)
        Me.TabPage28.Controls.Add(Me.Label313)
        Me.TabPage28.Controls.Add(Me.txtFTPServerUpload8)
        Me.TabPage28.Controls.Add(Me.txtFTPServerDownload8)
        Me.TabPage28.Controls.Add(Me.Label314)
        Me.TabPage28.Controls.Add(Me.Label315)
        Me.TabPage28.Controls.Add(Me.chckFTPDeleteIncoming8)
        Me.TabPage28.Controls.Add(Me.Label316)
        Me.TabPage28.Controls.Add(Me.chckFTPDeleteOutgoing8)
        Me.TabPage28.Controls.Add(Me.chckFTPSendEnabled8)
        Me.TabPage28.Controls.Add(Me.btnFTPIncoming8)
        Me.TabPage28.Controls.Add(Me.txtFTPIncoming8)
        Me.TabPage28.Controls.Add(Me.txtFTPSeconds8)
        Me.TabPage28.Controls.Add(Me.txtFTPPort8)
        Me.TabPage28.Controls.Add(Me.txtFTPServername8)
        Me.TabPage28.Controls.Add(Me.txtFTPPassword8)
        Me.TabPage28.Controls.Add(Me.txtFTPUsername8)
        Me.TabPage28.Controls.Add(Me.btnFTPOutgoing8)
        Me.TabPage28.Controls.Add(Me.Label317)
        Me.TabPage28.Controls.Add(Me.Label318)
        Me.TabPage28.Controls.Add(Me.Label319)
        Me.TabPage28.Controls.Add(Me.Label320)
        Me.TabPage28.Controls.Add(Me.Label321)
        Me.TabPage28.Controls.Add(Me.Label322)
        Me.TabPage28.Controls.Add(Me.Label323)
        Me.TabPage28.Controls.Add(Me.Label324)
        Me.TabPage28.Controls.Add(Me.txtFTPOutgoing8)
        Me.TabPage28.Controls.Add(Me.Label325)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(627, 390)
        Me.TabPage28.TabIndex = 7
        Me.TabPage28.Text = "FTP (8)"
        Me.TabPage28.UseVisualStyleBackColor = True
        Me.chckFTPReceiveEnabled8.AutoSize = True
        Me.chckFTPReceiveEnabled8.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled8.Name = "chckFTPReceiveEnabled8"
        Me.chckFTPReceiveEnabled8.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled8.TabIndex = 1
        Me.chckFTPReceiveEnabled8.UseVisualStyleBackColor = True
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(44, 37)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(112, 13)
        Me.Label313.TabIndex = 140
        Me.Label313.Text = "FTP Receive Enabled"
        Me.txtFTPServerUpload8.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload8.Name = "txtFTPServerUpload8"
        Me.txtFTPServerUpload8.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload8.TabIndex = 11
        Me.txtFTPServerDownload8.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload8.Name = "txtFTPServerDownload8"
        Me.txtFTPServerDownload8.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload8.TabIndex = 10
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(44, 259)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(120, 13)
        Me.Label314.TabIndex = 137
        Me.Label314.Text = "Server Upload Directory"
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(44, 230)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(134, 13)
        Me.Label315.TabIndex = 136
        Me.Label315.Text = "Server Download Directory"
        Me.chckFTPDeleteIncoming8.AutoSize = True
        Me.chckFTPDeleteIncoming8.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming8.Name = "chckFTPDeleteIncoming8"
        Me.chckFTPDeleteIncoming8.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming8.TabIndex = 14
        Me.chckFTPDeleteIncoming8.UseVisualStyleBackColor = True
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(44, 344)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(108, 13)
        Me.Label316.TabIndex = 134
        Me.Label316.Text = "Delete Incoming Files"
        Me.chckFTPDeleteOutgoing8.AutoSize = True
        Me.chckFTPDeleteOutgoing8.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing8.Name = "chckFTPDeleteOutgoing8"
        Me.chckFTPDeleteOutgoing8.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing8.TabIndex = 13
        Me.chckFTPDeleteOutgoing8.UseVisualStyleBackColor = True
        Me.chckFTPSendEnabled8.AutoSize = True
        Me.chckFTPSendEnabled8.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled8.Name = "chckFTPSendEnabled8"
        Me.chckFTPSendEnabled8.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled8.TabIndex = 0
        Me.chckFTPSendEnabled8.UseVisualStyleBackColor = True
        Me.btnFTPIncoming8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming8.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming8.Name = "btnFTPIncoming8"
        Me.btnFTPIncoming8.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming8.TabIndex = 9
        Me.btnFTPIncoming8.Text = ".."
        Me.btnFTPIncoming8.UseVisualStyleBackColor = True
        Me.txtFTPIncoming8.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming8.Name = "txtFTPIncoming8"
        Me.txtFTPIncoming8.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming8.TabIndex = 8
        Me.txtFTPSeconds8.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds8.Name = "txtFTPSeconds8"
        Me.txtFTPSeconds8.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds8.TabIndex = 12
        Me.txtFTPPort8.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort8.Name = "txtFTPPort8"
        Me.txtFTPPort8.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort8.TabIndex = 5
        Me.txtFTPServername8.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername8.Name = "txtFTPServername8"
        Me.txtFTPServername8.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername8.TabIndex = 4
        Me.txtFTPPassword8.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword8.Name = "txtFTPPassword8"
        Me.txtFTPPassword8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword8.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword8.TabIndex = 3
        Me.txtFTPUsername8.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername8.Name = "txtFTPUsername8"
        Me.txtFTPUsername8.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername8.TabIndex = 2
        Me.btnFTPOutgoing8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing8.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing8.Name = "btnFTPOutgoing8"
        Me.btnFTPOutgoing8.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing8.TabIndex = 7
        Me.btnFTPOutgoing8.Text = ".."
        Me.btnFTPOutgoing8.UseVisualStyleBackColor = True
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(44, 317)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(108, 13)
        Me.Label317.TabIndex = 123
        Me.Label317.Text = "Delete Outgoing Files"
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(44, 289)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(164, 13)
        Me.Label318.TabIndex = 122
        Me.Label318.Text = "Connect to server time (Seconds)"
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(44, 202)
        Me.Label319.Name = "Label319"
    End Sub

End Class
End Namespace
