Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSmsTabs3To6()
        '
        'txtSMSBaudRate2
        '
        Me.txtSMSBaudRate2.TabIndex = 211
        Me.txtSMSBaudRate2.Text = "57600"
        '
        'txtSMSPort2
        '
        Me.txtSMSPort2.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort2.Name = "txtSMSPort2"
        Me.txtSMSPort2.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort2.TabIndex = 210
        Me.txtSMSPort2.Text = "COM9"
        '
        'btnSMSOutgoing2
        '
        Me.btnSMSOutgoing2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing2.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing2.Name = "btnSMSOutgoing2"
        Me.btnSMSOutgoing2.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing2.TabIndex = 216
        Me.btnSMSOutgoing2.Text = ".."
        Me.btnSMSOutgoing2.UseVisualStyleBackColor = True
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(29, 277)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(119, 13)
        Me.Label374.TabIndex = 232
        Me.Label374.Text = "Check Every (Seconds)"
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(29, 250)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(95, 13)
        Me.Label375.TabIndex = 231
        Me.Label375.Text = "Incoming Directory"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Location = New System.Drawing.Point(29, 200)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(95, 13)
        Me.Label376.TabIndex = 230
        Me.Label376.Text = "Outgoing Directory"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Location = New System.Drawing.Point(29, 145)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(33, 13)
        Me.Label377.TabIndex = 229
        Me.Label377.Text = "Parity"
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Location = New System.Drawing.Point(29, 117)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(50, 13)
        Me.Label378.TabIndex = 228
        Me.Label378.Text = "Data Bits"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(29, 89)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(58, 13)
        Me.Label379.TabIndex = 227
        Me.Label379.Text = "Baud Rate"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(29, 61)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(104, 13)
        Me.Label380.TabIndex = 226
        Me.Label380.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing2
        '
        Me.txtSMSOutgoing2.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing2.Name = "txtSMSOutgoing2"
        Me.txtSMSOutgoing2.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing2.TabIndex = 215
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(29, 12)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(100, 13)
        Me.Label381.TabIndex = 225
        Me.Label381.Text = "SMS Send Enabled"
        '
        'TabPage35
        '
        Me.TabPage35.Controls.Add(Me.Label382)
        Me.TabPage35.Controls.Add(Me.txtSMSSecondsBetweenMessages3)
        Me.TabPage35.Controls.Add(Me.Label383)
        Me.TabPage35.Controls.Add(Me.chckSMSSaveIncoming3)
        Me.TabPage35.Controls.Add(Me.Label384)
        Me.TabPage35.Controls.Add(Me.chckSMSSaveOutgoing3)
        Me.TabPage35.Controls.Add(Me.Label385)
        Me.TabPage35.Controls.Add(Me.btnSMSError3)
        Me.TabPage35.Controls.Add(Me.txtSMSError3)
        Me.TabPage35.Controls.Add(Me.Label386)
        Me.TabPage35.Controls.Add(Me.txtSMSStopBits3)
        Me.TabPage35.Controls.Add(Me.Label387)
        Me.TabPage35.Controls.Add(Me.chckSMSReceiveEnabled3)
        Me.TabPage35.Controls.Add(Me.Label388)
        Me.TabPage35.Controls.Add(Me.chckSMSSendEnabled3)
        Me.TabPage35.Controls.Add(Me.btnSMSIncoming3)
        Me.TabPage35.Controls.Add(Me.txtSMSIncoming3)
        Me.TabPage35.Controls.Add(Me.txtSMSSeconds3)
        Me.TabPage35.Controls.Add(Me.txtSMSParity3)
        Me.TabPage35.Controls.Add(Me.txtSMSDataBits3)
        Me.TabPage35.Controls.Add(Me.txtSMSBaudRate3)
        Me.TabPage35.Controls.Add(Me.txtSMSPort3)
        Me.TabPage35.Controls.Add(Me.btnSMSOutgoing3)
        Me.TabPage35.Controls.Add(Me.Label389)
        Me.TabPage35.Controls.Add(Me.Label390)
        Me.TabPage35.Controls.Add(Me.Label391)
        Me.TabPage35.Controls.Add(Me.Label392)
        Me.TabPage35.Controls.Add(Me.Label393)
        Me.TabPage35.Controls.Add(Me.Label394)
        Me.TabPage35.Controls.Add(Me.Label395)
        Me.TabPage35.Controls.Add(Me.txtSMSOutgoing3)
        Me.TabPage35.Controls.Add(Me.Label396)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Size = New System.Drawing.Size(633, 395)
        Me.TabPage35.TabIndex = 2
        Me.TabPage35.Text = "SMS (3)"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(29, 367)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(109, 13)
        Me.Label382.TabIndex = 239
        Me.Label382.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages3
        '
        Me.txtSMSSecondsBetweenMessages3.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages3.Name = "txtSMSSecondsBetweenMessages3"
        Me.txtSMSSecondsBetweenMessages3.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages3.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages3.Text = "10"
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(29, 354)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(187, 13)
        Me.Label383.TabIndex = 238
        Me.Label383.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming3
        '
        Me.chckSMSSaveIncoming3.AutoSize = True
        Me.chckSMSSaveIncoming3.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming3.Name = "chckSMSSaveIncoming3"
        Me.chckSMSSaveIncoming3.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming3.TabIndex = 223
        Me.chckSMSSaveIncoming3.UseVisualStyleBackColor = True
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(29, 331)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(182, 13)
        Me.Label384.TabIndex = 237
        Me.Label384.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing3
        '
        Me.chckSMSSaveOutgoing3.AutoSize = True
        Me.chckSMSSaveOutgoing3.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing3.Name = "chckSMSSaveOutgoing3"
        Me.chckSMSSaveOutgoing3.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing3.TabIndex = 222
        Me.chckSMSSaveOutgoing3.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(29, 303)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(182, 13)
        Me.Label385.TabIndex = 236
        Me.Label385.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError3
        '
        Me.btnSMSError3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError3.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError3.Name = "btnSMSError3"
        Me.btnSMSError3.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError3.TabIndex = 218
        Me.btnSMSError3.Text = ".."
        Me.btnSMSError3.UseVisualStyleBackColor = True
        '
        'txtSMSError3
        '
        Me.txtSMSError3.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError3.Name = "txtSMSError3"
        Me.txtSMSError3.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError3.TabIndex = 217
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Location = New System.Drawing.Point(29, 224)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(120, 13)
        Me.Label386.TabIndex = 235
        Me.Label386.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits3
        '
        Me.txtSMSStopBits3.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits3.Name = "txtSMSStopBits3"
        Me.txtSMSStopBits3.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits3.TabIndex = 214
        Me.txtSMSStopBits3.Text = "1"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(29, 174)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(49, 13)
        Me.Label387.TabIndex = 234
        Me.Label387.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled3
        '
        Me.chckSMSReceiveEnabled3.AutoSize = True
        Me.chckSMSReceiveEnabled3.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled3.Name = "chckSMSReceiveEnabled3"
        Me.chckSMSReceiveEnabled3.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled3.TabIndex = 209
        Me.chckSMSReceiveEnabled3.UseVisualStyleBackColor = True
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Location = New System.Drawing.Point(29, 36)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(115, 13)
        Me.Label388.TabIndex = 233
        Me.Label388.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled3
        '
        Me.chckSMSSendEnabled3.AutoSize = True
        Me.chckSMSSendEnabled3.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled3.Name = "chckSMSSendEnabled3"
        Me.chckSMSSendEnabled3.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled3.TabIndex = 208
        Me.chckSMSSendEnabled3.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming3
        '
        Me.btnSMSIncoming3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming3.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming3.Name = "btnSMSIncoming3"
        Me.btnSMSIncoming3.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming3.TabIndex = 220
        Me.btnSMSIncoming3.Text = ".."
        Me.btnSMSIncoming3.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming3
        '
        Me.txtSMSIncoming3.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming3.Name = "txtSMSIncoming3"
        Me.txtSMSIncoming3.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming3.TabIndex = 219
        '
        'txtSMSSeconds3
        '
        Me.txtSMSSeconds3.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds3.Name = "txtSMSSeconds3"
        Me.txtSMSSeconds3.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds3.TabIndex = 221
        Me.txtSMSSeconds3.Text = "600"
        '
        'txtSMSParity3
        '
        Me.txtSMSParity3.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity3.Name = "txtSMSParity3"
        Me.txtSMSParity3.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity3.TabIndex = 213
        Me.txtSMSParity3.Text = "0"
        '
        'txtSMSDataBits3
        '
        Me.txtSMSDataBits3.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits3.Name = "txtSMSDataBits3"
        Me.txtSMSDataBits3.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits3.TabIndex = 212
        Me.txtSMSDataBits3.Text = "8"
        '
        'txtSMSBaudRate3
        '
        Me.txtSMSBaudRate3.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate3.Name = "txtSMSBaudRate3"
        Me.txtSMSBaudRate3.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate3.TabIndex = 211
        Me.txtSMSBaudRate3.Text = "57600"
        '
        'txtSMSPort3
        '
        Me.txtSMSPort3.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort3.Name = "txtSMSPort3"
        Me.txtSMSPort3.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort3.TabIndex = 210
        Me.txtSMSPort3.Text = "COM9"
        '
        'btnSMSOutgoing3
        '
        Me.btnSMSOutgoing3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing3.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing3.Name = "btnSMSOutgoing3"
        Me.btnSMSOutgoing3.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing3.TabIndex = 216
        Me.btnSMSOutgoing3.Text = ".."
        Me.btnSMSOutgoing3.UseVisualStyleBackColor = True
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(29, 277)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(119, 13)
        Me.Label389.TabIndex = 232
        Me.Label389.Text = "Check Every (Seconds)"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(29, 250)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(95, 13)
        Me.Label390.TabIndex = 231
        Me.Label390.Text = "Incoming Directory"
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Location = New System.Drawing.Point(29, 200)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(95, 13)
        Me.Label391.TabIndex = 230
        Me.Label391.Text = "Outgoing Directory"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Location = New System.Drawing.Point(29, 145)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(33, 13)
        Me.Label392.TabIndex = 229
        Me.Label392.Text = "Parity"
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Location = New System.Drawing.Point(29, 117)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(50, 13)
        Me.Label393.TabIndex = 228
        Me.Label393.Text = "Data Bits"
        '
        'Label394
        '
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(29, 89)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(58, 13)
        Me.Label394.TabIndex = 227
        Me.Label394.Text = "Baud Rate"
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(29, 61)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(104, 13)
        Me.Label395.TabIndex = 226
        Me.Label395.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing3
        '
        Me.txtSMSOutgoing3.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing3.Name = "txtSMSOutgoing3"
        Me.txtSMSOutgoing3.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing3.TabIndex = 215
        '
        'Label396
        '
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(29, 12)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(100, 13)
        Me.Label396.TabIndex = 225
        Me.Label396.Text = "SMS Send Enabled"
        '
        'TabPage36
        '
        Me.TabPage36.Controls.Add(Me.Label397)
        Me.TabPage36.Controls.Add(Me.txtSMSSecondsBetweenMessages4)
        Me.TabPage36.Controls.Add(Me.Label398)
        Me.TabPage36.Controls.Add(Me.chckSMSSaveIncoming4)
        Me.TabPage36.Controls.Add(Me.Label399)
        Me.TabPage36.Controls.Add(Me.chckSMSSaveOutgoing4)
        Me.TabPage36.Controls.Add(Me.Label400)
        Me.TabPage36.Controls.Add(Me.btnSMSError4)
        Me.TabPage36.Controls.Add(Me.txtSMSError4)
        Me.TabPage36.Controls.Add(Me.Label401)
        Me.TabPage36.Controls.Add(Me.txtSMSStopBits4)
        Me.TabPage36.Controls.Add(Me.Label402)
        Me.TabPage36.Controls.Add(Me.chckSMSReceiveEnabled4)
        Me.TabPage36.Controls.Add(Me.Label403)
        Me.TabPage36.Controls.Add(Me.chckSMSSendEnabled4)
        Me.TabPage36.Controls.Add(Me.btnSMSIncoming4)
        Me.TabPage36.Controls.Add(Me.txtSMSIncoming4)
        Me.TabPage36.Controls.Add(Me.txtSMSSeconds4)
        Me.TabPage36.Controls.Add(Me.txtSMSParity4)
        Me.TabPage36.Controls.Add(Me.txtSMSDataBits4)
        Me.TabPage36.Controls.Add(Me.txtSMSBaudRate4)
        Me.TabPage36.Controls.Add(Me.txtSMSPort4)
        Me.TabPage36.Controls.Add(Me.btnSMSOutgoing4)
        Me.TabPage36.Controls.Add(Me.Label404)
        Me.TabPage36.Controls.Add(Me.Label405)
        Me.TabPage36.Controls.Add(Me.Label406)
        Me.TabPage36.Controls.Add(Me.Label407)
        Me.TabPage36.Controls.Add(Me.Label408)
        Me.TabPage36.Controls.Add(Me.Label409)
        Me.TabPage36.Controls.Add(Me.Label410)
        Me.TabPage36.Controls.Add(Me.txtSMSOutgoing4)
        Me.TabPage36.Controls.Add(Me.Label411)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Size = New System.Drawing.Size(633, 395)
        Me.TabPage36.TabIndex = 3
        Me.TabPage36.Text = "SMS (4)"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(29, 367)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(109, 13)
        Me.Label397.TabIndex = 239
        Me.Label397.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages4
        '
        Me.txtSMSSecondsBetweenMessages4.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages4.Name = "txtSMSSecondsBetweenMessages4"
        Me.txtSMSSecondsBetweenMessages4.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages4.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages4.Text = "10"
        '
        'Label398
        '
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(29, 354)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(187, 13)
        Me.Label398.TabIndex = 238
        Me.Label398.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming4
        '
        Me.chckSMSSaveIncoming4.AutoSize = True
        Me.chckSMSSaveIncoming4.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming4.Name = "chckSMSSaveIncoming4"
        Me.chckSMSSaveIncoming4.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming4.TabIndex = 223
        Me.chckSMSSaveIncoming4.UseVisualStyleBackColor = True
        '
        'Label399
        '
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(29, 331)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(182, 13)
        Me.Label399.TabIndex = 237
        Me.Label399.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing4
        '
        Me.chckSMSSaveOutgoing4.AutoSize = True
        Me.chckSMSSaveOutgoing4.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing4.Name = "chckSMSSaveOutgoing4"
        Me.chckSMSSaveOutgoing4.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing4.TabIndex = 222
        Me.chckSMSSaveOutgoing4.UseVisualStyleBackColor = True
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(29, 303)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(182, 13)
        Me.Label400.TabIndex = 236
        Me.Label400.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError4
        '
        Me.btnSMSError4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError4.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError4.Name = "btnSMSError4"
        Me.btnSMSError4.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError4.TabIndex = 218
        Me.btnSMSError4.Text = ".."
        Me.btnSMSError4.UseVisualStyleBackColor = True
        '
        'txtSMSError4
        '
        Me.txtSMSError4.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError4.Name = "txtSMSError4"
        Me.txtSMSError4.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError4.TabIndex = 217
        '
        'Label401
        '
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(29, 224)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(120, 13)
        Me.Label401.TabIndex = 235
        Me.Label401.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits4
        '
        Me.txtSMSStopBits4.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits4.Name = "txtSMSStopBits4"
        Me.txtSMSStopBits4.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits4.TabIndex = 214
        Me.txtSMSStopBits4.Text = "1"
        '
        'Label402
        '
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(29, 174)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(49, 13)
        Me.Label402.TabIndex = 234
        Me.Label402.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled4
        '
        Me.chckSMSReceiveEnabled4.AutoSize = True
        Me.chckSMSReceiveEnabled4.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled4.Name = "chckSMSReceiveEnabled4"
        Me.chckSMSReceiveEnabled4.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled4.TabIndex = 209
        Me.chckSMSReceiveEnabled4.UseVisualStyleBackColor = True
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(29, 36)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(115, 13)
        Me.Label403.TabIndex = 233
        Me.Label403.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled4
        '
        Me.chckSMSSendEnabled4.AutoSize = True
        Me.chckSMSSendEnabled4.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled4.Name = "chckSMSSendEnabled4"
        Me.chckSMSSendEnabled4.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled4.TabIndex = 208
        Me.chckSMSSendEnabled4.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming4
        '
        Me.btnSMSIncoming4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming4.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming4.Name = "btnSMSIncoming4"
        Me.btnSMSIncoming4.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming4.TabIndex = 220
        Me.btnSMSIncoming4.Text = ".."
        Me.btnSMSIncoming4.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming4
        '
        Me.txtSMSIncoming4.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming4.Name = "txtSMSIncoming4"
        Me.txtSMSIncoming4.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming4.TabIndex = 219
        '
        'txtSMSSeconds4
        '
        Me.txtSMSSeconds4.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds4.Name = "txtSMSSeconds4"
        Me.txtSMSSeconds4.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds4.TabIndex = 221
        Me.txtSMSSeconds4.Text = "600"
        '
        'txtSMSParity4
        '
        Me.txtSMSParity4.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity4.Name = "txtSMSParity4"
        Me.txtSMSParity4.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity4.TabIndex = 213
        Me.txtSMSParity4.Text = "0"
        '
        'txtSMSDataBits4
        '
        Me.txtSMSDataBits4.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits4.Name = "txtSMSDataBits4"
        Me.txtSMSDataBits4.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits4.TabIndex = 212
        Me.txtSMSDataBits4.Text = "8"
        '
        'txtSMSBaudRate4
        '
        Me.txtSMSBaudRate4.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate4.Name = "txtSMSBaudRate4"
        Me.txtSMSBaudRate4.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate4.TabIndex = 211
        Me.txtSMSBaudRate4.Text = "57600"
        '
        'txtSMSPort4
        '
        Me.txtSMSPort4.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort4.Name = "txtSMSPort4"
        Me.txtSMSPort4.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort4.TabIndex = 210
        Me.txtSMSPort4.Text = "COM9"
        '
        'btnSMSOutgoing4
        '
        Me.btnSMSOutgoing4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing4.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing4.Name = "btnSMSOutgoing4"
        Me.btnSMSOutgoing4.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing4.TabIndex = 216
        Me.btnSMSOutgoing4.Text = ".."
        Me.btnSMSOutgoing4.UseVisualStyleBackColor = True
        '
        'Label404
        '
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(29, 277)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(119, 13)
        Me.Label404.TabIndex = 232
        Me.Label404.Text = "Check Every (Seconds)"
        '
        'Label405
        '
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(29, 250)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(95, 13)
        Me.Label405.TabIndex = 231
        Me.Label405.Text = "Incoming Directory"
        '
        'Label406
        '
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(29, 200)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(95, 13)
        Me.Label406.TabIndex = 230
        Me.Label406.Text = "Outgoing Directory"
        '
        'Label407
        '
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(29, 145)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(33, 13)
        Me.Label407.TabIndex = 229
        Me.Label407.Text = "Parity"
        '
        'Label408
        '
        Me.Label408.AutoSize = True
        Me.Label408.Location = New System.Drawing.Point(29, 117)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(50, 13)
        Me.Label408.TabIndex = 228
        Me.Label408.Text = "Data Bits"
        '
        'Label409
        '
        Me.Label409.AutoSize = True
        Me.Label409.Location = New System.Drawing.Point(29, 89)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(58, 13)
        Me.Label409.TabIndex = 227
        Me.Label409.Text = "Baud Rate"
        '
        'Label410
        '
        Me.Label410.AutoSize = True
        Me.Label410.Location = New System.Drawing.Point(29, 61)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(104, 13)
        Me.Label410.TabIndex = 226
        Me.Label410.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing4
        '
        Me.txtSMSOutgoing4.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing4.Name = "txtSMSOutgoing4"
        Me.txtSMSOutgoing4.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing4.TabIndex = 215
        '
        'Label411
        '
        Me.Label411.AutoSize = True
        Me.Label411.Location = New System.Drawing.Point(29, 12)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(100, 13)
        Me.Label411.TabIndex = 225
        Me.Label411.Text = "SMS Send Enabled"
        '
        'TabPage37
        '
        Me.TabPage37.Controls.Add(Me.Label412)
        Me.TabPage37.Controls.Add(Me.txtSMSSecondsBetweenMessages5)
        Me.TabPage37.Controls.Add(Me.Label413)
        Me.TabPage37.Controls.Add(Me.chckSMSSaveIncoming5)
        Me.TabPage37.Controls.Add(Me.Label414)
        Me.TabPage37.Controls.Add(Me.chckSMSSaveOutgoing5)
        Me.TabPage37.Controls.Add(Me.Label415)
        Me.TabPage37.Controls.Add(Me.btnSMSError5)
        Me.TabPage37.Controls.Add(Me.txtSMSError5)
        Me.TabPage37.Controls.Add(Me.Label416)
        Me.TabPage37.Controls.Add(Me.txtSMSStopBits5)
        Me.TabPage37.Controls.Add(Me.Label417)
        Me.TabPage37.Controls.Add(Me.chckSMSReceiveEnabled5)
        Me.TabPage37.Controls.Add(Me.Label418)
        Me.TabPage37.Controls.Add(Me.chckSMSSendEnabled5)
        Me.TabPage37.Controls.Add(Me.btnSMSIncoming5)
        Me.TabPage37.Controls.Add(Me.txtSMSIncoming5)
        Me.TabPage37.Controls.Add(Me.txtSMSSeconds5)
        Me.TabPage37.Controls.Add(Me.txtSMSParity5)
        Me.TabPage37.Controls.Add(Me.txtSMSDataBits5)
        Me.TabPage37.Controls.Add(Me.txtSMSBaudRate5)
        Me.TabPage37.Controls.Add(Me.txtSMSPort5)
        Me.TabPage37.Controls.Add(Me.btnSMSOutgoing5)
        Me.TabPage37.Controls.Add(Me.Label419)
        Me.TabPage37.Controls.Add(Me.Label420)
        Me.TabPage37.Controls.Add(Me.Label421)
        Me.TabPage37.Controls.Add(Me.Label422)
        Me.TabPage37.Controls.Add(Me.Label423)
        Me.TabPage37.Controls.Add(Me.Label424)
        Me.TabPage37.Controls.Add(Me.Label425)
        Me.TabPage37.Controls.Add(Me.txtSMSOutgoing5)
        Me.TabPage37.Controls.Add(Me.Label426)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Size = New System.Drawing.Size(633, 395)
        Me.TabPage37.TabIndex = 4
        Me.TabPage37.Text = "SMS (5)"
        Me.TabPage37.UseVisualStyleBackColor = True
        '
        'Label412
        '
        Me.Label412.AutoSize = True
        Me.Label412.Location = New System.Drawing.Point(29, 367)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(109, 13)
        Me.Label412.TabIndex = 239
        Me.Label412.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages5
        '
        Me.txtSMSSecondsBetweenMessages5.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages5.Name = "txtSMSSecondsBetweenMessages5"
        Me.txtSMSSecondsBetweenMessages5.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages5.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages5.Text = "10"
        '
        'Label413
        '
        Me.Label413.AutoSize = True
        Me.Label413.Location = New System.Drawing.Point(29, 354)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(187, 13)
        Me.Label413.TabIndex = 238
        Me.Label413.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming5
        '
        Me.chckSMSSaveIncoming5.AutoSize = True
        Me.chckSMSSaveIncoming5.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming5.Name = "chckSMSSaveIncoming5"
        Me.chckSMSSaveIncoming5.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming5.TabIndex = 223
        Me.chckSMSSaveIncoming5.UseVisualStyleBackColor = True
        '
        'Label414
        '
        Me.Label414.AutoSize = True
        Me.Label414.Location = New System.Drawing.Point(29, 331)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(182, 13)
        Me.Label414.TabIndex = 237
        Me.Label414.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing5
        '
        Me.chckSMSSaveOutgoing5.AutoSize = True
        Me.chckSMSSaveOutgoing5.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing5.Name = "chckSMSSaveOutgoing5"
        Me.chckSMSSaveOutgoing5.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing5.TabIndex = 222
        Me.chckSMSSaveOutgoing5.UseVisualStyleBackColor = True
        '
        'Label415
        '
        Me.Label415.AutoSize = True
        Me.Label415.Location = New System.Drawing.Point(29, 303)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(182, 13)
        Me.Label415.TabIndex = 236
        Me.Label415.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError5
        '
        Me.btnSMSError5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError5.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError5.Name = "btnSMSError5"
        Me.btnSMSError5.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError5.TabIndex = 218
        Me.btnSMSError5.Text = ".."
        Me.btnSMSError5.UseVisualStyleBackColor = True
        '
        'txtSMSError5
        '
        Me.txtSMSError5.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError5.Name = "txtSMSError5"
        Me.txtSMSError5.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError5.TabIndex = 217
        '
        'Label416
        '
        Me.Label416.AutoSize = True
        Me.Label416.Location = New System.Drawing.Point(29, 224)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(120, 13)
        Me.Label416.TabIndex = 235
        Me.Label416.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits5
        '
        Me.txtSMSStopBits5.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits5.Name = "txtSMSStopBits5"
        Me.txtSMSStopBits5.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits5.TabIndex = 214
        Me.txtSMSStopBits5.Text = "1"
        '
        'Label417
        '
        Me.Label417.AutoSize = True
        Me.Label417.Location = New System.Drawing.Point(29, 174)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(49, 13)
        Me.Label417.TabIndex = 234
        Me.Label417.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled5
        '
        Me.chckSMSReceiveEnabled5.AutoSize = True
        Me.chckSMSReceiveEnabled5.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled5.Name = "chckSMSReceiveEnabled5"
        Me.chckSMSReceiveEnabled5.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled5.TabIndex = 209
        Me.chckSMSReceiveEnabled5.UseVisualStyleBackColor = True
        '
        'Label418
        '
        Me.Label418.AutoSize = True
        Me.Label418.Location = New System.Drawing.Point(29, 36)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(115, 13)
        Me.Label418.TabIndex = 233
        Me.Label418.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled5
        '
        Me.chckSMSSendEnabled5.AutoSize = True
        Me.chckSMSSendEnabled5.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled5.Name = "chckSMSSendEnabled5"
        Me.chckSMSSendEnabled5.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled5.TabIndex = 208
        Me.chckSMSSendEnabled5.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming5
        '
        Me.btnSMSIncoming5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming5.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming5.Name = "btnSMSIncoming5"
        Me.btnSMSIncoming5.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming5.TabIndex = 220
        Me.btnSMSIncoming5.Text = ".."
        Me.btnSMSIncoming5.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming5
        '
        Me.txtSMSIncoming5.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming5.Name = "txtSMSIncoming5"
        Me.txtSMSIncoming5.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming5.TabIndex = 219
        '
        'txtSMSSeconds5
        '
        Me.txtSMSSeconds5.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds5.Name = "txtSMSSeconds5"
        Me.txtSMSSeconds5.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds5.TabIndex = 221
        Me.txtSMSSeconds5.Text = "600"
        '
        'txtSMSParity5
        '
        Me.txtSMSParity5.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity5.Name = "txtSMSParity5"
        Me.txtSMSParity5.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity5.TabIndex = 213
        Me.txtSMSParity5.Text = "0"
        '
        'txtSMSDataBits5
        '
        Me.txtSMSDataBits5.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits5.Name = "txtSMSDataBits5"
        Me.txtSMSDataBits5.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits5.TabIndex = 212
        Me.txtSMSDataBits5.Text = "8"
        '
        'txtSMSBaudRate5
        '
        Me.txtSMSBaudRate5.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate5.Name = "txtSMSBaudRate5"
        Me.txtSMSBaudRate5.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate5.TabIndex = 211
        Me.txtSMSBaudRate5.Text = "57600"
        '
        'txtSMSPort5
        '
        Me.txtSMSPort5.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort5.Name = "txtSMSPort5"
        Me.txtSMSPort5.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort5.TabIndex = 210
        Me.txtSMSPort5.Text = "COM9"
        '
        'btnSMSOutgoing5
        '
        Me.btnSMSOutgoing5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing5.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing5.Name = "btnSMSOutgoing5"
        Me.btnSMSOutgoing5.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing5.TabIndex = 216
        Me.btnSMSOutgoing5.Text = ".."
        Me.btnSMSOutgoing5.UseVisualStyleBackColor = True
        '
        'Label419
        '
        Me.Label419.AutoSize = True
        Me.Label419.Location = New System.Drawing.Point(29, 277)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(119, 13)
        Me.Label419.TabIndex = 232
        Me.Label419.Text = "Check Every (Seconds)"
        '
        'Label420
        '
        Me.Label420.AutoSize = True
        Me.Label420.Location = New System.Drawing.Point(29, 250)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(95, 13)
        Me.Label420.TabIndex = 231
        Me.Label420.Text = "Incoming Directory"
        '
        'Label421
        '
        Me.Label421.AutoSize = True
        Me.Label421.Location = New System.Drawing.Point(29, 200)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(95, 13)
        Me.Label421.TabIndex = 230
        Me.Label421.Text = "Outgoing Directory"
        '
        'Label422
        '
        Me.Label422.AutoSize = True
        Me.Label422.Location = New System.Drawing.Point(29, 145)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(33, 13)
        Me.Label422.TabIndex = 229
        Me.Label422.Text = "Parity"
        '
        'Label423
        '
        Me.Label423.AutoSize = True
        Me.Label423.Location = New System.Drawing.Point(29, 117)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(50, 13)
        Me.Label423.TabIndex = 228
        Me.Label423.Text = "Data Bits"
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Location = New System.Drawing.Point(29, 89)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(58, 13)
        Me.Label424.TabIndex = 227
        Me.Label424.Text = "Baud Rate"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Location = New System.Drawing.Point(29, 61)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(104, 13)
        Me.Label425.TabIndex = 226
        Me.Label425.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing5
        '
        Me.txtSMSOutgoing5.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing5.Name = "txtSMSOutgoing5"
        Me.txtSMSOutgoing5.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing5.TabIndex = 215
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Location = New System.Drawing.Point(29, 12)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(100, 13)
        Me.Label426.TabIndex = 225
        Me.Label426.Text = "SMS Send Enabled"
        '
        'TabPage38
        '
        Me.TabPage38.Controls.Add(Me.Label427)
        Me.TabPage38.Controls.Add(Me.txtSMSSecondsBetweenMessages6)
        Me.TabPage38.Controls.Add(Me.Label428)
        Me.TabPage38.Controls.Add(Me.chckSMSSaveIncoming6)
        Me.TabPage38.Controls.Add(Me.Label429)
        Me.TabPage38.Controls.Add(Me.chckSMSSaveOutgoing6)
        Me.TabPage38.Controls.Add(Me.Label430)
        Me.TabPage38.Controls.Add(Me.btnSMSError6)
        Me.TabPage38.Controls.Add(Me.txtSMSError6)
        Me.TabPage38.Controls.Add(Me.Label431)
        Me.TabPage38.Controls.Add(Me.txtSMSStopBits6)
        Me.TabPage38.Controls.Add(Me.Label432)
        Me.TabPage38.Controls.Add(Me.chckSMSReceiveEnabled6)
        Me.TabPage38.Controls.Add(Me.Label433)
        Me.TabPage38.Controls.Add(Me.chckSMSSendEnabled6)
        Me.TabPage38.Controls.Add(Me.btnSMSIncoming6)
        Me.TabPage38.Controls.Add(Me.txtSMSIncoming6)
        Me.TabPage38.Controls.Add(Me.txtSMSSeconds6)
        Me.TabPage38.Controls.Add(Me.txtSMSParity6)
        Me.TabPage38.Controls.Add(Me.txtSMSDataBits6)
        Me.TabPage38.Controls.Add(Me.txtSMSBaudRate6)
        Me.TabPage38.Controls.Add(Me.txtSMSPort6)
        Me.TabPage38.Controls.Add(Me.btnSMSOutgoing6)
        Me.TabPage38.Controls.Add(Me.Label434)
        Me.TabPage38.Controls.Add(Me.Label435)
        Me.TabPage38.Controls.Add(Me.Label436)
        Me.TabPage38.Controls.Add(Me.Label437)
        Me.TabPage38.Controls.Add(Me.Label438)
        Me.TabPage38.Controls.Add(Me.Label439)
        Me.TabPage38.Controls.Add(Me.Label440)
        Me.TabPage38.Controls.Add(Me.txtSMSOutgoing6)
        Me.TabPage38.Controls.Add(Me.Label441)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Size = New System.Drawing.Size(633, 395)
        Me.TabPage38.TabIndex = 5
        Me.TabPage38.Text = "SMS (6)"
        Me.TabPage38.UseVisualStyleBackColor = True
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Location = New System.Drawing.Point(29, 367)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(109, 13)
        Me.Label427.TabIndex = 239
        Me.Label427.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages6
        '
        Me.txtSMSSecondsBetweenMessages6.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages6.Name = "txtSMSSecondsBetweenMessages6"
        Me.txtSMSSecondsBetweenMessages6.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages6.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages6.Text = "10"
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Location = New System.Drawing.Point(29, 354)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(187, 13)
        Me.Label428.TabIndex = 238
        Me.Label428.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming6
        '
        Me.chckSMSSaveIncoming6.AutoSize = True
        Me.chckSMSSaveIncoming6.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming6.Name = "chckSMSSaveIncoming6"
        Me.chckSMSSaveIncoming6.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming6.TabIndex = 223
        Me.chckSMSSaveIncoming6.UseVisualStyleBackColor = True
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(29, 331)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(182, 13)
        Me.Label429.TabIndex = 237
        Me.Label429.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing6
        '
        Me.chckSMSSaveOutgoing6.AutoSize = True
        Me.chckSMSSaveOutgoing6.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing6.Name = "chckSMSSaveOutgoing6"
        Me.chckSMSSaveOutgoing6.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing6.TabIndex = 222
        Me.chckSMSSaveOutgoing6.UseVisualStyleBackColor = True
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Location = New System.Drawing.Point(29, 303)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(182, 13)
        Me.Label430.TabIndex = 236
        Me.Label430.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError6
        '
        Me.btnSMSError6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError6.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError6.Name = "btnSMSError6"
        Me.btnSMSError6.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError6.TabIndex = 218
        Me.btnSMSError6.Text = ".."
        Me.btnSMSError6.UseVisualStyleBackColor = True
        '
        'txtSMSError6
        '
        Me.txtSMSError6.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError6.Name = "txtSMSError6"
        Me.txtSMSError6.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError6.TabIndex = 217
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Location = New System.Drawing.Point(29, 224)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(120, 13)
        Me.Label431.TabIndex = 235
        Me.Label431.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits6
        '
        Me.txtSMSStopBits6.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits6.Name = "txtSMSStopBits6"
    End Sub
End Class
End Namespace
