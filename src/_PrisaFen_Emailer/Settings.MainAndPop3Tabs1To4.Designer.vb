Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMainAndPop3Tabs1To4()
        Me.txtSMSPort8 = New System.Windows.Forms.TextBox
        Me.btnSMSOutgoing8 = New System.Windows.Forms.Button
        Me.Label464 = New System.Windows.Forms.Label
        Me.Label465 = New System.Windows.Forms.Label
        Me.Label466 = New System.Windows.Forms.Label
        Me.Label467 = New System.Windows.Forms.Label
        Me.Label468 = New System.Windows.Forms.Label
        Me.Label469 = New System.Windows.Forms.Label
        Me.Label470 = New System.Windows.Forms.Label
        Me.txtSMSOutgoing8 = New System.Windows.Forms.TextBox
        Me.Label471 = New System.Windows.Forms.Label
        Me.TabPage41 = New System.Windows.Forms.TabPage
        Me.Label472 = New System.Windows.Forms.Label
        Me.txtSMSSecondsBetweenMessages9 = New System.Windows.Forms.TextBox
        Me.Label473 = New System.Windows.Forms.Label
        Me.chckSMSSaveIncoming9 = New System.Windows.Forms.CheckBox
        Me.Label474 = New System.Windows.Forms.Label
        Me.chckSMSSaveOutgoing9 = New System.Windows.Forms.CheckBox
        Me.Label475 = New System.Windows.Forms.Label
        Me.btnSMSError9 = New System.Windows.Forms.Button
        Me.txtSMSError9 = New System.Windows.Forms.TextBox
        Me.Label476 = New System.Windows.Forms.Label
        Me.txtSMSStopBits9 = New System.Windows.Forms.TextBox
        Me.Label477 = New System.Windows.Forms.Label
        Me.chckSMSReceiveEnabled9 = New System.Windows.Forms.CheckBox
        Me.Label478 = New System.Windows.Forms.Label
        Me.chckSMSSendEnabled9 = New System.Windows.Forms.CheckBox
        Me.btnSMSIncoming9 = New System.Windows.Forms.Button
        Me.txtSMSIncoming9 = New System.Windows.Forms.TextBox
        Me.txtSMSSeconds9 = New System.Windows.Forms.TextBox
        Me.txtSMSParity9 = New System.Windows.Forms.TextBox
        Me.txtSMSDataBits9 = New System.Windows.Forms.TextBox
        Me.txtSMSBaudRate9 = New System.Windows.Forms.TextBox
        Me.txtSMSPort9 = New System.Windows.Forms.TextBox
        Me.btnSMSOutgoing9 = New System.Windows.Forms.Button
        Me.Label479 = New System.Windows.Forms.Label
        Me.Label480 = New System.Windows.Forms.Label
        Me.Label481 = New System.Windows.Forms.Label
        Me.Label482 = New System.Windows.Forms.Label
        Me.Label483 = New System.Windows.Forms.Label
        Me.Label484 = New System.Windows.Forms.Label
        Me.Label485 = New System.Windows.Forms.Label
        Me.txtSMSOutgoing9 = New System.Windows.Forms.TextBox
        Me.Label486 = New System.Windows.Forms.Label
        Me.TabPage42 = New System.Windows.Forms.TabPage
        Me.Label487 = New System.Windows.Forms.Label
        Me.txtSMSSecondsBetweenMessages10 = New System.Windows.Forms.TextBox
        Me.Label488 = New System.Windows.Forms.Label
        Me.chckSMSSaveIncoming10 = New System.Windows.Forms.CheckBox
        Me.Label489 = New System.Windows.Forms.Label
        Me.chckSMSSaveOutgoing10 = New System.Windows.Forms.CheckBox
        Me.Label490 = New System.Windows.Forms.Label
        Me.btnSMSError10 = New System.Windows.Forms.Button
        Me.txtSMSError10 = New System.Windows.Forms.TextBox
        Me.Label491 = New System.Windows.Forms.Label
        Me.txtSMSStopBits10 = New System.Windows.Forms.TextBox
        Me.Label492 = New System.Windows.Forms.Label
        Me.chckSMSReceiveEnabled10 = New System.Windows.Forms.CheckBox
        Me.Label493 = New System.Windows.Forms.Label
        Me.chckSMSSendEnabled10 = New System.Windows.Forms.CheckBox
        Me.btnSMSIncoming10 = New System.Windows.Forms.Button
        Me.txtSMSIncoming10 = New System.Windows.Forms.TextBox
        Me.txtSMSSeconds10 = New System.Windows.Forms.TextBox
        Me.txtSMSParity10 = New System.Windows.Forms.TextBox
        Me.txtSMSDataBits10 = New System.Windows.Forms.TextBox
        Me.txtSMSBaudRate10 = New System.Windows.Forms.TextBox
        Me.txtSMSPort10 = New System.Windows.Forms.TextBox
        Me.btnSMSOutgoing10 = New System.Windows.Forms.Button
        Me.Label494 = New System.Windows.Forms.Label
        Me.Label495 = New System.Windows.Forms.Label
        Me.Label496 = New System.Windows.Forms.Label
        Me.Label497 = New System.Windows.Forms.Label
        Me.Label498 = New System.Windows.Forms.Label
        Me.Label499 = New System.Windows.Forms.Label
        Me.Label500 = New System.Windows.Forms.Label
        Me.txtSMSOutgoing10 = New System.Windows.Forms.TextBox
        Me.Label501 = New System.Windows.Forms.Label
        Me.fbdOutgoing = New System.Windows.Forms.FolderBrowserDialog
        Me.fbdError = New System.Windows.Forms.FolderBrowserDialog
        Me.fbdFTPOutgoing = New System.Windows.Forms.FolderBrowserDialog
        Me.fbdFTPIncoming = New System.Windows.Forms.FolderBrowserDialog
        Me.ttpop3Port = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttsmtpPort = New System.Windows.Forms.ToolTip(Me.components)
        Me.fbdSMSOutgoing = New System.Windows.Forms.FolderBrowserDialog
        Me.fbdSMSIncoming = New System.Windows.Forms.FolderBrowserDialog
        Me.fbdSMSError = New System.Windows.Forms.FolderBrowserDialog
        Me.Label502 = New System.Windows.Forms.Label
        Me.chckFTPBinary = New System.Windows.Forms.CheckBox
        Me.chckFTPBinary2 = New System.Windows.Forms.CheckBox
        Me.Label503 = New System.Windows.Forms.Label
        Me.chckFTPBinary3 = New System.Windows.Forms.CheckBox
        Me.Label504 = New System.Windows.Forms.Label
        Me.chckFTPBinary4 = New System.Windows.Forms.CheckBox
        Me.Label505 = New System.Windows.Forms.Label
        Me.chckFTPBinary5 = New System.Windows.Forms.CheckBox
        Me.Label506 = New System.Windows.Forms.Label
        Me.chckFTPBinary6 = New System.Windows.Forms.CheckBox
        Me.Label507 = New System.Windows.Forms.Label
        Me.chckFTPBinary7 = New System.Windows.Forms.CheckBox
        Me.Label508 = New System.Windows.Forms.Label
        Me.chckFTPBinary8 = New System.Windows.Forms.CheckBox
        Me.Label509 = New System.Windows.Forms.Label
        Me.chckFTPBinary9 = New System.Windows.Forms.CheckBox
        Me.Label510 = New System.Windows.Forms.Label
        Me.chckFTPBinary10 = New System.Windows.Forms.CheckBox
        Me.Label511 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.tabStartup.SuspendLayout()
        Me.tabPop3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.tabsmtp.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.tabftp.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.tabSMS.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.TabPage34.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        Me.TabPage36.SuspendLayout()
        Me.TabPage37.SuspendLayout()
        Me.TabPage38.SuspendLayout()
        Me.TabPage39.SuspendLayout()
        Me.TabPage40.SuspendLayout()
        Me.TabPage41.SuspendLayout()
        Me.TabPage42.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(76, 471)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnReturn
        '
        Me.btnReturn.Location = New System.Drawing.Point(157, 471)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(75, 23)
        Me.btnReturn.TabIndex = 10
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseVisualStyleBackColor = True
        '
        'fbdIncoming
        '
        Me.fbdIncoming.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabStartup)
        Me.TabControl1.Controls.Add(Me.tabPop3)
        Me.TabControl1.Controls.Add(Me.tabsmtp)
        Me.TabControl1.Controls.Add(Me.tabftp)
        Me.TabControl1.Controls.Add(Me.tabSMS)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(655, 453)
        Me.TabControl1.TabIndex = 0
        '
        'tabStartup
        '
        Me.tabStartup.Controls.Add(Me.chckStartup)
        Me.tabStartup.Controls.Add(Me.Label35)
        Me.tabStartup.Location = New System.Drawing.Point(4, 22)
        Me.tabStartup.Name = "tabStartup"
        Me.tabStartup.Size = New System.Drawing.Size(647, 427)
        Me.tabStartup.TabIndex = 3
        Me.tabStartup.Text = "Main"
        Me.tabStartup.UseVisualStyleBackColor = True
        '
        'chckStartup
        '
        Me.chckStartup.AutoSize = True
        Me.chckStartup.Location = New System.Drawing.Point(235, 16)
        Me.chckStartup.Name = "chckStartup"
        Me.chckStartup.Size = New System.Drawing.Size(15, 14)
        Me.chckStartup.TabIndex = 47
        Me.chckStartup.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(46, 16)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(175, 13)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "Check Immediately on program load"
        '
        'tabPop3
        '
        Me.tabPop3.Controls.Add(Me.TabControl2)
        Me.tabPop3.Location = New System.Drawing.Point(4, 22)
        Me.tabPop3.Name = "tabPop3"
        Me.tabPop3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPop3.Size = New System.Drawing.Size(647, 427)
        Me.tabPop3.TabIndex = 0
        Me.tabPop3.Text = "Pop3"
        Me.tabPop3.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Location = New System.Drawing.Point(6, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(583, 415)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtPop3ForwardEmail)
        Me.TabPage1.Controls.Add(Me.chckPop3SaveEmails)
        Me.TabPage1.Controls.Add(Me.chckPop3Unread)
        Me.TabPage1.Controls.Add(Me.chckPop3ForwardMessage)
        Me.TabPage1.Controls.Add(Me.chckPop3DeleteMessage)
        Me.TabPage1.Controls.Add(Me.txtpop3Port)
        Me.TabPage1.Controls.Add(Me.txtpop3Server)
        Me.TabPage1.Controls.Add(Me.txtpop3Password)
        Me.TabPage1.Controls.Add(Me.btnIncoming)
        Me.TabPage1.Controls.Add(Me.txtpop3UserName)
        Me.TabPage1.Controls.Add(Me.chckPop3Enabled)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.txtPop3Seconds)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtPop3Incoming)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(575, 389)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Pop3 (1)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail
        '
        Me.txtPop3ForwardEmail.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail.Name = "txtPop3ForwardEmail"
        Me.txtPop3ForwardEmail.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail.TabIndex = 9
        '
        'chckPop3SaveEmails
        '
        Me.chckPop3SaveEmails.AutoSize = True
        Me.chckPop3SaveEmails.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails.Name = "chckPop3SaveEmails"
        Me.chckPop3SaveEmails.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails.TabIndex = 12
        Me.chckPop3SaveEmails.UseVisualStyleBackColor = True
        '
        'chckPop3Unread
        '
        Me.chckPop3Unread.AutoSize = True
        Me.chckPop3Unread.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread.Name = "chckPop3Unread"
        Me.chckPop3Unread.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread.TabIndex = 11
        Me.chckPop3Unread.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage
        '
        Me.chckPop3ForwardMessage.AutoSize = True
        Me.chckPop3ForwardMessage.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage.Name = "chckPop3ForwardMessage"
        Me.chckPop3ForwardMessage.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage.TabIndex = 8
        Me.chckPop3ForwardMessage.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage
        '
        Me.chckPop3DeleteMessage.AutoSize = True
        Me.chckPop3DeleteMessage.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage.Name = "chckPop3DeleteMessage"
        Me.chckPop3DeleteMessage.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage.TabIndex = 7
        Me.chckPop3DeleteMessage.UseVisualStyleBackColor = True
        '
        'txtpop3Port
        '
        Me.txtpop3Port.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port.Name = "txtpop3Port"
        Me.txtpop3Port.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port.TabIndex = 4
        '
        'txtpop3Server
        '
        Me.txtpop3Server.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server.Name = "txtpop3Server"
        Me.txtpop3Server.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server.TabIndex = 3
        '
        'txtpop3Password
        '
        Me.txtpop3Password.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password.Name = "txtpop3Password"
        Me.txtpop3Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password.TabIndex = 2
        '
        'btnIncoming
        '
        Me.btnIncoming.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming.Name = "btnIncoming"
        Me.btnIncoming.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming.TabIndex = 6
        Me.btnIncoming.Text = ".."
        Me.btnIncoming.UseVisualStyleBackColor = True
        '
        'txtpop3UserName
        '
        Me.txtpop3UserName.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName.Name = "txtpop3UserName"
        Me.txtpop3UserName.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName.TabIndex = 1
        '
        'chckPop3Enabled
        '
        Me.chckPop3Enabled.AutoSize = True
        Me.chckPop3Enabled.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled.Name = "chckPop3Enabled"
        Me.chckPop3Enabled.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled.TabIndex = 0
        Me.chckPop3Enabled.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(33, 321)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(142, 13)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "Save emails into date folders"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(33, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "Username"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(33, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "Password"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(33, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "Port"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(33, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Server Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(33, 181)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(138, 13)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "Delete message from server"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(33, 209)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "Forward message"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(33, 237)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 13)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Forwarding email address"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 293)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 13)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Get unread messages only"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(33, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Pop3 Enabled"
        '
        'txtPop3Seconds
        '
        Me.txtPop3Seconds.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds.Name = "txtPop3Seconds"
        Me.txtPop3Seconds.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 265)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(174, 13)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Connect To Server Time (Seconds)"
        '
        'txtPop3Incoming
        '
        Me.txtPop3Incoming.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming.Name = "txtPop3Incoming"
        Me.txtPop3Incoming.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Incoming Directory"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.txtPop3ForwardEmail2)
        Me.TabPage2.Controls.Add(Me.chckPop3SaveEmails2)
        Me.TabPage2.Controls.Add(Me.chckPop3Unread2)
        Me.TabPage2.Controls.Add(Me.chckPop3ForwardMessage2)
        Me.TabPage2.Controls.Add(Me.chckPop3DeleteMessage2)
        Me.TabPage2.Controls.Add(Me.txtpop3Port2)
        Me.TabPage2.Controls.Add(Me.txtpop3Server2)
        Me.TabPage2.Controls.Add(Me.txtpop3Password2)
        Me.TabPage2.Controls.Add(Me.btnIncoming2)
        Me.TabPage2.Controls.Add(Me.txtpop3UserName2)
        Me.TabPage2.Controls.Add(Me.chckPop3Enabled2)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.txtPop3Seconds2)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.txtPop3Incoming2)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(575, 389)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Pop3 (2)"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(359, 311)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Copy From Pop3 (1)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail2
        '
        Me.txtPop3ForwardEmail2.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail2.Name = "txtPop3ForwardEmail2"
        Me.txtPop3ForwardEmail2.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail2.TabIndex = 9
        '
        'chckPop3SaveEmails2
        '
        Me.chckPop3SaveEmails2.AutoSize = True
        Me.chckPop3SaveEmails2.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails2.Name = "chckPop3SaveEmails2"
        Me.chckPop3SaveEmails2.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails2.TabIndex = 12
        Me.chckPop3SaveEmails2.UseVisualStyleBackColor = True
        '
        'chckPop3Unread2
        '
        Me.chckPop3Unread2.AutoSize = True
        Me.chckPop3Unread2.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread2.Name = "chckPop3Unread2"
        Me.chckPop3Unread2.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread2.TabIndex = 11
        Me.chckPop3Unread2.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage2
        '
        Me.chckPop3ForwardMessage2.AutoSize = True
        Me.chckPop3ForwardMessage2.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage2.Name = "chckPop3ForwardMessage2"
        Me.chckPop3ForwardMessage2.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage2.TabIndex = 8
        Me.chckPop3ForwardMessage2.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage2
        '
        Me.chckPop3DeleteMessage2.AutoSize = True
        Me.chckPop3DeleteMessage2.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage2.Name = "chckPop3DeleteMessage2"
        Me.chckPop3DeleteMessage2.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage2.TabIndex = 7
        Me.chckPop3DeleteMessage2.UseVisualStyleBackColor = True
        '
        'txtpop3Port2
        '
        Me.txtpop3Port2.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port2.Name = "txtpop3Port2"
        Me.txtpop3Port2.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port2.TabIndex = 4
        '
        'txtpop3Server2
        '
        Me.txtpop3Server2.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server2.Name = "txtpop3Server2"
        Me.txtpop3Server2.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server2.TabIndex = 3
        '
        'txtpop3Password2
        '
        Me.txtpop3Password2.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password2.Name = "txtpop3Password2"
        Me.txtpop3Password2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password2.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password2.TabIndex = 2
        '
        'btnIncoming2
        '
        Me.btnIncoming2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming2.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming2.Name = "btnIncoming2"
        Me.btnIncoming2.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming2.TabIndex = 6
        Me.btnIncoming2.Text = ".."
        Me.btnIncoming2.UseVisualStyleBackColor = True
        '
        'txtpop3UserName2
        '
        Me.txtpop3UserName2.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName2.Name = "txtpop3UserName2"
        Me.txtpop3UserName2.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName2.TabIndex = 1
        '
        'chckPop3Enabled2
        '
        Me.chckPop3Enabled2.AutoSize = True
        Me.chckPop3Enabled2.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled2.Name = "chckPop3Enabled2"
        Me.chckPop3Enabled2.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled2.TabIndex = 0
        Me.chckPop3Enabled2.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(33, 321)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(142, 13)
        Me.Label37.TabIndex = 119
        Me.Label37.Text = "Save emails into date folders"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(33, 41)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 13)
        Me.Label38.TabIndex = 118
        Me.Label38.Text = "Username"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(33, 69)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 13)
        Me.Label39.TabIndex = 117
        Me.Label39.Text = "Password"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(33, 125)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 13)
        Me.Label40.TabIndex = 116
        Me.Label40.Text = "Port"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(33, 97)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(69, 13)
        Me.Label41.TabIndex = 115
        Me.Label41.Text = "Server Name"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(33, 181)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(138, 13)
        Me.Label42.TabIndex = 114
        Me.Label42.Text = "Delete message from server"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(33, 209)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(90, 13)
        Me.Label43.TabIndex = 113
        Me.Label43.Text = "Forward message"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(33, 237)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(126, 13)
        Me.Label44.TabIndex = 112
        Me.Label44.Text = "Forwarding email address"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(33, 293)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(132, 13)
        Me.Label45.TabIndex = 111
        Me.Label45.Text = "Get unread messages only"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(33, 17)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(74, 13)
        Me.Label46.TabIndex = 110
        Me.Label46.Text = "Pop3 Enabled"
        '
        'txtPop3Seconds2
        '
        Me.txtPop3Seconds2.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds2.Name = "txtPop3Seconds2"
        Me.txtPop3Seconds2.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds2.TabIndex = 10
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(33, 265)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(174, 13)
        Me.Label47.TabIndex = 108
        Me.Label47.Text = "Connect To Server Time (Seconds)"
        '
        'txtPop3Incoming2
        '
        Me.txtPop3Incoming2.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming2.Name = "txtPop3Incoming2"
        Me.txtPop3Incoming2.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming2.TabIndex = 5
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(33, 153)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(95, 13)
        Me.Label48.TabIndex = 106
        Me.Label48.Text = "Incoming Directory"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.btnIncoming3)
        Me.TabPage3.Controls.Add(Me.txtPop3ForwardEmail3)
        Me.TabPage3.Controls.Add(Me.chckPop3SaveEmails3)
        Me.TabPage3.Controls.Add(Me.chckPop3Unread3)
        Me.TabPage3.Controls.Add(Me.chckPop3ForwardMessage3)
        Me.TabPage3.Controls.Add(Me.chckPop3DeleteMessage3)
        Me.TabPage3.Controls.Add(Me.txtpop3Port3)
        Me.TabPage3.Controls.Add(Me.txtpop3Server3)
        Me.TabPage3.Controls.Add(Me.txtpop3Password3)
        Me.TabPage3.Controls.Add(Me.txtpop3UserName3)
        Me.TabPage3.Controls.Add(Me.chckPop3Enabled3)
        Me.TabPage3.Controls.Add(Me.txtPop3Seconds3)
        Me.TabPage3.Controls.Add(Me.txtPop3Incoming3)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(575, 389)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Pop3 (3)"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(359, 311)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Copy From Pop3 (1)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnIncoming3
        '
        Me.btnIncoming3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming3.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming3.Name = "btnIncoming3"
        Me.btnIncoming3.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming3.TabIndex = 6
        Me.btnIncoming3.Text = ".."
        Me.btnIncoming3.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail3
        '
        Me.txtPop3ForwardEmail3.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail3.Name = "txtPop3ForwardEmail3"
        Me.txtPop3ForwardEmail3.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail3.TabIndex = 9
        '
        'chckPop3SaveEmails3
        '
        Me.chckPop3SaveEmails3.AutoSize = True
        Me.chckPop3SaveEmails3.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails3.Name = "chckPop3SaveEmails3"
        Me.chckPop3SaveEmails3.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails3.TabIndex = 12
        Me.chckPop3SaveEmails3.UseVisualStyleBackColor = True
        '
        'chckPop3Unread3
        '
        Me.chckPop3Unread3.AutoSize = True
        Me.chckPop3Unread3.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread3.Name = "chckPop3Unread3"
        Me.chckPop3Unread3.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread3.TabIndex = 11
        Me.chckPop3Unread3.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage3
        '
        Me.chckPop3ForwardMessage3.AutoSize = True
        Me.chckPop3ForwardMessage3.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage3.Name = "chckPop3ForwardMessage3"
        Me.chckPop3ForwardMessage3.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage3.TabIndex = 8
        Me.chckPop3ForwardMessage3.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage3
        '
        Me.chckPop3DeleteMessage3.AutoSize = True
        Me.chckPop3DeleteMessage3.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage3.Name = "chckPop3DeleteMessage3"
        Me.chckPop3DeleteMessage3.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage3.TabIndex = 7
        Me.chckPop3DeleteMessage3.UseVisualStyleBackColor = True
        '
        'txtpop3Port3
        '
        Me.txtpop3Port3.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port3.Name = "txtpop3Port3"
        Me.txtpop3Port3.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port3.TabIndex = 4
        '
        'txtpop3Server3
        '
        Me.txtpop3Server3.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server3.Name = "txtpop3Server3"
        Me.txtpop3Server3.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server3.TabIndex = 3
        '
        'txtpop3Password3
        '
        Me.txtpop3Password3.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password3.Name = "txtpop3Password3"
        Me.txtpop3Password3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password3.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password3.TabIndex = 2
        '
        'txtpop3UserName3
        '
        Me.txtpop3UserName3.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName3.Name = "txtpop3UserName3"
        Me.txtpop3UserName3.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName3.TabIndex = 1
        '
        'chckPop3Enabled3
        '
        Me.chckPop3Enabled3.AutoSize = True
        Me.chckPop3Enabled3.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled3.Name = "chckPop3Enabled3"
        Me.chckPop3Enabled3.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled3.TabIndex = 0
        Me.chckPop3Enabled3.UseVisualStyleBackColor = True
        '
        'txtPop3Seconds3
        '
        Me.txtPop3Seconds3.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds3.Name = "txtPop3Seconds3"
        Me.txtPop3Seconds3.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds3.TabIndex = 10
        '
        'txtPop3Incoming3
        '
        Me.txtPop3Incoming3.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming3.Name = "txtPop3Incoming3"
        Me.txtPop3Incoming3.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming3.TabIndex = 5
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(33, 321)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(142, 13)
        Me.Label49.TabIndex = 131
        Me.Label49.Text = "Save emails into date folders"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(33, 41)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 13)
        Me.Label50.TabIndex = 130
        Me.Label50.Text = "Username"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(33, 69)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(53, 13)
        Me.Label51.TabIndex = 129
        Me.Label51.Text = "Password"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(33, 125)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(26, 13)
        Me.Label52.TabIndex = 128
        Me.Label52.Text = "Port"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(33, 97)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(69, 13)
        Me.Label53.TabIndex = 127
        Me.Label53.Text = "Server Name"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(33, 181)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(138, 13)
        Me.Label54.TabIndex = 126
        Me.Label54.Text = "Delete message from server"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(33, 209)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(90, 13)
        Me.Label55.TabIndex = 125
        Me.Label55.Text = "Forward message"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(33, 237)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(126, 13)
        Me.Label56.TabIndex = 124
        Me.Label56.Text = "Forwarding email address"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(33, 293)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(132, 13)
        Me.Label57.TabIndex = 123
        Me.Label57.Text = "Get unread messages only"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(33, 17)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(74, 13)
        Me.Label58.TabIndex = 122
        Me.Label58.Text = "Pop3 Enabled"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(33, 265)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(174, 13)
        Me.Label59.TabIndex = 121
        Me.Label59.Text = "Connect To Server Time (Seconds)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(33, 153)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(95, 13)
        Me.Label60.TabIndex = 120
        Me.Label60.Text = "Incoming Directory"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(Me.txtPop3ForwardEmail4)
        Me.TabPage4.Controls.Add(Me.chckPop3SaveEmails4)
        Me.TabPage4.Controls.Add(Me.chckPop3Unread4)
        Me.TabPage4.Controls.Add(Me.chckPop3ForwardMessage4)
        Me.TabPage4.Controls.Add(Me.chckPop3DeleteMessage4)
        Me.TabPage4.Controls.Add(Me.txtpop3Port4)
        Me.TabPage4.Controls.Add(Me.txtpop3Server4)
        Me.TabPage4.Controls.Add(Me.txtpop3Password4)
        Me.TabPage4.Controls.Add(Me.btnIncoming4)
        Me.TabPage4.Controls.Add(Me.txtpop3UserName4)
        Me.TabPage4.Controls.Add(Me.chckPop3Enabled4)
        Me.TabPage4.Controls.Add(Me.txtPop3Seconds4)
        Me.TabPage4.Controls.Add(Me.txtPop3Incoming4)
        Me.TabPage4.Controls.Add(Me.Label61)
        Me.TabPage4.Controls.Add(Me.Label62)
        Me.TabPage4.Controls.Add(Me.Label63)
        Me.TabPage4.Controls.Add(Me.Label64)
        Me.TabPage4.Controls.Add(Me.Label65)
        Me.TabPage4.Controls.Add(Me.Label66)
        Me.TabPage4.Controls.Add(Me.Label67)
        Me.TabPage4.Controls.Add(Me.Label68)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(575, 389)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Pop3 (4)"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(359, 311)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Copy From Pop3 (1)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtPop3ForwardEmail4
        '
        Me.txtPop3ForwardEmail4.Location = New System.Drawing.Point(222, 234)
        Me.txtPop3ForwardEmail4.Name = "txtPop3ForwardEmail4"
        Me.txtPop3ForwardEmail4.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3ForwardEmail4.TabIndex = 9
        '
        'chckPop3SaveEmails4
        '
        Me.chckPop3SaveEmails4.AutoSize = True
        Me.chckPop3SaveEmails4.Location = New System.Drawing.Point(222, 321)
        Me.chckPop3SaveEmails4.Name = "chckPop3SaveEmails4"
        Me.chckPop3SaveEmails4.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3SaveEmails4.TabIndex = 12
        Me.chckPop3SaveEmails4.UseVisualStyleBackColor = True
        '
        'chckPop3Unread4
        '
        Me.chckPop3Unread4.AutoSize = True
        Me.chckPop3Unread4.Location = New System.Drawing.Point(222, 293)
        Me.chckPop3Unread4.Name = "chckPop3Unread4"
        Me.chckPop3Unread4.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Unread4.TabIndex = 11
        Me.chckPop3Unread4.UseVisualStyleBackColor = True
        '
        'chckPop3ForwardMessage4
        '
        Me.chckPop3ForwardMessage4.AutoSize = True
        Me.chckPop3ForwardMessage4.Location = New System.Drawing.Point(222, 209)
        Me.chckPop3ForwardMessage4.Name = "chckPop3ForwardMessage4"
        Me.chckPop3ForwardMessage4.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3ForwardMessage4.TabIndex = 8
        Me.chckPop3ForwardMessage4.UseVisualStyleBackColor = True
        '
        'chckPop3DeleteMessage4
        '
        Me.chckPop3DeleteMessage4.AutoSize = True
        Me.chckPop3DeleteMessage4.Location = New System.Drawing.Point(222, 181)
        Me.chckPop3DeleteMessage4.Name = "chckPop3DeleteMessage4"
        Me.chckPop3DeleteMessage4.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3DeleteMessage4.TabIndex = 7
        Me.chckPop3DeleteMessage4.UseVisualStyleBackColor = True
        '
        'txtpop3Port4
        '
        Me.txtpop3Port4.Location = New System.Drawing.Point(222, 122)
        Me.txtpop3Port4.Name = "txtpop3Port4"
        Me.txtpop3Port4.Size = New System.Drawing.Size(39, 20)
        Me.txtpop3Port4.TabIndex = 4
        '
        'txtpop3Server4
        '
        Me.txtpop3Server4.Location = New System.Drawing.Point(222, 94)
        Me.txtpop3Server4.Name = "txtpop3Server4"
        Me.txtpop3Server4.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Server4.TabIndex = 3
        '
        'txtpop3Password4
        '
        Me.txtpop3Password4.Location = New System.Drawing.Point(222, 66)
        Me.txtpop3Password4.Name = "txtpop3Password4"
        Me.txtpop3Password4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpop3Password4.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3Password4.TabIndex = 2
        '
        'btnIncoming4
        '
        Me.btnIncoming4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncoming4.Location = New System.Drawing.Point(474, 148)
        Me.btnIncoming4.Name = "btnIncoming4"
        Me.btnIncoming4.Size = New System.Drawing.Size(21, 23)
        Me.btnIncoming4.TabIndex = 6
        Me.btnIncoming4.Text = ".."
        Me.btnIncoming4.UseVisualStyleBackColor = True
        '
        'txtpop3UserName4
        '
        Me.txtpop3UserName4.Location = New System.Drawing.Point(222, 38)
        Me.txtpop3UserName4.Name = "txtpop3UserName4"
        Me.txtpop3UserName4.Size = New System.Drawing.Size(187, 20)
        Me.txtpop3UserName4.TabIndex = 1
        '
        'chckPop3Enabled4
        '
        Me.chckPop3Enabled4.AutoSize = True
        Me.chckPop3Enabled4.Location = New System.Drawing.Point(222, 17)
        Me.chckPop3Enabled4.Name = "chckPop3Enabled4"
        Me.chckPop3Enabled4.Size = New System.Drawing.Size(15, 14)
        Me.chckPop3Enabled4.TabIndex = 0
        Me.chckPop3Enabled4.UseVisualStyleBackColor = True
        '
        'txtPop3Seconds4
        '
        Me.txtPop3Seconds4.Location = New System.Drawing.Point(222, 262)
        Me.txtPop3Seconds4.Name = "txtPop3Seconds4"
        Me.txtPop3Seconds4.Size = New System.Drawing.Size(30, 20)
        Me.txtPop3Seconds4.TabIndex = 10
        '
        'txtPop3Incoming4
        '
        Me.txtPop3Incoming4.Location = New System.Drawing.Point(222, 150)
        Me.txtPop3Incoming4.Name = "txtPop3Incoming4"
        Me.txtPop3Incoming4.Size = New System.Drawing.Size(246, 20)
        Me.txtPop3Incoming4.TabIndex = 5
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(33, 321)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(142, 13)
        Me.Label61.TabIndex = 131
        Me.Label61.Text = "Save emails into date folders"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(33, 41)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 13)
        Me.Label62.TabIndex = 130
        Me.Label62.Text = "Username"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(33, 69)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 13)
        Me.Label63.TabIndex = 129
        Me.Label63.Text = "Password"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(33, 125)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(26, 13)
        Me.Label64.TabIndex = 128
        Me.Label64.Text = "Port"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(33, 97)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(69, 13)
        Me.Label65.TabIndex = 127
        Me.Label65.Text = "Server Name"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(33, 181)
        Me.Label66.Name = "Label66"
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
    End Sub

End Class
End Namespace
