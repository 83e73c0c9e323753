Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSmsTabs7To10()
        Me.txtSMSStopBits6.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits6.TabIndex = 214
        Me.txtSMSStopBits6.Text = "1"
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Location = New System.Drawing.Point(29, 174)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(49, 13)
        Me.Label432.TabIndex = 234
        Me.Label432.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled6
        '
        Me.chckSMSReceiveEnabled6.AutoSize = True
        Me.chckSMSReceiveEnabled6.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled6.Name = "chckSMSReceiveEnabled6"
        Me.chckSMSReceiveEnabled6.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled6.TabIndex = 209
        Me.chckSMSReceiveEnabled6.UseVisualStyleBackColor = True
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Location = New System.Drawing.Point(29, 36)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(115, 13)
        Me.Label433.TabIndex = 233
        Me.Label433.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled6
        '
        Me.chckSMSSendEnabled6.AutoSize = True
        Me.chckSMSSendEnabled6.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled6.Name = "chckSMSSendEnabled6"
        Me.chckSMSSendEnabled6.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled6.TabIndex = 208
        Me.chckSMSSendEnabled6.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming6
        '
        Me.btnSMSIncoming6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming6.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming6.Name = "btnSMSIncoming6"
        Me.btnSMSIncoming6.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming6.TabIndex = 220
        Me.btnSMSIncoming6.Text = ".."
        Me.btnSMSIncoming6.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming6
        '
        Me.txtSMSIncoming6.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming6.Name = "txtSMSIncoming6"
        Me.txtSMSIncoming6.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming6.TabIndex = 219
        '
        'txtSMSSeconds6
        '
        Me.txtSMSSeconds6.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds6.Name = "txtSMSSeconds6"
        Me.txtSMSSeconds6.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds6.TabIndex = 221
        Me.txtSMSSeconds6.Text = "600"
        '
        'txtSMSParity6
        '
        Me.txtSMSParity6.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity6.Name = "txtSMSParity6"
        Me.txtSMSParity6.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity6.TabIndex = 213
        Me.txtSMSParity6.Text = "0"
        '
        'txtSMSDataBits6
        '
        Me.txtSMSDataBits6.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits6.Name = "txtSMSDataBits6"
        Me.txtSMSDataBits6.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits6.TabIndex = 212
        Me.txtSMSDataBits6.Text = "8"
        '
        'txtSMSBaudRate6
        '
        Me.txtSMSBaudRate6.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate6.Name = "txtSMSBaudRate6"
        Me.txtSMSBaudRate6.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate6.TabIndex = 211
        Me.txtSMSBaudRate6.Text = "57600"
        '
        'txtSMSPort6
        '
        Me.txtSMSPort6.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort6.Name = "txtSMSPort6"
        Me.txtSMSPort6.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort6.TabIndex = 210
        Me.txtSMSPort6.Text = "COM9"
        '
        'btnSMSOutgoing6
        '
        Me.btnSMSOutgoing6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing6.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing6.Name = "btnSMSOutgoing6"
        Me.btnSMSOutgoing6.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing6.TabIndex = 216
        Me.btnSMSOutgoing6.Text = ".."
        Me.btnSMSOutgoing6.UseVisualStyleBackColor = True
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Location = New System.Drawing.Point(29, 277)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(119, 13)
        Me.Label434.TabIndex = 232
        Me.Label434.Text = "Check Every (Seconds)"
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Location = New System.Drawing.Point(29, 250)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(95, 13)
        Me.Label435.TabIndex = 231
        Me.Label435.Text = "Incoming Directory"
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Location = New System.Drawing.Point(29, 200)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(95, 13)
        Me.Label436.TabIndex = 230
        Me.Label436.Text = "Outgoing Directory"
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Location = New System.Drawing.Point(29, 145)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(33, 13)
        Me.Label437.TabIndex = 229
        Me.Label437.Text = "Parity"
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Location = New System.Drawing.Point(29, 117)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(50, 13)
        Me.Label438.TabIndex = 228
        Me.Label438.Text = "Data Bits"
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Location = New System.Drawing.Point(29, 89)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(58, 13)
        Me.Label439.TabIndex = 227
        Me.Label439.Text = "Baud Rate"
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Location = New System.Drawing.Point(29, 61)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(104, 13)
        Me.Label440.TabIndex = 226
        Me.Label440.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing6
        '
        Me.txtSMSOutgoing6.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing6.Name = "txtSMSOutgoing6"
        Me.txtSMSOutgoing6.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing6.TabIndex = 215
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Location = New System.Drawing.Point(29, 12)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(100, 13)
        Me.Label441.TabIndex = 225
        Me.Label441.Text = "SMS Send Enabled"
        '
        'TabPage39
        '
        Me.TabPage39.Controls.Add(Me.Label442)
        Me.TabPage39.Controls.Add(Me.txtSMSSecondsBetweenMessages7)
        Me.TabPage39.Controls.Add(Me.Label443)
        Me.TabPage39.Controls.Add(Me.chckSMSSaveIncoming7)
        Me.TabPage39.Controls.Add(Me.Label444)
        Me.TabPage39.Controls.Add(Me.chckSMSSaveOutgoing7)
        Me.TabPage39.Controls.Add(Me.Label445)
        Me.TabPage39.Controls.Add(Me.btnSMSError7)
        Me.TabPage39.Controls.Add(Me.txtSMSError7)
        Me.TabPage39.Controls.Add(Me.Label446)
        Me.TabPage39.Controls.Add(Me.txtSMSStopBits7)
        Me.TabPage39.Controls.Add(Me.Label447)
        Me.TabPage39.Controls.Add(Me.chckSMSReceiveEnabled7)
        Me.TabPage39.Controls.Add(Me.Label448)
        Me.TabPage39.Controls.Add(Me.chckSMSSendEnabled7)
        Me.TabPage39.Controls.Add(Me.btnSMSIncoming7)
        Me.TabPage39.Controls.Add(Me.txtSMSIncoming7)
        Me.TabPage39.Controls.Add(Me.txtSMSSeconds7)
        Me.TabPage39.Controls.Add(Me.txtSMSParity7)
        Me.TabPage39.Controls.Add(Me.txtSMSDataBits7)
        Me.TabPage39.Controls.Add(Me.txtSMSBaudRate7)
        Me.TabPage39.Controls.Add(Me.txtSMSPort7)
        Me.TabPage39.Controls.Add(Me.btnSMSOutgoing7)
        Me.TabPage39.Controls.Add(Me.Label449)
        Me.TabPage39.Controls.Add(Me.Label450)
        Me.TabPage39.Controls.Add(Me.Label451)
        Me.TabPage39.Controls.Add(Me.Label452)
        Me.TabPage39.Controls.Add(Me.Label453)
        Me.TabPage39.Controls.Add(Me.Label454)
        Me.TabPage39.Controls.Add(Me.Label455)
        Me.TabPage39.Controls.Add(Me.txtSMSOutgoing7)
        Me.TabPage39.Controls.Add(Me.Label456)
        Me.TabPage39.Location = New System.Drawing.Point(4, 22)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Size = New System.Drawing.Size(633, 395)
        Me.TabPage39.TabIndex = 6
        Me.TabPage39.Text = "SMS (7)"
        Me.TabPage39.UseVisualStyleBackColor = True
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Location = New System.Drawing.Point(29, 367)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(109, 13)
        Me.Label442.TabIndex = 239
        Me.Label442.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages7
        '
        Me.txtSMSSecondsBetweenMessages7.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages7.Name = "txtSMSSecondsBetweenMessages7"
        Me.txtSMSSecondsBetweenMessages7.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages7.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages7.Text = "10"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Location = New System.Drawing.Point(29, 354)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(187, 13)
        Me.Label443.TabIndex = 238
        Me.Label443.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming7
        '
        Me.chckSMSSaveIncoming7.AutoSize = True
        Me.chckSMSSaveIncoming7.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming7.Name = "chckSMSSaveIncoming7"
        Me.chckSMSSaveIncoming7.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming7.TabIndex = 223
        Me.chckSMSSaveIncoming7.UseVisualStyleBackColor = True
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Location = New System.Drawing.Point(29, 331)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(182, 13)
        Me.Label444.TabIndex = 237
        Me.Label444.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing7
        '
        Me.chckSMSSaveOutgoing7.AutoSize = True
        Me.chckSMSSaveOutgoing7.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing7.Name = "chckSMSSaveOutgoing7"
        Me.chckSMSSaveOutgoing7.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing7.TabIndex = 222
        Me.chckSMSSaveOutgoing7.UseVisualStyleBackColor = True
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Location = New System.Drawing.Point(29, 303)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(182, 13)
        Me.Label445.TabIndex = 236
        Me.Label445.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError7
        '
        Me.btnSMSError7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError7.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError7.Name = "btnSMSError7"
        Me.btnSMSError7.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError7.TabIndex = 218
        Me.btnSMSError7.Text = ".."
        Me.btnSMSError7.UseVisualStyleBackColor = True
        '
        'txtSMSError7
        '
        Me.txtSMSError7.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError7.Name = "txtSMSError7"
        Me.txtSMSError7.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError7.TabIndex = 217
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Location = New System.Drawing.Point(29, 224)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(120, 13)
        Me.Label446.TabIndex = 235
        Me.Label446.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits7
        '
        Me.txtSMSStopBits7.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits7.Name = "txtSMSStopBits7"
        Me.txtSMSStopBits7.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits7.TabIndex = 214
        Me.txtSMSStopBits7.Text = "1"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Location = New System.Drawing.Point(29, 174)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(49, 13)
        Me.Label447.TabIndex = 234
        Me.Label447.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled7
        '
        Me.chckSMSReceiveEnabled7.AutoSize = True
        Me.chckSMSReceiveEnabled7.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled7.Name = "chckSMSReceiveEnabled7"
        Me.chckSMSReceiveEnabled7.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled7.TabIndex = 209
        Me.chckSMSReceiveEnabled7.UseVisualStyleBackColor = True
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Location = New System.Drawing.Point(29, 36)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(115, 13)
        Me.Label448.TabIndex = 233
        Me.Label448.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled7
        '
        Me.chckSMSSendEnabled7.AutoSize = True
        Me.chckSMSSendEnabled7.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled7.Name = "chckSMSSendEnabled7"
        Me.chckSMSSendEnabled7.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled7.TabIndex = 208
        Me.chckSMSSendEnabled7.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming7
        '
        Me.btnSMSIncoming7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming7.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming7.Name = "btnSMSIncoming7"
        Me.btnSMSIncoming7.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming7.TabIndex = 220
        Me.btnSMSIncoming7.Text = ".."
        Me.btnSMSIncoming7.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming7
        '
        Me.txtSMSIncoming7.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming7.Name = "txtSMSIncoming7"
        Me.txtSMSIncoming7.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming7.TabIndex = 219
        '
        'txtSMSSeconds7
        '
        Me.txtSMSSeconds7.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds7.Name = "txtSMSSeconds7"
        Me.txtSMSSeconds7.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds7.TabIndex = 221
        Me.txtSMSSeconds7.Text = "600"
        '
        'txtSMSParity7
        '
        Me.txtSMSParity7.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity7.Name = "txtSMSParity7"
        Me.txtSMSParity7.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity7.TabIndex = 213
        Me.txtSMSParity7.Text = "0"
        '
        'txtSMSDataBits7
        '
        Me.txtSMSDataBits7.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits7.Name = "txtSMSDataBits7"
        Me.txtSMSDataBits7.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits7.TabIndex = 212
        Me.txtSMSDataBits7.Text = "8"
        '
        'txtSMSBaudRate7
        '
        Me.txtSMSBaudRate7.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate7.Name = "txtSMSBaudRate7"
        Me.txtSMSBaudRate7.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate7.TabIndex = 211
        Me.txtSMSBaudRate7.Text = "57600"
        '
        'txtSMSPort7
        '
        Me.txtSMSPort7.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort7.Name = "txtSMSPort7"
        Me.txtSMSPort7.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort7.TabIndex = 210
        Me.txtSMSPort7.Text = "COM9"
        '
        'btnSMSOutgoing7
        '
        Me.btnSMSOutgoing7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing7.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing7.Name = "btnSMSOutgoing7"
        Me.btnSMSOutgoing7.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing7.TabIndex = 216
        Me.btnSMSOutgoing7.Text = ".."
        Me.btnSMSOutgoing7.UseVisualStyleBackColor = True
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Location = New System.Drawing.Point(29, 277)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(119, 13)
        Me.Label449.TabIndex = 232
        Me.Label449.Text = "Check Every (Seconds)"
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Location = New System.Drawing.Point(29, 250)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(95, 13)
        Me.Label450.TabIndex = 231
        Me.Label450.Text = "Incoming Directory"
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Location = New System.Drawing.Point(29, 200)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(95, 13)
        Me.Label451.TabIndex = 230
        Me.Label451.Text = "Outgoing Directory"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Location = New System.Drawing.Point(29, 145)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(33, 13)
        Me.Label452.TabIndex = 229
        Me.Label452.Text = "Parity"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Location = New System.Drawing.Point(29, 117)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(50, 13)
        Me.Label453.TabIndex = 228
        Me.Label453.Text = "Data Bits"
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Location = New System.Drawing.Point(29, 89)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(58, 13)
        Me.Label454.TabIndex = 227
        Me.Label454.Text = "Baud Rate"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Location = New System.Drawing.Point(29, 61)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(104, 13)
        Me.Label455.TabIndex = 226
        Me.Label455.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing7
        '
        Me.txtSMSOutgoing7.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing7.Name = "txtSMSOutgoing7"
        Me.txtSMSOutgoing7.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing7.TabIndex = 215
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Location = New System.Drawing.Point(29, 12)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(100, 13)
        Me.Label456.TabIndex = 225
        Me.Label456.Text = "SMS Send Enabled"
        '
        'TabPage40
        '
        Me.TabPage40.Controls.Add(Me.Label457)
        Me.TabPage40.Controls.Add(Me.txtSMSSecondsBetweenMessages8)
        Me.TabPage40.Controls.Add(Me.Label458)
        Me.TabPage40.Controls.Add(Me.chckSMSSaveIncoming8)
        Me.TabPage40.Controls.Add(Me.Label459)
        Me.TabPage40.Controls.Add(Me.chckSMSSaveOutgoing8)
        Me.TabPage40.Controls.Add(Me.Label460)
        Me.TabPage40.Controls.Add(Me.btnSMSError8)
        Me.TabPage40.Controls.Add(Me.txtSMSError8)
        Me.TabPage40.Controls.Add(Me.Label461)
        Me.TabPage40.Controls.Add(Me.txtSMSStopBits8)
        Me.TabPage40.Controls.Add(Me.Label462)
        Me.TabPage40.Controls.Add(Me.chckSMSReceiveEnabled8)
        Me.TabPage40.Controls.Add(Me.Label463)
        Me.TabPage40.Controls.Add(Me.chckSMSSendEnabled8)
        Me.TabPage40.Controls.Add(Me.btnSMSIncoming8)
        Me.TabPage40.Controls.Add(Me.txtSMSIncoming8)
        Me.TabPage40.Controls.Add(Me.txtSMSSeconds8)
        Me.TabPage40.Controls.Add(Me.txtSMSParity8)
        Me.TabPage40.Controls.Add(Me.txtSMSDataBits8)
        Me.TabPage40.Controls.Add(Me.txtSMSBaudRate8)
        Me.TabPage40.Controls.Add(Me.txtSMSPort8)
        Me.TabPage40.Controls.Add(Me.btnSMSOutgoing8)
        Me.TabPage40.Controls.Add(Me.Label464)
        Me.TabPage40.Controls.Add(Me.Label465)
        Me.TabPage40.Controls.Add(Me.Label466)
        Me.TabPage40.Controls.Add(Me.Label467)
        Me.TabPage40.Controls.Add(Me.Label468)
        Me.TabPage40.Controls.Add(Me.Label469)
        Me.TabPage40.Controls.Add(Me.Label470)
        Me.TabPage40.Controls.Add(Me.txtSMSOutgoing8)
        Me.TabPage40.Controls.Add(Me.Label471)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Size = New System.Drawing.Size(633, 395)
        Me.TabPage40.TabIndex = 7
        Me.TabPage40.Text = "SMS (8)"
        Me.TabPage40.UseVisualStyleBackColor = True
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Location = New System.Drawing.Point(29, 367)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(109, 13)
        Me.Label457.TabIndex = 239
        Me.Label457.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages8
        '
        Me.txtSMSSecondsBetweenMessages8.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages8.Name = "txtSMSSecondsBetweenMessages8"
        Me.txtSMSSecondsBetweenMessages8.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages8.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages8.Text = "10"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Location = New System.Drawing.Point(29, 354)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(187, 13)
        Me.Label458.TabIndex = 238
        Me.Label458.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming8
        '
        Me.chckSMSSaveIncoming8.AutoSize = True
        Me.chckSMSSaveIncoming8.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming8.Name = "chckSMSSaveIncoming8"
        Me.chckSMSSaveIncoming8.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming8.TabIndex = 223
        Me.chckSMSSaveIncoming8.UseVisualStyleBackColor = True
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Location = New System.Drawing.Point(29, 331)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(182, 13)
        Me.Label459.TabIndex = 237
        Me.Label459.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing8
        '
        Me.chckSMSSaveOutgoing8.AutoSize = True
        Me.chckSMSSaveOutgoing8.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing8.Name = "chckSMSSaveOutgoing8"
        Me.chckSMSSaveOutgoing8.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing8.TabIndex = 222
        Me.chckSMSSaveOutgoing8.UseVisualStyleBackColor = True
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Location = New System.Drawing.Point(29, 303)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(182, 13)
        Me.Label460.TabIndex = 236
        Me.Label460.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError8
        '
        Me.btnSMSError8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError8.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError8.Name = "btnSMSError8"
        Me.btnSMSError8.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError8.TabIndex = 218
        Me.btnSMSError8.Text = ".."
        Me.btnSMSError8.UseVisualStyleBackColor = True
        '
        'txtSMSError8
        '
        Me.txtSMSError8.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError8.Name = "txtSMSError8"
        Me.txtSMSError8.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError8.TabIndex = 217
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Location = New System.Drawing.Point(29, 224)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(120, 13)
        Me.Label461.TabIndex = 235
        Me.Label461.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits8
        '
        Me.txtSMSStopBits8.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits8.Name = "txtSMSStopBits8"
        Me.txtSMSStopBits8.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits8.TabIndex = 214
        Me.txtSMSStopBits8.Text = "1"
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Location = New System.Drawing.Point(29, 174)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(49, 13)
        Me.Label462.TabIndex = 234
        Me.Label462.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled8
        '
        Me.chckSMSReceiveEnabled8.AutoSize = True
        Me.chckSMSReceiveEnabled8.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled8.Name = "chckSMSReceiveEnabled8"
        Me.chckSMSReceiveEnabled8.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled8.TabIndex = 209
        Me.chckSMSReceiveEnabled8.UseVisualStyleBackColor = True
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Location = New System.Drawing.Point(29, 36)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(115, 13)
        Me.Label463.TabIndex = 233
        Me.Label463.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled8
        '
        Me.chckSMSSendEnabled8.AutoSize = True
        Me.chckSMSSendEnabled8.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled8.Name = "chckSMSSendEnabled8"
        Me.chckSMSSendEnabled8.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled8.TabIndex = 208
        Me.chckSMSSendEnabled8.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming8
        '
        Me.btnSMSIncoming8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming8.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming8.Name = "btnSMSIncoming8"
        Me.btnSMSIncoming8.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming8.TabIndex = 220
        Me.btnSMSIncoming8.Text = ".."
        Me.btnSMSIncoming8.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming8
        '
        Me.txtSMSIncoming8.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming8.Name = "txtSMSIncoming8"
        Me.txtSMSIncoming8.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming8.TabIndex = 219
        '
        'txtSMSSeconds8
        '
        Me.txtSMSSeconds8.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds8.Name = "txtSMSSeconds8"
        Me.txtSMSSeconds8.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds8.TabIndex = 221
        Me.txtSMSSeconds8.Text = "600"
        '
        'txtSMSParity8
        '
        Me.txtSMSParity8.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity8.Name = "txtSMSParity8"
        Me.txtSMSParity8.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity8.TabIndex = 213
        Me.txtSMSParity8.Text = "0"
        '
        'txtSMSDataBits8
        '
        Me.txtSMSDataBits8.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits8.Name = "txtSMSDataBits8"
        Me.txtSMSDataBits8.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits8.TabIndex = 212
        Me.txtSMSDataBits8.Text = "8"
        '
        'txtSMSBaudRate8
        '
        Me.txtSMSBaudRate8.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate8.Name = "txtSMSBaudRate8"
        Me.txtSMSBaudRate8.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate8.TabIndex = 211
        Me.txtSMSBaudRate8.Text = "57600"
        '
        'txtSMSPort8
        '
        Me.txtSMSPort8.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort8.Name = "txtSMSPort8"
        Me.txtSMSPort8.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort8.TabIndex = 210
        Me.txtSMSPort8.Text = "COM9"
        '
        'btnSMSOutgoing8
        '
        Me.btnSMSOutgoing8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing8.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing8.Name = "btnSMSOutgoing8"
        Me.btnSMSOutgoing8.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing8.TabIndex = 216
        Me.btnSMSOutgoing8.Text = ".."
        Me.btnSMSOutgoing8.UseVisualStyleBackColor = True
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Location = New System.Drawing.Point(29, 277)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(119, 13)
        Me.Label464.TabIndex = 232
        Me.Label464.Text = "Check Every (Seconds)"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Location = New System.Drawing.Point(29, 250)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(95, 13)
        Me.Label465.TabIndex = 231
        Me.Label465.Text = "Incoming Directory"
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Location = New System.Drawing.Point(29, 200)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(95, 13)
        Me.Label466.TabIndex = 230
        Me.Label466.Text = "Outgoing Directory"
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Location = New System.Drawing.Point(29, 145)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(33, 13)
        Me.Label467.TabIndex = 229
        Me.Label467.Text = "Parity"
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Location = New System.Drawing.Point(29, 117)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(50, 13)
        Me.Label468.TabIndex = 228
        Me.Label468.Text = "Data Bits"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Location = New System.Drawing.Point(29, 89)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(58, 13)
        Me.Label469.TabIndex = 227
        Me.Label469.Text = "Baud Rate"
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Location = New System.Drawing.Point(29, 61)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(104, 13)
        Me.Label470.TabIndex = 226
        Me.Label470.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing8
        '
        Me.txtSMSOutgoing8.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing8.Name = "txtSMSOutgoing8"
        Me.txtSMSOutgoing8.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing8.TabIndex = 215
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Location = New System.Drawing.Point(29, 12)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(100, 13)
        Me.Label471.TabIndex = 225
        Me.Label471.Text = "SMS Send Enabled"
        '
        'TabPage41
        '
        Me.TabPage41.Controls.Add(Me.Label472)
        Me.TabPage41.Controls.Add(Me.txtSMSSecondsBetweenMessages9)
        Me.TabPage41.Controls.Add(Me.Label473)
        Me.TabPage41.Controls.Add(Me.chckSMSSaveIncoming9)
        Me.TabPage41.Controls.Add(Me.Label474)
        Me.TabPage41.Controls.Add(Me.chckSMSSaveOutgoing9)
        Me.TabPage41.Controls.Add(Me.Label475)
        Me.TabPage41.Controls.Add(Me.btnSMSError9)
        Me.TabPage41.Controls.Add(Me.txtSMSError9)
        Me.TabPage41.Controls.Add(Me.Label476)
        Me.TabPage41.Controls.Add(Me.txtSMSStopBits9)
        Me.TabPage41.Controls.Add(Me.Label477)
        Me.TabPage41.Controls.Add(Me.chckSMSReceiveEnabled9)
        Me.TabPage41.Controls.Add(Me.Label478)
        Me.TabPage41.Controls.Add(Me.chckSMSSendEnabled9)
        Me.TabPage41.Controls.Add(Me.btnSMSIncoming9)
        Me.TabPage41.Controls.Add(Me.txtSMSIncoming9)
        Me.TabPage41.Controls.Add(Me.txtSMSSeconds9)
        Me.TabPage41.Controls.Add(Me.txtSMSParity9)
        Me.TabPage41.Controls.Add(Me.txtSMSDataBits9)
        Me.TabPage41.Controls.Add(Me.txtSMSBaudRate9)
        Me.TabPage41.Controls.Add(Me.txtSMSPort9)
        Me.TabPage41.Controls.Add(Me.btnSMSOutgoing9)
        Me.TabPage41.Controls.Add(Me.Label479)
        Me.TabPage41.Controls.Add(Me.Label480)
        Me.TabPage41.Controls.Add(Me.Label481)
        Me.TabPage41.Controls.Add(Me.Label482)
        Me.TabPage41.Controls.Add(Me.Label483)
        Me.TabPage41.Controls.Add(Me.Label484)
        Me.TabPage41.Controls.Add(Me.Label485)
        Me.TabPage41.Controls.Add(Me.txtSMSOutgoing9)
        Me.TabPage41.Controls.Add(Me.Label486)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Size = New System.Drawing.Size(633, 395)
        Me.TabPage41.TabIndex = 8
        Me.TabPage41.Text = "SMS (9)"
        Me.TabPage41.UseVisualStyleBackColor = True
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Location = New System.Drawing.Point(29, 367)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(109, 13)
        Me.Label472.TabIndex = 239
        Me.Label472.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages9
        '
        Me.txtSMSSecondsBetweenMessages9.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages9.Name = "txtSMSSecondsBetweenMessages9"
        Me.txtSMSSecondsBetweenMessages9.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages9.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages9.Text = "10"
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Location = New System.Drawing.Point(29, 354)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(187, 13)
        Me.Label473.TabIndex = 238
        Me.Label473.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming9
        '
        Me.chckSMSSaveIncoming9.AutoSize = True
        Me.chckSMSSaveIncoming9.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming9.Name = "chckSMSSaveIncoming9"
        Me.chckSMSSaveIncoming9.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming9.TabIndex = 223
        Me.chckSMSSaveIncoming9.UseVisualStyleBackColor = True
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Location = New System.Drawing.Point(29, 331)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(182, 13)
        Me.Label474.TabIndex = 237
        Me.Label474.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing9
        '
        Me.chckSMSSaveOutgoing9.AutoSize = True
        Me.chckSMSSaveOutgoing9.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing9.Name = "chckSMSSaveOutgoing9"
        Me.chckSMSSaveOutgoing9.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing9.TabIndex = 222
        Me.chckSMSSaveOutgoing9.UseVisualStyleBackColor = True
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Location = New System.Drawing.Point(29, 303)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(182, 13)
        Me.Label475.TabIndex = 236
        Me.Label475.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError9
        '
        Me.btnSMSError9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError9.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError9.Name = "btnSMSError9"
        Me.btnSMSError9.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError9.TabIndex = 218
        Me.btnSMSError9.Text = ".."
        Me.btnSMSError9.UseVisualStyleBackColor = True
        '
        'txtSMSError9
        '
        Me.txtSMSError9.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError9.Name = "txtSMSError9"
        Me.txtSMSError9.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError9.TabIndex = 217
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Location = New System.Drawing.Point(29, 224)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(120, 13)
        Me.Label476.TabIndex = 235
        Me.Label476.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits9
        '
        Me.txtSMSStopBits9.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits9.Name = "txtSMSStopBits9"
        Me.txtSMSStopBits9.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits9.TabIndex = 214
        Me.txtSMSStopBits9.Text = "1"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Location = New System.Drawing.Point(29, 174)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(49, 13)
        Me.Label477.TabIndex = 234
        Me.Label477.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled9
        '
        Me.chckSMSReceiveEnabled9.AutoSize = True
        Me.chckSMSReceiveEnabled9.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled9.Name = "chckSMSReceiveEnabled9"
        Me.chckSMSReceiveEnabled9.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled9.TabIndex = 209
        Me.chckSMSReceiveEnabled9.UseVisualStyleBackColor = True
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Location = New System.Drawing.Point(29, 36)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(115, 13)
        Me.Label478.TabIndex = 233
        Me.Label478.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled9
        '
        Me.chckSMSSendEnabled9.AutoSize = True
        Me.chckSMSSendEnabled9.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled9.Name = "chckSMSSendEnabled9"
        Me.chckSMSSendEnabled9.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled9.TabIndex = 208
        Me.chckSMSSendEnabled9.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming9
        '
        Me.btnSMSIncoming9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming9.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming9.Name = "btnSMSIncoming9"
        Me.btnSMSIncoming9.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming9.TabIndex = 220
        Me.btnSMSIncoming9.Text = ".."
        Me.btnSMSIncoming9.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming9
        '
        Me.txtSMSIncoming9.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming9.Name = "txtSMSIncoming9"
        Me.txtSMSIncoming9.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming9.TabIndex = 219
        '
        'txtSMSSeconds9
        '
        Me.txtSMSSeconds9.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds9.Name = "txtSMSSeconds9"
        Me.txtSMSSeconds9.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds9.TabIndex = 221
        Me.txtSMSSeconds9.Text = "600"
        '
        'txtSMSParity9
        '
        Me.txtSMSParity9.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity9.Name = "txtSMSParity9"
        Me.txtSMSParity9.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity9.TabIndex = 213
        Me.txtSMSParity9.Text = "0"
        '
        'txtSMSDataBits9
        '
        Me.txtSMSDataBits9.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits9.Name = "txtSMSDataBits9"
        Me.txtSMSDataBits9.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits9.TabIndex = 212
        Me.txtSMSDataBits9.Text = "8"
        '
        'txtSMSBaudRate9
        '
        Me.txtSMSBaudRate9.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate9.Name = "txtSMSBaudRate9"
        Me.txtSMSBaudRate9.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate9.TabIndex = 211
        Me.txtSMSBaudRate9.Text = "57600"
        '
        'txtSMSPort9
        '
        Me.txtSMSPort9.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort9.Name = "txtSMSPort9"
        Me.txtSMSPort9.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort9.TabIndex = 210
        Me.txtSMSPort9.Text = "COM9"
        '
        'btnSMSOutgoing9
        '
        Me.btnSMSOutgoing9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing9.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing9.Name = "btnSMSOutgoing9"
        Me.btnSMSOutgoing9.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing9.TabIndex = 216
        Me.btnSMSOutgoing9.Text = ".."
        Me.btnSMSOutgoing9.UseVisualStyleBackColor = True
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(29, 277)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(119, 13)
        Me.Label479.TabIndex = 232
        Me.Label479.Text = "Check Every (Seconds)"
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(29, 250)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(95, 13)
        Me.Label480.TabIndex = 231
        Me.Label480.Text = "Incoming Directory"
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(29, 200)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(95, 13)
        Me.Label481.TabIndex = 230
        Me.Label481.Text = "Outgoing Directory"
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(29, 145)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(33, 13)
        Me.Label482.TabIndex = 229
        Me.Label482.Text = "Parity"
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(29, 117)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(50, 13)
        Me.Label483.TabIndex = 228
        Me.Label483.Text = "Data Bits"
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Location = New System.Drawing.Point(29, 89)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(58, 13)
        Me.Label484.TabIndex = 227
        Me.Label484.Text = "Baud Rate"
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Location = New System.Drawing.Point(29, 61)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(104, 13)
        Me.Label485.TabIndex = 226
        Me.Label485.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing9
        '
        Me.txtSMSOutgoing9.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing9.Name = "txtSMSOutgoing9"
        Me.txtSMSOutgoing9.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing9.TabIndex = 215
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Location = New System.Drawing.Point(29, 12)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(100, 13)
        Me.Label486.TabIndex = 225
        Me.Label486.Text = "SMS Send Enabled"
        '
        'TabPage42
        '
        Me.TabPage42.Controls.Add(Me.Label487)
        Me.TabPage42.Controls.Add(Me.txtSMSSecondsBetweenMessages10)
        Me.TabPage42.Controls.Add(Me.Label488)
        Me.TabPage42.Controls.Add(Me.chckSMSSaveIncoming10)
        Me.TabPage42.Controls.Add(Me.Label489)
        Me.TabPage42.Controls.Add(Me.chckSMSSaveOutgoing10)
        Me.TabPage42.Controls.Add(Me.Label490)
        Me.TabPage42.Controls.Add(Me.btnSMSError10)
        Me.TabPage42.Controls.Add(Me.txtSMSError10)
        Me.TabPage42.Controls.Add(Me.Label491)
        Me.TabPage42.Controls.Add(Me.txtSMSStopBits10)
        Me.TabPage42.Controls.Add(Me.Label492)
        Me.TabPage42.Controls.Add(Me.chckSMSReceiveEnabled10)
        Me.TabPage42.Controls.Add(Me.Label493)
        Me.TabPage42.Controls.Add(Me.chckSMSSendEnabled10)
        Me.TabPage42.Controls.Add(Me.btnSMSIncoming10)
        Me.TabPage42.Controls.Add(Me.txtSMSIncoming10)
        Me.TabPage42.Controls.Add(Me.txtSMSSeconds10)
        Me.TabPage42.Controls.Add(Me.txtSMSParity10)
        Me.TabPage42.Controls.Add(Me.txtSMSDataBits10)
        Me.TabPage42.Controls.Add(Me.txtSMSBaudRate10)
        Me.TabPage42.Controls.Add(Me.txtSMSPort10)
        Me.TabPage42.Controls.Add(Me.btnSMSOutgoing10)
        Me.TabPage42.Controls.Add(Me.Label494)
        Me.TabPage42.Controls.Add(Me.Label495)
        Me.TabPage42.Controls.Add(Me.Label496)
        Me.TabPage42.Controls.Add(Me.Label497)
        Me.TabPage42.Controls.Add(Me.Label498)
        Me.TabPage42.Controls.Add(Me.Label499)
        Me.TabPage42.Controls.Add(Me.Label500)
        Me.TabPage42.Controls.Add(Me.txtSMSOutgoing10)
        Me.TabPage42.Controls.Add(Me.Label501)
        Me.TabPage42.Location = New System.Drawing.Point(4, 22)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Size = New System.Drawing.Size(633, 395)
        Me.TabPage42.TabIndex = 9
        Me.TabPage42.Text = "SMS (10)"
        Me.TabPage42.UseVisualStyleBackColor = True
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Location = New System.Drawing.Point(29, 367)
        Me.Label487.Name = "Label487"
    End Sub

End Class
End Namespace
