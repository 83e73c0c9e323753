Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFtpTabs9To10AndSmsTabs1To2()
        '
        'Label319
        '
        Me.Label319.Size = New System.Drawing.Size(95, 13)
        Me.Label319.TabIndex = 121
        Me.Label319.Text = "Incoming Directory"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(44, 174)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(95, 13)
        Me.Label320.TabIndex = 120
        Me.Label320.Text = "Outgoing Directory"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Location = New System.Drawing.Point(44, 146)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(26, 13)
        Me.Label321.TabIndex = 119
        Me.Label321.Text = "Port"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(44, 118)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(38, 13)
        Me.Label322.TabIndex = 118
        Me.Label322.Text = "Server"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(44, 90)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(53, 13)
        Me.Label323.TabIndex = 117
        Me.Label323.Text = "Password"
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Location = New System.Drawing.Point(44, 62)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(55, 13)
        Me.Label324.TabIndex = 116
        Me.Label324.Text = "Username"
        '
        'txtFTPOutgoing8
        '
        Me.txtFTPOutgoing8.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing8.Name = "txtFTPOutgoing8"
        Me.txtFTPOutgoing8.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing8.TabIndex = 6
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(44, 13)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(97, 13)
        Me.Label325.TabIndex = 114
        Me.Label325.Text = "FTP Send Enabled"
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.chckFTPBinary9)
        Me.TabPage29.Controls.Add(Me.Label510)
        Me.TabPage29.Controls.Add(Me.chckFTPReceiveEnabled9)
        Me.TabPage29.Controls.Add(Me.Label326)
        Me.TabPage29.Controls.Add(Me.txtFTPServerUpload9)
        Me.TabPage29.Controls.Add(Me.txtFTPServerDownload9)
        Me.TabPage29.Controls.Add(Me.Label327)
        Me.TabPage29.Controls.Add(Me.Label328)
        Me.TabPage29.Controls.Add(Me.chckFTPDeleteIncoming9)
        Me.TabPage29.Controls.Add(Me.Label329)
        Me.TabPage29.Controls.Add(Me.chckFTPDeleteOutgoing9)
        Me.TabPage29.Controls.Add(Me.chckFTPSendEnabled9)
        Me.TabPage29.Controls.Add(Me.btnFTPIncoming9)
        Me.TabPage29.Controls.Add(Me.txtFTPIncoming9)
        Me.TabPage29.Controls.Add(Me.txtFTPSeconds9)
        Me.TabPage29.Controls.Add(Me.txtFTPPort9)
        Me.TabPage29.Controls.Add(Me.txtFTPServername9)
        Me.TabPage29.Controls.Add(Me.txtFTPPassword9)
        Me.TabPage29.Controls.Add(Me.txtFTPUsername9)
        Me.TabPage29.Controls.Add(Me.btnFTPOutgoing9)
        Me.TabPage29.Controls.Add(Me.Label330)
        Me.TabPage29.Controls.Add(Me.Label331)
        Me.TabPage29.Controls.Add(Me.Label332)
        Me.TabPage29.Controls.Add(Me.Label333)
        Me.TabPage29.Controls.Add(Me.Label334)
        Me.TabPage29.Controls.Add(Me.Label335)
        Me.TabPage29.Controls.Add(Me.Label336)
        Me.TabPage29.Controls.Add(Me.Label337)
        Me.TabPage29.Controls.Add(Me.txtFTPOutgoing9)
        Me.TabPage29.Controls.Add(Me.Label338)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(627, 390)
        Me.TabPage29.TabIndex = 8
        Me.TabPage29.Text = "FTP (9)"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'chckFTPReceiveEnabled9
        '
        Me.chckFTPReceiveEnabled9.AutoSize = True
        Me.chckFTPReceiveEnabled9.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled9.Name = "chckFTPReceiveEnabled9"
        Me.chckFTPReceiveEnabled9.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled9.TabIndex = 1
        Me.chckFTPReceiveEnabled9.UseVisualStyleBackColor = True
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Location = New System.Drawing.Point(44, 37)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(112, 13)
        Me.Label326.TabIndex = 140
        Me.Label326.Text = "FTP Receive Enabled"
        '
        'txtFTPServerUpload9
        '
        Me.txtFTPServerUpload9.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload9.Name = "txtFTPServerUpload9"
        Me.txtFTPServerUpload9.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload9.TabIndex = 11
        '
        'txtFTPServerDownload9
        '
        Me.txtFTPServerDownload9.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload9.Name = "txtFTPServerDownload9"
        Me.txtFTPServerDownload9.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload9.TabIndex = 10
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Location = New System.Drawing.Point(44, 259)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(120, 13)
        Me.Label327.TabIndex = 137
        Me.Label327.Text = "Server Upload Directory"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(44, 230)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(134, 13)
        Me.Label328.TabIndex = 136
        Me.Label328.Text = "Server Download Directory"
        '
        'chckFTPDeleteIncoming9
        '
        Me.chckFTPDeleteIncoming9.AutoSize = True
        Me.chckFTPDeleteIncoming9.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming9.Name = "chckFTPDeleteIncoming9"
        Me.chckFTPDeleteIncoming9.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming9.TabIndex = 14
        Me.chckFTPDeleteIncoming9.UseVisualStyleBackColor = True
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(44, 344)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(108, 13)
        Me.Label329.TabIndex = 134
        Me.Label329.Text = "Delete Incoming Files"
        '
        'chckFTPDeleteOutgoing9
        '
        Me.chckFTPDeleteOutgoing9.AutoSize = True
        Me.chckFTPDeleteOutgoing9.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing9.Name = "chckFTPDeleteOutgoing9"
        Me.chckFTPDeleteOutgoing9.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing9.TabIndex = 13
        Me.chckFTPDeleteOutgoing9.UseVisualStyleBackColor = True
        '
        'chckFTPSendEnabled9
        '
        Me.chckFTPSendEnabled9.AutoSize = True
        Me.chckFTPSendEnabled9.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled9.Name = "chckFTPSendEnabled9"
        Me.chckFTPSendEnabled9.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled9.TabIndex = 0
        Me.chckFTPSendEnabled9.UseVisualStyleBackColor = True
        '
        'btnFTPIncoming9
        '
        Me.btnFTPIncoming9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming9.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming9.Name = "btnFTPIncoming9"
        Me.btnFTPIncoming9.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming9.TabIndex = 9
        Me.btnFTPIncoming9.Text = ".."
        Me.btnFTPIncoming9.UseVisualStyleBackColor = True
        '
        'txtFTPIncoming9
        '
        Me.txtFTPIncoming9.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming9.Name = "txtFTPIncoming9"
        Me.txtFTPIncoming9.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming9.TabIndex = 8
        '
        'txtFTPSeconds9
        '
        Me.txtFTPSeconds9.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds9.Name = "txtFTPSeconds9"
        Me.txtFTPSeconds9.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds9.TabIndex = 12
        '
        'txtFTPPort9
        '
        Me.txtFTPPort9.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort9.Name = "txtFTPPort9"
        Me.txtFTPPort9.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort9.TabIndex = 5
        '
        'txtFTPServername9
        '
        Me.txtFTPServername9.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername9.Name = "txtFTPServername9"
        Me.txtFTPServername9.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername9.TabIndex = 4
        '
        'txtFTPPassword9
        '
        Me.txtFTPPassword9.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword9.Name = "txtFTPPassword9"
        Me.txtFTPPassword9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword9.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword9.TabIndex = 3
        '
        'txtFTPUsername9
        '
        Me.txtFTPUsername9.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername9.Name = "txtFTPUsername9"
        Me.txtFTPUsername9.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername9.TabIndex = 2
        '
        'btnFTPOutgoing9
        '
        Me.btnFTPOutgoing9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing9.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing9.Name = "btnFTPOutgoing9"
        Me.btnFTPOutgoing9.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing9.TabIndex = 7
        Me.btnFTPOutgoing9.Text = ".."
        Me.btnFTPOutgoing9.UseVisualStyleBackColor = True
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(44, 317)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(108, 13)
        Me.Label330.TabIndex = 123
        Me.Label330.Text = "Delete Outgoing Files"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(44, 289)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(164, 13)
        Me.Label331.TabIndex = 122
        Me.Label331.Text = "Connect to server time (Seconds)"
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(44, 202)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(95, 13)
        Me.Label332.TabIndex = 121
        Me.Label332.Text = "Incoming Directory"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(44, 174)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(95, 13)
        Me.Label333.TabIndex = 120
        Me.Label333.Text = "Outgoing Directory"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Location = New System.Drawing.Point(44, 146)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(26, 13)
        Me.Label334.TabIndex = 119
        Me.Label334.Text = "Port"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Location = New System.Drawing.Point(44, 118)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(38, 13)
        Me.Label335.TabIndex = 118
        Me.Label335.Text = "Server"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Location = New System.Drawing.Point(44, 90)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(53, 13)
        Me.Label336.TabIndex = 117
        Me.Label336.Text = "Password"
        '
        'Label337
        '
        Me.Label337.AutoSize = True
        Me.Label337.Location = New System.Drawing.Point(44, 62)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(55, 13)
        Me.Label337.TabIndex = 116
        Me.Label337.Text = "Username"
        '
        'txtFTPOutgoing9
        '
        Me.txtFTPOutgoing9.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing9.Name = "txtFTPOutgoing9"
        Me.txtFTPOutgoing9.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing9.TabIndex = 6
        '
        'Label338
        '
        Me.Label338.AutoSize = True
        Me.Label338.Location = New System.Drawing.Point(44, 13)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(97, 13)
        Me.Label338.TabIndex = 114
        Me.Label338.Text = "FTP Send Enabled"
        '
        'TabPage30
        '
        Me.TabPage30.Controls.Add(Me.chckFTPBinary10)
        Me.TabPage30.Controls.Add(Me.Label511)
        Me.TabPage30.Controls.Add(Me.chckFTPReceiveEnabled10)
        Me.TabPage30.Controls.Add(Me.Label339)
        Me.TabPage30.Controls.Add(Me.txtFTPServerUpload10)
        Me.TabPage30.Controls.Add(Me.txtFTPServerDownload10)
        Me.TabPage30.Controls.Add(Me.Label340)
        Me.TabPage30.Controls.Add(Me.Label341)
        Me.TabPage30.Controls.Add(Me.chckFTPDeleteIncoming10)
        Me.TabPage30.Controls.Add(Me.Label342)
        Me.TabPage30.Controls.Add(Me.chckFTPDeleteOutgoing10)
        Me.TabPage30.Controls.Add(Me.chckFTPSendEnabled10)
        Me.TabPage30.Controls.Add(Me.btnFTPIncoming10)
        Me.TabPage30.Controls.Add(Me.txtFTPIncoming10)
        Me.TabPage30.Controls.Add(Me.txtFTPSeconds10)
        Me.TabPage30.Controls.Add(Me.txtFTPPort10)
        Me.TabPage30.Controls.Add(Me.txtFTPServername10)
        Me.TabPage30.Controls.Add(Me.txtFTPPassword10)
        Me.TabPage30.Controls.Add(Me.txtFTPUsername10)
        Me.TabPage30.Controls.Add(Me.btnFTPOutgoing10)
        Me.TabPage30.Controls.Add(Me.Label343)
        Me.TabPage30.Controls.Add(Me.Label344)
        Me.TabPage30.Controls.Add(Me.Label345)
        Me.TabPage30.Controls.Add(Me.Label346)
        Me.TabPage30.Controls.Add(Me.Label347)
        Me.TabPage30.Controls.Add(Me.Label348)
        Me.TabPage30.Controls.Add(Me.Label349)
        Me.TabPage30.Controls.Add(Me.Label350)
        Me.TabPage30.Controls.Add(Me.txtFTPOutgoing10)
        Me.TabPage30.Controls.Add(Me.Label351)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Size = New System.Drawing.Size(627, 390)
        Me.TabPage30.TabIndex = 9
        Me.TabPage30.Text = "FTP (10)"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'chckFTPReceiveEnabled10
        '
        Me.chckFTPReceiveEnabled10.AutoSize = True
        Me.chckFTPReceiveEnabled10.Location = New System.Drawing.Point(242, 37)
        Me.chckFTPReceiveEnabled10.Name = "chckFTPReceiveEnabled10"
        Me.chckFTPReceiveEnabled10.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPReceiveEnabled10.TabIndex = 1
        Me.chckFTPReceiveEnabled10.UseVisualStyleBackColor = True
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(44, 37)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(112, 13)
        Me.Label339.TabIndex = 140
        Me.Label339.Text = "FTP Receive Enabled"
        '
        'txtFTPServerUpload10
        '
        Me.txtFTPServerUpload10.Location = New System.Drawing.Point(242, 256)
        Me.txtFTPServerUpload10.Name = "txtFTPServerUpload10"
        Me.txtFTPServerUpload10.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerUpload10.TabIndex = 11
        '
        'txtFTPServerDownload10
        '
        Me.txtFTPServerDownload10.Location = New System.Drawing.Point(242, 227)
        Me.txtFTPServerDownload10.Name = "txtFTPServerDownload10"
        Me.txtFTPServerDownload10.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPServerDownload10.TabIndex = 10
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(44, 259)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(120, 13)
        Me.Label340.TabIndex = 137
        Me.Label340.Text = "Server Upload Directory"
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Location = New System.Drawing.Point(44, 230)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(134, 13)
        Me.Label341.TabIndex = 136
        Me.Label341.Text = "Server Download Directory"
        '
        'chckFTPDeleteIncoming10
        '
        Me.chckFTPDeleteIncoming10.AutoSize = True
        Me.chckFTPDeleteIncoming10.Location = New System.Drawing.Point(242, 344)
        Me.chckFTPDeleteIncoming10.Name = "chckFTPDeleteIncoming10"
        Me.chckFTPDeleteIncoming10.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteIncoming10.TabIndex = 14
        Me.chckFTPDeleteIncoming10.UseVisualStyleBackColor = True
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(44, 344)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(108, 13)
        Me.Label342.TabIndex = 134
        Me.Label342.Text = "Delete Incoming Files"
        '
        'chckFTPDeleteOutgoing10
        '
        Me.chckFTPDeleteOutgoing10.AutoSize = True
        Me.chckFTPDeleteOutgoing10.Location = New System.Drawing.Point(242, 317)
        Me.chckFTPDeleteOutgoing10.Name = "chckFTPDeleteOutgoing10"
        Me.chckFTPDeleteOutgoing10.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPDeleteOutgoing10.TabIndex = 13
        Me.chckFTPDeleteOutgoing10.UseVisualStyleBackColor = True
        '
        'chckFTPSendEnabled10
        '
        Me.chckFTPSendEnabled10.AutoSize = True
        Me.chckFTPSendEnabled10.Location = New System.Drawing.Point(242, 13)
        Me.chckFTPSendEnabled10.Name = "chckFTPSendEnabled10"
        Me.chckFTPSendEnabled10.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPSendEnabled10.TabIndex = 0
        Me.chckFTPSendEnabled10.UseVisualStyleBackColor = True
        '
        'btnFTPIncoming10
        '
        Me.btnFTPIncoming10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPIncoming10.Location = New System.Drawing.Point(511, 197)
        Me.btnFTPIncoming10.Name = "btnFTPIncoming10"
        Me.btnFTPIncoming10.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPIncoming10.TabIndex = 9
        Me.btnFTPIncoming10.Text = ".."
        Me.btnFTPIncoming10.UseVisualStyleBackColor = True
        '
        'txtFTPIncoming10
        '
        Me.txtFTPIncoming10.Location = New System.Drawing.Point(242, 199)
        Me.txtFTPIncoming10.Name = "txtFTPIncoming10"
        Me.txtFTPIncoming10.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPIncoming10.TabIndex = 8
        '
        'txtFTPSeconds10
        '
        Me.txtFTPSeconds10.Location = New System.Drawing.Point(242, 286)
        Me.txtFTPSeconds10.Name = "txtFTPSeconds10"
        Me.txtFTPSeconds10.Size = New System.Drawing.Size(30, 20)
        Me.txtFTPSeconds10.TabIndex = 12
        '
        'txtFTPPort10
        '
        Me.txtFTPPort10.Location = New System.Drawing.Point(242, 143)
        Me.txtFTPPort10.Name = "txtFTPPort10"
        Me.txtFTPPort10.Size = New System.Drawing.Size(39, 20)
        Me.txtFTPPort10.TabIndex = 5
        '
        'txtFTPServername10
        '
        Me.txtFTPServername10.Location = New System.Drawing.Point(242, 115)
        Me.txtFTPServername10.Name = "txtFTPServername10"
        Me.txtFTPServername10.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPServername10.TabIndex = 4
        '
        'txtFTPPassword10
        '
        Me.txtFTPPassword10.Location = New System.Drawing.Point(242, 87)
        Me.txtFTPPassword10.Name = "txtFTPPassword10"
        Me.txtFTPPassword10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtFTPPassword10.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPPassword10.TabIndex = 3
        '
        'txtFTPUsername10
        '
        Me.txtFTPUsername10.Location = New System.Drawing.Point(242, 59)
        Me.txtFTPUsername10.Name = "txtFTPUsername10"
        Me.txtFTPUsername10.Size = New System.Drawing.Size(187, 20)
        Me.txtFTPUsername10.TabIndex = 2
        '
        'btnFTPOutgoing10
        '
        Me.btnFTPOutgoing10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFTPOutgoing10.Location = New System.Drawing.Point(511, 169)
        Me.btnFTPOutgoing10.Name = "btnFTPOutgoing10"
        Me.btnFTPOutgoing10.Size = New System.Drawing.Size(21, 23)
        Me.btnFTPOutgoing10.TabIndex = 7
        Me.btnFTPOutgoing10.Text = ".."
        Me.btnFTPOutgoing10.UseVisualStyleBackColor = True
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(44, 317)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(108, 13)
        Me.Label343.TabIndex = 123
        Me.Label343.Text = "Delete Outgoing Files"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(44, 289)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(164, 13)
        Me.Label344.TabIndex = 122
        Me.Label344.Text = "Connect to server time (Seconds)"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(44, 202)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(95, 13)
        Me.Label345.TabIndex = 121
        Me.Label345.Text = "Incoming Directory"
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Location = New System.Drawing.Point(44, 174)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(95, 13)
        Me.Label346.TabIndex = 120
        Me.Label346.Text = "Outgoing Directory"
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Location = New System.Drawing.Point(44, 146)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(26, 13)
        Me.Label347.TabIndex = 119
        Me.Label347.Text = "Port"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Location = New System.Drawing.Point(44, 118)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(38, 13)
        Me.Label348.TabIndex = 118
        Me.Label348.Text = "Server"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(44, 90)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(53, 13)
        Me.Label349.TabIndex = 117
        Me.Label349.Text = "Password"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(44, 62)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(55, 13)
        Me.Label350.TabIndex = 116
        Me.Label350.Text = "Username"
        '
        'txtFTPOutgoing10
        '
        Me.txtFTPOutgoing10.Location = New System.Drawing.Point(242, 171)
        Me.txtFTPOutgoing10.Name = "txtFTPOutgoing10"
        Me.txtFTPOutgoing10.Size = New System.Drawing.Size(263, 20)
        Me.txtFTPOutgoing10.TabIndex = 6
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Location = New System.Drawing.Point(44, 13)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(97, 13)
        Me.Label351.TabIndex = 114
        Me.Label351.Text = "FTP Send Enabled"
        '
        'tabSMS
        '
        Me.tabSMS.Controls.Add(Me.TabControl5)
        Me.tabSMS.Location = New System.Drawing.Point(4, 22)
        Me.tabSMS.Name = "tabSMS"
        Me.tabSMS.Size = New System.Drawing.Size(647, 427)
        Me.tabSMS.TabIndex = 4
        Me.tabSMS.Text = "SMS"
        Me.tabSMS.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage33)
        Me.TabControl5.Controls.Add(Me.TabPage34)
        Me.TabControl5.Controls.Add(Me.TabPage35)
        Me.TabControl5.Controls.Add(Me.TabPage36)
        Me.TabControl5.Controls.Add(Me.TabPage37)
        Me.TabControl5.Controls.Add(Me.TabPage38)
        Me.TabControl5.Controls.Add(Me.TabPage39)
        Me.TabControl5.Controls.Add(Me.TabPage40)
        Me.TabControl5.Controls.Add(Me.TabPage41)
        Me.TabControl5.Controls.Add(Me.TabPage42)
        Me.TabControl5.Location = New System.Drawing.Point(6, 6)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(641, 421)
        Me.TabControl5.TabIndex = 0
        '
        'TabPage33
        '
        Me.TabPage33.Controls.Add(Me.Label366)
        Me.TabPage33.Controls.Add(Me.txtSMSSecondsBetweenMessages)
        Me.TabPage33.Controls.Add(Me.Label365)
        Me.TabPage33.Controls.Add(Me.chckSMSSaveIncoming)
        Me.TabPage33.Controls.Add(Me.Label363)
        Me.TabPage33.Controls.Add(Me.chckSMSSaveOutgoing)
        Me.TabPage33.Controls.Add(Me.Label364)
        Me.TabPage33.Controls.Add(Me.btnSMSError)
        Me.TabPage33.Controls.Add(Me.txtSMSError)
        Me.TabPage33.Controls.Add(Me.Label352)
        Me.TabPage33.Controls.Add(Me.txtSMSStopBits)
        Me.TabPage33.Controls.Add(Me.Label353)
        Me.TabPage33.Controls.Add(Me.chckSMSReceiveEnabled)
        Me.TabPage33.Controls.Add(Me.Label354)
        Me.TabPage33.Controls.Add(Me.chckSMSSendEnabled)
        Me.TabPage33.Controls.Add(Me.btnSMSIncoming)
        Me.TabPage33.Controls.Add(Me.txtSMSIncoming)
        Me.TabPage33.Controls.Add(Me.txtSMSSeconds)
        Me.TabPage33.Controls.Add(Me.txtSMSParity)
        Me.TabPage33.Controls.Add(Me.txtSMSDataBits)
        Me.TabPage33.Controls.Add(Me.txtSMSBaudRate)
        Me.TabPage33.Controls.Add(Me.txtSMSPort)
        Me.TabPage33.Controls.Add(Me.btnSMSOutgoing)
        Me.TabPage33.Controls.Add(Me.Label355)
        Me.TabPage33.Controls.Add(Me.Label356)
        Me.TabPage33.Controls.Add(Me.Label357)
        Me.TabPage33.Controls.Add(Me.Label358)
        Me.TabPage33.Controls.Add(Me.Label359)
        Me.TabPage33.Controls.Add(Me.Label360)
        Me.TabPage33.Controls.Add(Me.Label361)
        Me.TabPage33.Controls.Add(Me.txtSMSOutgoing)
        Me.TabPage33.Controls.Add(Me.Label362)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Size = New System.Drawing.Size(633, 395)
        Me.TabPage33.TabIndex = 0
        Me.TabPage33.Text = "SMS (1)"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(28, 366)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(109, 13)
        Me.Label366.TabIndex = 204
        Me.Label366.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages
        '
        Me.txtSMSSecondsBetweenMessages.Location = New System.Drawing.Point(227, 353)
        Me.txtSMSSecondsBetweenMessages.Name = "txtSMSSecondsBetweenMessages"
        Me.txtSMSSecondsBetweenMessages.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages.TabIndex = 16
        Me.txtSMSSecondsBetweenMessages.Text = "10"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(28, 353)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(187, 13)
        Me.Label365.TabIndex = 203
        Me.Label365.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming
        '
        Me.chckSMSSaveIncoming.AutoSize = True
        Me.chckSMSSaveIncoming.Location = New System.Drawing.Point(227, 333)
        Me.chckSMSSaveIncoming.Name = "chckSMSSaveIncoming"
        Me.chckSMSSaveIncoming.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming.TabIndex = 15
        Me.chckSMSSaveIncoming.UseVisualStyleBackColor = True
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(29, 334)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(182, 13)
        Me.Label363.TabIndex = 201
        Me.Label363.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing
        '
        Me.chckSMSSaveOutgoing.AutoSize = True
        Me.chckSMSSaveOutgoing.Location = New System.Drawing.Point(227, 305)
        Me.chckSMSSaveOutgoing.Name = "chckSMSSaveOutgoing"
        Me.chckSMSSaveOutgoing.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing.TabIndex = 14
        Me.chckSMSSaveOutgoing.UseVisualStyleBackColor = True
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(29, 306)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(182, 13)
        Me.Label364.TabIndex = 200
        Me.Label364.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError
        '
        Me.btnSMSError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError.Name = "btnSMSError"
        Me.btnSMSError.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError.TabIndex = 10
        Me.btnSMSError.Text = ".."
        Me.btnSMSError.UseVisualStyleBackColor = True
        '
        'txtSMSError
        '
        Me.txtSMSError.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError.Name = "txtSMSError"
        Me.txtSMSError.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError.TabIndex = 9
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Location = New System.Drawing.Point(29, 224)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(120, 13)
        Me.Label352.TabIndex = 197
        Me.Label352.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits
        '
        Me.txtSMSStopBits.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits.Name = "txtSMSStopBits"
        Me.txtSMSStopBits.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits.TabIndex = 6
        Me.txtSMSStopBits.Text = "1"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(29, 174)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(49, 13)
        Me.Label353.TabIndex = 196
        Me.Label353.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled
        '
        Me.chckSMSReceiveEnabled.AutoSize = True
        Me.chckSMSReceiveEnabled.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled.Name = "chckSMSReceiveEnabled"
        Me.chckSMSReceiveEnabled.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled.TabIndex = 1
        Me.chckSMSReceiveEnabled.UseVisualStyleBackColor = True
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(29, 36)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(115, 13)
        Me.Label354.TabIndex = 195
        Me.Label354.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled
        '
        Me.chckSMSSendEnabled.AutoSize = True
        Me.chckSMSSendEnabled.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled.Name = "chckSMSSendEnabled"
        Me.chckSMSSendEnabled.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled.TabIndex = 0
        Me.chckSMSSendEnabled.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming
        '
        Me.btnSMSIncoming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming.Name = "btnSMSIncoming"
        Me.btnSMSIncoming.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming.TabIndex = 12
        Me.btnSMSIncoming.Text = ".."
        Me.btnSMSIncoming.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming
        '
        Me.txtSMSIncoming.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming.Name = "txtSMSIncoming"
        Me.txtSMSIncoming.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming.TabIndex = 11
        '
        'txtSMSSeconds
        '
        Me.txtSMSSeconds.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds.Name = "txtSMSSeconds"
        Me.txtSMSSeconds.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds.TabIndex = 13
        Me.txtSMSSeconds.Text = "600"
        '
        'txtSMSParity
        '
        Me.txtSMSParity.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity.Name = "txtSMSParity"
        Me.txtSMSParity.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity.TabIndex = 5
        Me.txtSMSParity.Text = "0"
        '
        'txtSMSDataBits
        '
        Me.txtSMSDataBits.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits.Name = "txtSMSDataBits"
        Me.txtSMSDataBits.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits.TabIndex = 4
        Me.txtSMSDataBits.Text = "8"
        '
        'txtSMSBaudRate
        '
        Me.txtSMSBaudRate.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate.Name = "txtSMSBaudRate"
        Me.txtSMSBaudRate.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate.TabIndex = 3
        Me.txtSMSBaudRate.Text = "57600"
        '
        'txtSMSPort
        '
        Me.txtSMSPort.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort.Name = "txtSMSPort"
        Me.txtSMSPort.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort.TabIndex = 2
        Me.txtSMSPort.Text = "COM9"
        '
        'btnSMSOutgoing
        '
        Me.btnSMSOutgoing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing.Name = "btnSMSOutgoing"
        Me.btnSMSOutgoing.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing.TabIndex = 8
        Me.btnSMSOutgoing.Text = ".."
        Me.btnSMSOutgoing.UseVisualStyleBackColor = True
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(29, 277)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(119, 13)
        Me.Label355.TabIndex = 194
        Me.Label355.Text = "Check Every (Seconds)"
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(29, 250)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(95, 13)
        Me.Label356.TabIndex = 193
        Me.Label356.Text = "Incoming Directory"
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(29, 200)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(95, 13)
        Me.Label357.TabIndex = 192
        Me.Label357.Text = "Outgoing Directory"
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(29, 145)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(33, 13)
        Me.Label358.TabIndex = 191
        Me.Label358.Text = "Parity"
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(29, 117)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(50, 13)
        Me.Label359.TabIndex = 190
        Me.Label359.Text = "Data Bits"
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(29, 89)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(58, 13)
        Me.Label360.TabIndex = 189
        Me.Label360.Text = "Baud Rate"
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(29, 61)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(104, 13)
        Me.Label361.TabIndex = 188
        Me.Label361.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing
        '
        Me.txtSMSOutgoing.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing.Name = "txtSMSOutgoing"
        Me.txtSMSOutgoing.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing.TabIndex = 7
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(29, 12)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(100, 13)
        Me.Label362.TabIndex = 187
        Me.Label362.Text = "SMS Send Enabled"
        '
        'TabPage34
        '
        Me.TabPage34.Controls.Add(Me.Label367)
        Me.TabPage34.Controls.Add(Me.txtSMSSecondsBetweenMessages2)
        Me.TabPage34.Controls.Add(Me.Label368)
        Me.TabPage34.Controls.Add(Me.chckSMSSaveIncoming2)
        Me.TabPage34.Controls.Add(Me.Label369)
        Me.TabPage34.Controls.Add(Me.chckSMSSaveOutgoing2)
        Me.TabPage34.Controls.Add(Me.Label370)
        Me.TabPage34.Controls.Add(Me.btnSMSError2)
        Me.TabPage34.Controls.Add(Me.txtSMSError2)
        Me.TabPage34.Controls.Add(Me.Label371)
        Me.TabPage34.Controls.Add(Me.txtSMSStopBits2)
        Me.TabPage34.Controls.Add(Me.Label372)
        Me.TabPage34.Controls.Add(Me.chckSMSReceiveEnabled2)
        Me.TabPage34.Controls.Add(Me.Label373)
        Me.TabPage34.Controls.Add(Me.chckSMSSendEnabled2)
        Me.TabPage34.Controls.Add(Me.btnSMSIncoming2)
        Me.TabPage34.Controls.Add(Me.txtSMSIncoming2)
        Me.TabPage34.Controls.Add(Me.txtSMSSeconds2)
        Me.TabPage34.Controls.Add(Me.txtSMSParity2)
        Me.TabPage34.Controls.Add(Me.txtSMSDataBits2)
        Me.TabPage34.Controls.Add(Me.txtSMSBaudRate2)
        Me.TabPage34.Controls.Add(Me.txtSMSPort2)
        Me.TabPage34.Controls.Add(Me.btnSMSOutgoing2)
        Me.TabPage34.Controls.Add(Me.Label374)
        Me.TabPage34.Controls.Add(Me.Label375)
        Me.TabPage34.Controls.Add(Me.Label376)
        Me.TabPage34.Controls.Add(Me.Label377)
        Me.TabPage34.Controls.Add(Me.Label378)
        Me.TabPage34.Controls.Add(Me.Label379)
        Me.TabPage34.Controls.Add(Me.Label380)
        Me.TabPage34.Controls.Add(Me.txtSMSOutgoing2)
        Me.TabPage34.Controls.Add(Me.Label381)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(633, 395)
        Me.TabPage34.TabIndex = 1
        Me.TabPage34.Text = "SMS (2)"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(29, 367)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(109, 13)
        Me.Label367.TabIndex = 239
        Me.Label367.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages2
        '
        Me.txtSMSSecondsBetweenMessages2.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages2.Name = "txtSMSSecondsBetweenMessages2"
        Me.txtSMSSecondsBetweenMessages2.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages2.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages2.Text = "10"
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(29, 354)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(187, 13)
        Me.Label368.TabIndex = 238
        Me.Label368.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming2
        '
        Me.chckSMSSaveIncoming2.AutoSize = True
        Me.chckSMSSaveIncoming2.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming2.Name = "chckSMSSaveIncoming2"
        Me.chckSMSSaveIncoming2.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming2.TabIndex = 223
        Me.chckSMSSaveIncoming2.UseVisualStyleBackColor = True
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(29, 331)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(182, 13)
        Me.Label369.TabIndex = 237
        Me.Label369.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing2
        '
        Me.chckSMSSaveOutgoing2.AutoSize = True
        Me.chckSMSSaveOutgoing2.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing2.Name = "chckSMSSaveOutgoing2"
        Me.chckSMSSaveOutgoing2.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing2.TabIndex = 222
        Me.chckSMSSaveOutgoing2.UseVisualStyleBackColor = True
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Location = New System.Drawing.Point(29, 303)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(182, 13)
        Me.Label370.TabIndex = 236
        Me.Label370.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError2
        '
        Me.btnSMSError2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError2.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError2.Name = "btnSMSError2"
        Me.btnSMSError2.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError2.TabIndex = 218
        Me.btnSMSError2.Text = ".."
        Me.btnSMSError2.UseVisualStyleBackColor = True
        '
        'txtSMSError2
        '
        Me.txtSMSError2.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError2.Name = "txtSMSError2"
        Me.txtSMSError2.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError2.TabIndex = 217
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(29, 224)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(120, 13)
        Me.Label371.TabIndex = 235
        Me.Label371.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits2
        '
        Me.txtSMSStopBits2.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits2.Name = "txtSMSStopBits2"
        Me.txtSMSStopBits2.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits2.TabIndex = 214
        Me.txtSMSStopBits2.Text = "1"
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(29, 174)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(49, 13)
        Me.Label372.TabIndex = 234
        Me.Label372.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled2
        '
        Me.chckSMSReceiveEnabled2.AutoSize = True
        Me.chckSMSReceiveEnabled2.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled2.Name = "chckSMSReceiveEnabled2"
        Me.chckSMSReceiveEnabled2.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled2.TabIndex = 209
        Me.chckSMSReceiveEnabled2.UseVisualStyleBackColor = True
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Location = New System.Drawing.Point(29, 36)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(115, 13)
        Me.Label373.TabIndex = 233
        Me.Label373.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled2
        '
        Me.chckSMSSendEnabled2.AutoSize = True
        Me.chckSMSSendEnabled2.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled2.Name = "chckSMSSendEnabled2"
        Me.chckSMSSendEnabled2.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled2.TabIndex = 208
        Me.chckSMSSendEnabled2.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming2
        '
        Me.btnSMSIncoming2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming2.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming2.Name = "btnSMSIncoming2"
        Me.btnSMSIncoming2.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming2.TabIndex = 220
        Me.btnSMSIncoming2.Text = ".."
        Me.btnSMSIncoming2.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming2
        '
        Me.txtSMSIncoming2.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming2.Name = "txtSMSIncoming2"
        Me.txtSMSIncoming2.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming2.TabIndex = 219
        '
        'txtSMSSeconds2
        '
        Me.txtSMSSeconds2.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds2.Name = "txtSMSSeconds2"
        Me.txtSMSSeconds2.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds2.TabIndex = 221
        Me.txtSMSSeconds2.Text = "600"
        '
        'txtSMSParity2
        '
        Me.txtSMSParity2.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity2.Name = "txtSMSParity2"
        Me.txtSMSParity2.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity2.TabIndex = 213
        Me.txtSMSParity2.Text = "0"
        '
        'txtSMSDataBits2
        '
        Me.txtSMSDataBits2.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits2.Name = "txtSMSDataBits2"
        Me.txtSMSDataBits2.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits2.TabIndex = 212
        Me.txtSMSDataBits2.Text = "8"
        '
        'txtSMSBaudRate2
        '
        Me.txtSMSBaudRate2.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate2.Name = "txtSMSBaudRate2"
        Me.txtSMSBaudRate2.Size = New System.Drawing.Size(70, 20)
    End Sub

End Class
End Namespace
