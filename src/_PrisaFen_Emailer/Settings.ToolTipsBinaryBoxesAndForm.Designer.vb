Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeToolTipsBinaryBoxesAndForm()
        Me.Label487.Size = New System.Drawing.Size(109, 13)
        Me.Label487.TabIndex = 239
        Me.Label487.Text = "(Network Dependant)"
        '
        'txtSMSSecondsBetweenMessages10
        '
        Me.txtSMSSecondsBetweenMessages10.Location = New System.Drawing.Point(228, 354)
        Me.txtSMSSecondsBetweenMessages10.Name = "txtSMSSecondsBetweenMessages10"
        Me.txtSMSSecondsBetweenMessages10.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSecondsBetweenMessages10.TabIndex = 224
        Me.txtSMSSecondsBetweenMessages10.Text = "10"
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(29, 354)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(187, 13)
        Me.Label488.TabIndex = 238
        Me.Label488.Text = "Seconds Between Sending Messages"
        '
        'chckSMSSaveIncoming10
        '
        Me.chckSMSSaveIncoming10.AutoSize = True
        Me.chckSMSSaveIncoming10.Location = New System.Drawing.Point(227, 330)
        Me.chckSMSSaveIncoming10.Name = "chckSMSSaveIncoming10"
        Me.chckSMSSaveIncoming10.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveIncoming10.TabIndex = 223
        Me.chckSMSSaveIncoming10.UseVisualStyleBackColor = True
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(29, 331)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(182, 13)
        Me.Label489.TabIndex = 237
        Me.Label489.Text = "Save Incoming SMS into date folders"
        '
        'chckSMSSaveOutgoing10
        '
        Me.chckSMSSaveOutgoing10.AutoSize = True
        Me.chckSMSSaveOutgoing10.Location = New System.Drawing.Point(227, 302)
        Me.chckSMSSaveOutgoing10.Name = "chckSMSSaveOutgoing10"
        Me.chckSMSSaveOutgoing10.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSaveOutgoing10.TabIndex = 222
        Me.chckSMSSaveOutgoing10.UseVisualStyleBackColor = True
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(29, 303)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(182, 13)
        Me.Label490.TabIndex = 236
        Me.Label490.Text = "Save Outgoing SMS into date folders"
        '
        'btnSMSError10
        '
        Me.btnSMSError10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSError10.Location = New System.Drawing.Point(496, 219)
        Me.btnSMSError10.Name = "btnSMSError10"
        Me.btnSMSError10.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSError10.TabIndex = 218
        Me.btnSMSError10.Text = ".."
        Me.btnSMSError10.UseVisualStyleBackColor = True
        '
        'txtSMSError10
        '
        Me.txtSMSError10.Location = New System.Drawing.Point(227, 221)
        Me.txtSMSError10.Name = "txtSMSError10"
        Me.txtSMSError10.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSError10.TabIndex = 217
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(29, 224)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(120, 13)
        Me.Label491.TabIndex = 235
        Me.Label491.Text = "Outgoing Error Directory"
        '
        'txtSMSStopBits10
        '
        Me.txtSMSStopBits10.Location = New System.Drawing.Point(227, 171)
        Me.txtSMSStopBits10.Name = "txtSMSStopBits10"
        Me.txtSMSStopBits10.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSStopBits10.TabIndex = 214
        Me.txtSMSStopBits10.Text = "1"
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(29, 174)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(49, 13)
        Me.Label492.TabIndex = 234
        Me.Label492.Text = "Stop Bits"
        '
        'chckSMSReceiveEnabled10
        '
        Me.chckSMSReceiveEnabled10.AutoSize = True
        Me.chckSMSReceiveEnabled10.Location = New System.Drawing.Point(227, 36)
        Me.chckSMSReceiveEnabled10.Name = "chckSMSReceiveEnabled10"
        Me.chckSMSReceiveEnabled10.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSReceiveEnabled10.TabIndex = 209
        Me.chckSMSReceiveEnabled10.UseVisualStyleBackColor = True
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Location = New System.Drawing.Point(29, 36)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(115, 13)
        Me.Label493.TabIndex = 233
        Me.Label493.Text = "SMS Receive Enabled"
        '
        'chckSMSSendEnabled10
        '
        Me.chckSMSSendEnabled10.AutoSize = True
        Me.chckSMSSendEnabled10.Location = New System.Drawing.Point(227, 12)
        Me.chckSMSSendEnabled10.Name = "chckSMSSendEnabled10"
        Me.chckSMSSendEnabled10.Size = New System.Drawing.Size(15, 14)
        Me.chckSMSSendEnabled10.TabIndex = 208
        Me.chckSMSSendEnabled10.UseVisualStyleBackColor = True
        '
        'btnSMSIncoming10
        '
        Me.btnSMSIncoming10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSIncoming10.Location = New System.Drawing.Point(496, 245)
        Me.btnSMSIncoming10.Name = "btnSMSIncoming10"
        Me.btnSMSIncoming10.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSIncoming10.TabIndex = 220
        Me.btnSMSIncoming10.Text = ".."
        Me.btnSMSIncoming10.UseVisualStyleBackColor = True
        '
        'txtSMSIncoming10
        '
        Me.txtSMSIncoming10.Location = New System.Drawing.Point(227, 247)
        Me.txtSMSIncoming10.Name = "txtSMSIncoming10"
        Me.txtSMSIncoming10.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSIncoming10.TabIndex = 219
        '
        'txtSMSSeconds10
        '
        Me.txtSMSSeconds10.Location = New System.Drawing.Point(227, 274)
        Me.txtSMSSeconds10.Name = "txtSMSSeconds10"
        Me.txtSMSSeconds10.Size = New System.Drawing.Size(30, 20)
        Me.txtSMSSeconds10.TabIndex = 221
        Me.txtSMSSeconds10.Text = "600"
        '
        'txtSMSParity10
        '
        Me.txtSMSParity10.Location = New System.Drawing.Point(227, 142)
        Me.txtSMSParity10.Name = "txtSMSParity10"
        Me.txtSMSParity10.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSParity10.TabIndex = 213
        Me.txtSMSParity10.Text = "0"
        '
        'txtSMSDataBits10
        '
        Me.txtSMSDataBits10.Location = New System.Drawing.Point(227, 114)
        Me.txtSMSDataBits10.Name = "txtSMSDataBits10"
        Me.txtSMSDataBits10.Size = New System.Drawing.Size(39, 20)
        Me.txtSMSDataBits10.TabIndex = 212
        Me.txtSMSDataBits10.Text = "8"
        '
        'txtSMSBaudRate10
        '
        Me.txtSMSBaudRate10.Location = New System.Drawing.Point(227, 86)
        Me.txtSMSBaudRate10.Name = "txtSMSBaudRate10"
        Me.txtSMSBaudRate10.Size = New System.Drawing.Size(70, 20)
        Me.txtSMSBaudRate10.TabIndex = 211
        Me.txtSMSBaudRate10.Text = "57600"
        '
        'txtSMSPort10
        '
        Me.txtSMSPort10.Location = New System.Drawing.Point(227, 58)
        Me.txtSMSPort10.Name = "txtSMSPort10"
        Me.txtSMSPort10.Size = New System.Drawing.Size(56, 20)
        Me.txtSMSPort10.TabIndex = 210
        Me.txtSMSPort10.Text = "COM9"
        '
        'btnSMSOutgoing10
        '
        Me.btnSMSOutgoing10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSOutgoing10.Location = New System.Drawing.Point(496, 195)
        Me.btnSMSOutgoing10.Name = "btnSMSOutgoing10"
        Me.btnSMSOutgoing10.Size = New System.Drawing.Size(21, 23)
        Me.btnSMSOutgoing10.TabIndex = 216
        Me.btnSMSOutgoing10.Text = ".."
        Me.btnSMSOutgoing10.UseVisualStyleBackColor = True
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Location = New System.Drawing.Point(29, 277)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(119, 13)
        Me.Label494.TabIndex = 232
        Me.Label494.Text = "Check Every (Seconds)"
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Location = New System.Drawing.Point(29, 250)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(95, 13)
        Me.Label495.TabIndex = 231
        Me.Label495.Text = "Incoming Directory"
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Location = New System.Drawing.Point(29, 200)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(95, 13)
        Me.Label496.TabIndex = 230
        Me.Label496.Text = "Outgoing Directory"
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Location = New System.Drawing.Point(29, 145)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(33, 13)
        Me.Label497.TabIndex = 229
        Me.Label497.Text = "Parity"
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Location = New System.Drawing.Point(29, 117)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(50, 13)
        Me.Label498.TabIndex = 228
        Me.Label498.Text = "Data Bits"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Location = New System.Drawing.Point(29, 89)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(58, 13)
        Me.Label499.TabIndex = 227
        Me.Label499.Text = "Baud Rate"
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Location = New System.Drawing.Point(29, 61)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(104, 13)
        Me.Label500.TabIndex = 226
        Me.Label500.Text = "Com Port (eg COM1)"
        '
        'txtSMSOutgoing10
        '
        Me.txtSMSOutgoing10.Location = New System.Drawing.Point(227, 197)
        Me.txtSMSOutgoing10.Name = "txtSMSOutgoing10"
        Me.txtSMSOutgoing10.Size = New System.Drawing.Size(263, 20)
        Me.txtSMSOutgoing10.TabIndex = 215
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Location = New System.Drawing.Point(29, 12)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(100, 13)
        Me.Label501.TabIndex = 225
        Me.Label501.Text = "SMS Send Enabled"
        '
        'ttpop3Port
        '
        Me.ttpop3Port.AutomaticDelay = 100
        Me.ttpop3Port.IsBalloon = True
        Me.ttpop3Port.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ttpop3Port.ToolTipTitle = "Hint"
        '
        'ttsmtpPort
        '
        Me.ttsmtpPort.AutoPopDelay = 5000
        Me.ttsmtpPort.InitialDelay = 100
        Me.ttsmtpPort.IsBalloon = True
        Me.ttsmtpPort.ReshowDelay = 100
        Me.ttsmtpPort.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ttsmtpPort.ToolTipTitle = "Hint"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Location = New System.Drawing.Point(44, 370)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(66, 13)
        Me.Label502.TabIndex = 141
        Me.Label502.Text = "Binary Mode"
        '
        'chckFTPBinary
        '
        Me.chckFTPBinary.AutoSize = True
        Me.chckFTPBinary.Location = New System.Drawing.Point(242, 370)
        Me.chckFTPBinary.Name = "chckFTPBinary"
        Me.chckFTPBinary.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary.TabIndex = 142
        Me.chckFTPBinary.UseVisualStyleBackColor = True
        '
        'chckFTPBinary2
        '
        Me.chckFTPBinary2.AutoSize = True
        Me.chckFTPBinary2.Location = New System.Drawing.Point(242, 370)
        Me.chckFTPBinary2.Name = "chckFTPBinary2"
        Me.chckFTPBinary2.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary2.TabIndex = 144
        Me.chckFTPBinary2.UseVisualStyleBackColor = True
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Location = New System.Drawing.Point(44, 370)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(66, 13)
        Me.Label503.TabIndex = 143
        Me.Label503.Text = "Binary Mode"
        '
        'chckFTPBinary3
        '
        Me.chckFTPBinary3.AutoSize = True
        Me.chckFTPBinary3.Location = New System.Drawing.Point(242, 367)
        Me.chckFTPBinary3.Name = "chckFTPBinary3"
        Me.chckFTPBinary3.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary3.TabIndex = 144
        Me.chckFTPBinary3.UseVisualStyleBackColor = True
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Location = New System.Drawing.Point(44, 367)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(66, 13)
        Me.Label504.TabIndex = 143
        Me.Label504.Text = "Binary Mode"
        '
        'chckFTPBinary4
        '
        Me.chckFTPBinary4.AutoSize = True
        Me.chckFTPBinary4.Location = New System.Drawing.Point(242, 368)
        Me.chckFTPBinary4.Name = "chckFTPBinary4"
        Me.chckFTPBinary4.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary4.TabIndex = 144
        Me.chckFTPBinary4.UseVisualStyleBackColor = True
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Location = New System.Drawing.Point(44, 368)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(66, 13)
        Me.Label505.TabIndex = 143
        Me.Label505.Text = "Binary Mode"
        '
        'chckFTPBinary5
        '
        Me.chckFTPBinary5.AutoSize = True
        Me.chckFTPBinary5.Location = New System.Drawing.Point(242, 368)
        Me.chckFTPBinary5.Name = "chckFTPBinary5"
        Me.chckFTPBinary5.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary5.TabIndex = 144
        Me.chckFTPBinary5.UseVisualStyleBackColor = True
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Location = New System.Drawing.Point(44, 368)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(66, 13)
        Me.Label506.TabIndex = 143
        Me.Label506.Text = "Binary Mode"
        '
        'chckFTPBinary6
        '
        Me.chckFTPBinary6.AutoSize = True
        Me.chckFTPBinary6.Location = New System.Drawing.Point(242, 368)
        Me.chckFTPBinary6.Name = "chckFTPBinary6"
        Me.chckFTPBinary6.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary6.TabIndex = 144
        Me.chckFTPBinary6.UseVisualStyleBackColor = True
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Location = New System.Drawing.Point(44, 368)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(66, 13)
        Me.Label507.TabIndex = 143
        Me.Label507.Text = "Binary Mode"
        '
        'chckFTPBinary7
        '
        Me.chckFTPBinary7.AutoSize = True
        Me.chckFTPBinary7.Location = New System.Drawing.Point(242, 368)
        Me.chckFTPBinary7.Name = "chckFTPBinary7"
        Me.chckFTPBinary7.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary7.TabIndex = 144
        Me.chckFTPBinary7.UseVisualStyleBackColor = True
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Location = New System.Drawing.Point(44, 368)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(66, 13)
        Me.Label508.TabIndex = 143
        Me.Label508.Text = "Binary Mode"
        '
        'chckFTPBinary8
        '
        Me.chckFTPBinary8.AutoSize = True
        Me.chckFTPBinary8.Location = New System.Drawing.Point(242, 367)
        Me.chckFTPBinary8.Name = "chckFTPBinary8"
        Me.chckFTPBinary8.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary8.TabIndex = 144
        Me.chckFTPBinary8.UseVisualStyleBackColor = True
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Location = New System.Drawing.Point(44, 367)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(66, 13)
        Me.Label509.TabIndex = 143
        Me.Label509.Text = "Binary Mode"
        '
        'chckFTPBinary9
        '
        Me.chckFTPBinary9.AutoSize = True
        Me.chckFTPBinary9.Location = New System.Drawing.Point(242, 367)
        Me.chckFTPBinary9.Name = "chckFTPBinary9"
        Me.chckFTPBinary9.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary9.TabIndex = 144
        Me.chckFTPBinary9.UseVisualStyleBackColor = True
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Location = New System.Drawing.Point(44, 367)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(66, 13)
        Me.Label510.TabIndex = 143
        Me.Label510.Text = "Binary Mode"
        '
        'chckFTPBinary10
        '
        Me.chckFTPBinary10.AutoSize = True
        Me.chckFTPBinary10.Location = New System.Drawing.Point(242, 368)
        Me.chckFTPBinary10.Name = "chckFTPBinary10"
        Me.chckFTPBinary10.Size = New System.Drawing.Size(15, 14)
        Me.chckFTPBinary10.TabIndex = 144
        Me.chckFTPBinary10.UseVisualStyleBackColor = True
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(44, 368)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(66, 13)
        Me.Label511.TabIndex = 143
        Me.Label511.Text = "Binary Mode"
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 506)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnSave)
        Me.MaximumSize = New System.Drawing.Size(748, 542)
        Me.MinimumSize = New System.Drawing.Size(748, 542)
        Me.Name = "Settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.TabControl1.ResumeLayout(False)
        Me.tabStartup.ResumeLayout(False)
        Me.tabStartup.PerformLayout()
        Me.tabPop3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.tabsmtp.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.tabftp.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage29.PerformLayout()
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage30.PerformLayout()
        Me.tabSMS.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        Me.TabPage34.ResumeLayout(False)
        Me.TabPage34.PerformLayout()
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage35.PerformLayout()
        Me.TabPage36.ResumeLayout(False)
        Me.TabPage36.PerformLayout()
        Me.TabPage37.ResumeLayout(False)
        Me.TabPage37.PerformLayout()
        Me.TabPage38.ResumeLayout(False)
        Me.TabPage38.PerformLayout()
        Me.TabPage39.ResumeLayout(False)
        Me.TabPage39.PerformLayout()
        Me.TabPage40.ResumeLayout(False)
        Me.TabPage40.PerformLayout()
        Me.TabPage41.ResumeLayout(False)
        Me.TabPage41.PerformLayout()
        Me.TabPage42.ResumeLayout(False)
        Me.TabPage42.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
