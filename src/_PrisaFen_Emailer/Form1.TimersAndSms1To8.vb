Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "POP3"

#Region "POP3 10"
    ' Checks the mail 
    Private Sub checkmail10()

        'Try the procedure
        Try

            ' Buttons stay disabled for the whole run so that no manual action, the settings
            ' window or Quit can start while checkthemail reads from the Settings controls. They
            ' are re-enabled below, after the Try block, so a failed check still gives them back.
            disablebuttons()

            'Set the timer to a very long interval so we do not get a message saying we are already checking email
            pop3Timer10.Interval = 1000000000

            'Post in the log we are checking the email
            txtLog.Text = txtLog.Text + "Checking for email POP3 (10)....." + vbNewLine
            ' Refresh repaints the log at once. checkthemail is called next from this timer tick
            ' on the UI thread, and without the repaint this line would only appear after that
            ' call returns.
            txtLog.Refresh()

            'Scroll down to show the last line
            txtLog.SelectionStart = txtLog.Text.Length
            ' Placing the caret at the end of the text before ScrollToCaret keeps the newest log
            ' line in view.
            txtLog.ScrollToCaret()

            'Call the sub to check the email with the settings entered to the email and settings form
            checkthemail(Settings.txtpop3UserName10.Text, Settings.txtpop3Password10.Text, Settings.txtpop3Server10.Text, Settings.txtpop3Port10.Text, Settings.chckPop3ForwardMessage10.Checked, Settings.txtPop3ForwardEmail10.Text, Settings.chckPop3Unread10.Checked, Settings.txtPop3Incoming10.Text, Settings.chckPop3SaveEmails10.Checked, Settings.txtSMTPUsername10.Text, Settings.txtSMTPPassword10.Text, Settings.txtSMTPServer10.Text, Settings.txtSMTPPort10.Text, Settings.chckPop3DeleteMessage10.Checked)

            'Catch the exception and post the error in the log
        Catch ex As Exception

            'Post the error to the log
            txtLog.Text = txtLog.Text + ex.Message + vbNewLine
            ' Only the exception message is logged. The run then carries on to re-arm the timer
            ' and re-enable the buttons.
            txtLog.Refresh()

            'Scroll to show the last line in the log
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try

        'Set the timer to enable and set the time to the interval entered in the settings form
        pop3Timer10.Enabled = True
        ' This replaces the 1,000,000,000 ms hold-off (about 11.6 days) set at the start. Seconds
        ' become milliseconds: "60" gives 60000. CInt rounds fractions, so "2.5" gives 2. Text
        ' that is not a number, "0", and anything above 2147483 (2147484 * 1000 is more than
        ' 2,147,483,647) give the 10 minute fallback, and the enablebuttons call below is reached.
        setinterval(pop3Timer10, Settings.txtPop3Seconds10.Text)

        ' This is reached whether or not checkthemail threw, because the Catch above handles every
        ' Exception.
        enablebuttons()

    End Sub

#End Region

#End Region

#Region "FTP"

#Region "FTP Timers"
    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled.Checked = True Then
            ' When both boxes are checked, send runs before receive on the same tick, and
            ' receiveftp starts only after sendftp returns.
            sendftp()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled.Checked = True Then
            ' Receive is checked on its own, so a slot can receive without sending.
            receiveftp()
        End If
    End Sub

    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer2.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled2.Checked = True Then
            ' Slot 2 follows the same send-then-receive order, using the settings with suffix 2.
            sendftp2()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled2.Checked = True Then
            receiveftp2()
        End If
    End Sub

    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer3.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled3.Checked = True Then
            sendftp3()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled3.Checked = True Then
            receiveftp3()
        End If
    End Sub

    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer4.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled4.Checked = True Then
            sendftp4()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled4.Checked = True Then
            receiveftp4()
        End If
    End Sub

    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer5.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled5.Checked = True Then
            sendftp5()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled5.Checked = True Then
            receiveftp5()
        End If
    End Sub

    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer6.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled6.Checked = True Then
            sendftp6()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled6.Checked = True Then
            receiveftp6()
        End If
    End Sub


    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer7_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer7.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled7.Checked = True Then
            sendftp7()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled7.Checked = True Then
            receiveftp7()
        End If
    End Sub


    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer8_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer8.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled8.Checked = True Then
            sendftp8()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled8.Checked = True Then
            receiveftp8()
        End If
    End Sub


    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer9_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer9.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled9.Checked = True Then
            sendftp9()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled9.Checked = True Then
            receiveftp9()
        End If
    End Sub


    ' FTP timer tick, calls the send and receive ftp subs that are enabled in the settings form
    Private Sub ftpTimer10_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ftpTimer10.Tick

        ' If the ftp send checkbox is checked then call the sendftp sub
        If Settings.chckFTPSendEnabled10.Checked = True Then
            ' Slot 10 uses the settings with suffix 10. Each FTP slot reads only its own pair of
            ' checkboxes.
            sendftp10()
        End If
        ' If the ftp receive checkbox is checked then call the receiveftp sub
        If Settings.chckFTPReceiveEnabled10.Checked = True Then
            receiveftp10()
        End If
    End Sub

#End Region

#End Region

#Region "POP3"

#Region "POP3 Timers"
    ' POP3 timer tick, calls checkmail if POP3 is enabled in the settings form
    Private Sub pop3Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer.Tick
        ' Check if POP3 is enabled
        If Settings.chckPop3Enabled.Checked = True Then
            ' An unchecked box only skips the check. This handler never stops pop3Timer, so it
            ' keeps ticking and re-reads the checkbox each time.
            checkmail()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_2 timer tick, calls checkmail2 if POP3_2 is enabled in the settings form
    Private Sub pop3Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer2.Tick
        ' Check if POP3_2 is enabled
        If Settings.chckPop3Enabled2.Checked = True Then
            ' Same rule as pop3Timer: the checkbox is read on every tick, so enabling or disabling
            ' a slot in the settings form takes effect on the next tick.
            checkmail2()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_3 timer tick, calls checkmail3 if POP3_3 is enabled in the settings form
    Private Sub pop3Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer3.Tick
        ' Check if POP3_3 is enabled
        If Settings.chckPop3Enabled3.Checked = True Then
            checkmail3()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_4 timer tick, calls checkmail4 if POP3_4 is enabled in the settings form
    Private Sub pop3Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer4.Tick
        ' Check if POP3_4 is enabled
        If Settings.chckPop3Enabled4.Checked = True Then
            checkmail4()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_5 timer tick, calls checkmail5 if POP3_5 is enabled in the settings form
    Private Sub pop3Timer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer5.Tick
        ' Check if POP3_5 is enabled
        If Settings.chckPop3Enabled5.Checked = True Then
            checkmail5()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_6 timer tick, calls checkmail6 if POP3_6 is enabled in the settings form
    Private Sub pop3Timer6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer6.Tick
        ' Check if POP3_6 is enabled
        If Settings.chckPop3Enabled6.Checked = True Then
            checkmail6()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_7 timer tick, calls checkmail7 if POP3_7 is enabled in the settings form
    Private Sub pop3Timer7_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer7.Tick
        ' Check if POP3_7 is enabled
        If Settings.chckPop3Enabled7.Checked = True Then
            checkmail7()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_8 timer tick, calls checkmail8 if POP3_8 is enabled in the settings form
    Private Sub pop3Timer8_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer8.Tick
        ' Check if POP3_8 is enabled
        If Settings.chckPop3Enabled8.Checked = True Then
            checkmail8()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_9 timer tick, calls checkmail9 if POP3_9 is enabled in the settings form
    Private Sub pop3Timer9_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer9.Tick
        ' Check if POP3_9 is enabled
        If Settings.chckPop3Enabled9.Checked = True Then
            checkmail9()
        Else
            ' Do nothing
        End If
    End Sub

    ' POP3_10 timer tick, calls checkmail10 if POP3_10 is enabled in the settings form
    Private Sub pop3Timer10_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pop3Timer10.Tick
        ' Check if POP3_10 is enabled
        If Settings.chckPop3Enabled10.Checked = True Then
            ' checkmail10 parks this timer's interval while it runs and re-arms it from
            ' txtPop3Seconds10 when it finishes.
            checkmail10()
        Else
            ' Do nothing
        End If
    End Sub

#End Region

#End Region

#Region "SMTP"

#Region "SMTP Timers"
    ' SMTP timer tick, calls Sendmail if SMTP is enabled in the settings form
    Private Sub smtpTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles smtpTimer.Tick
        ' Check if SMTP is enabled
        If Settings.chckSMTPEnabled.Checked = True Then
            ' As with POP3, an unchecked SMTP box leaves smtpTimer running and just skips the
            ' send.
            Sendmail()
        Else
            ' Do nothing
        End If

    End Sub

    ' SMTP_2 timer tick, calls Sendmail2 if SMTP_2 is enabled in the settings form
    Private Sub smtpTimer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer2.Tick
        ' Check if SMTP_2 is enabled
        If Settings.chckSMTPEnabled2.Checked = True Then
            Sendmail2()
        Else
            ' Do nothing
        End If
    End Sub

    ' SMTP_3 timer tick, calls Sendmail3 if SMTP_3 is enabled in the settings form
    Private Sub smtpTimer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer3.Tick
        ' Check if SMTP_3 is enabled
        If Settings.chckSMTPEnabled3.Checked = True Then
            Sendmail3()
        Else
            ' Do nothing
        End If
    End Sub

    ' SMTP_4 timer tick, calls Sendmail4 if SMTP_4 is enabled in the settings form
    Private Sub smtpTimer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer4.Tick
        ' Check if SMTP_4 is enabled
        If Settings.chckSMTPEnabled4.Checked = True Then
            Sendmail4()
        Else
            ' Do nothing
        End If

    End Sub

    ' SMTP_5 timer tick, calls Sendmail5 if SMTP_5 is enabled in the settings form
    Private Sub smtpTimer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer5.Tick
        ' Check if SMTP_5 is enabled
        If Settings.chckSMTPEnabled5.Checked = True Then
            Sendmail5()
        Else
            ' Do nothing
        End If
    End Sub

    ' SMTP_6 timer tick, calls Sendmail6 if SMTP_6 is enabled in the settings form
    Private Sub smtpTimer6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer6.Tick
        ' Check if SMTP_6 is enabled
        If Settings.chckSMTPEnabled6.Checked = True Then
            Sendmail6()
        Else
            ' Do nothing
        End If
    End Sub

    ' SMTP_7 timer tick, calls Sendmail7 if SMTP_7 is enabled in the settings form
    Private Sub smtpTimer7_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer7.Tick
        ' Check if SMTP_7 is enabled
        If Settings.chckSMTPEnabled7.Checked = True Then
            Sendmail7()
        Else
            ' Do nothing
        End If
    End Sub

    ' SMTP_8 timer tick, calls Sendmail8 if SMTP_8 is enabled in the settings form
    Private Sub smtpTimer8_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer8.Tick
        ' Check if SMTP_8 is enabled
        If Settings.chckSMTPEnabled8.Checked = True Then
            Sendmail8()
        Else
            ' Do nothing
        End If
    End Sub

    ' SMTP_9 timer tick, calls Sendmail9 if SMTP_9 is enabled in the settings form
    Private Sub smtpTimer9_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer9.Tick
        ' Check if SMTP_9 is enabled
        If Settings.chckSMTPEnabled9.Checked = True Then
            Sendmail9()
        Else
            ' Do nothing
        End If
    End Sub

    ' SMTP_10 timer tick, calls Sendmail10 if SMTP_10 is enabled in the settings form
    Private Sub smtpTimer10_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smtpTimer10.Tick
        ' Check if SMTP_10 is enabled
        If Settings.chckSMTPEnabled10.Checked = True Then
            ' Slot 10 reads only chckSMTPEnabled10, so each SMTP slot is switched on and off on
            ' its own.
            Sendmail10()
        Else
            ' Do nothing
        End If
    End Sub

#End Region

#End Region

#Region "Misc Stuff"
    ''' <summary>
    ''' These must be the same eight buttons that disablebuttons turns off. A button added to only
    ''' one of the two lists would stay disabled, or never be disabled, during a run.
    ''' </summary>
    Private Sub enablebuttons()

        'Enable the buttons on the main form 
        btnManual.Enabled = True
        btnManualSend.Enabled = True
        btnManualReceive.Enabled = True
        btnManualFTP.Enabled = True
        btnSettings.Enabled = True
        btnQuit.Enabled = True
        btnManualSMS.Enabled = True
        btnClearLog.Enabled = True

    End Sub

    ''' <summary>
    ''' Settings and Quit are disabled along with the manual buttons, so the form cannot be closed
    ''' and the Settings values cannot be changed during a run.
    ''' </summary>
    Private Sub disablebuttons()

        'Disable the buttons on the main form 
        btnManual.Enabled = False
        btnManualSend.Enabled = False
        btnManualReceive.Enabled = False
        btnManualFTP.Enabled = False
        btnSettings.Enabled = False
        btnQuit.Enabled = False
        btnManualSMS.Enabled = False
        btnClearLog.Enabled = False

    End Sub
#End Region

#Region "Button Actions and SMS"
#Region "btnManualSMS Click"

    ''' <summary>
    ''' The slots run one after another on the UI thread, and within each slot send runs before
    ''' receive. Each call also enables and re-arms that slot's smsTimer, so a manual run restarts
    ''' the countdowns.
    ''' </summary>
    Private Sub btnManualSMS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnManualSMS.Click

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled.Checked = True Then
            ' Slot 1 uses the unsuffixed settings and smsTimer1.
            sendsms()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled.Checked = True Then
            receivesms()
        End If

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled2.Checked = True Then
            ' Slot 2 starts only after slot 1's send and receive have both returned.
            sendsms2()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled2.Checked = True Then
            receivesms2()
        End If

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled3.Checked = True Then
            sendsms3()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled3.Checked = True Then
            receivesms3()
        End If

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled4.Checked = True Then
            sendsms4()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled4.Checked = True Then
            receivesms4()
        End If

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled5.Checked = True Then
            sendsms5()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled5.Checked = True Then
            receivesms5()
        End If

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled6.Checked = True Then
            sendsms6()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled6.Checked = True Then
            receivesms6()
        End If

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled7.Checked = True Then
            sendsms7()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled7.Checked = True Then
            receivesms7()
        End If
        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled8.Checked = True Then
            sendsms8()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled8.Checked = True Then
            receivesms8()
        End If

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled9.Checked = True Then
            sendsms9()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled9.Checked = True Then
            receivesms9()
        End If

        ' If the sms send checkbox is checked then call the sendsms sub
        If Settings.chckSMSSendEnabled10.Checked = True Then
            sendsms10()
        End If
        ' If the sms receive checkbox is checked then call the receivesms sub
        If Settings.chckSMSReceiveEnabled10.Checked = True Then
            receivesms10()
        End If

    End Sub

#End Region

#End Region

#Region "SMS"

#Region "SMS Send and Receive"

    ''' <summary>
    ''' All eight settings are passed as raw text. No parsing happens here, so port, baud rate, data
    ''' bits, parity and stop bits reach sendthesms exactly as typed.
    ''' </summary>
    Private Sub sendsms()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort.Text, _
                     Settings.txtSMSBaudRate.Text, _
                     Settings.txtSMSDataBits.Text, _
                     Settings.txtSMSParity.Text, _
                     Settings.txtSMSStopBits.Text, _
                     Settings.txtSMSOutgoing.Text, _
                     Settings.txtSMSError.Text, _
                     Settings.txtSMSSecondsBetweenMessages.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer1.Enabled = True
        ' smsTimer1 is enabled here even if it was off before, so a manual send also starts the
        ' timed SMS runs for this slot. Seconds become milliseconds: "30" gives 30000. The same
        ' CInt limits and 10 minute fallback as the POP3 interval apply.
        setinterval(smsTimer1, Settings.txtSMSSeconds.Text)

    End Sub

    ''' <summary>
    ''' Receive uses the same port and line settings as sendsms but reads txtSMSIncoming. It has no
    ''' error or between-messages settings.
    ''' </summary>
    Private Sub receivesms()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort.Text, _
                     Settings.txtSMSBaudRate.Text, _
                     Settings.txtSMSDataBits.Text, _
                     Settings.txtSMSParity.Text, _
                     Settings.txtSMSStopBits.Text, _
                     Settings.txtSMSIncoming.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer1.Enabled = True
        ' This uses the same txtSMSSeconds as sendsms. When both run in one click, smsTimer1 is
        ' re-armed twice with the same value, and the countdown is taken from this later setting.
        setinterval(smsTimer1, Settings.txtSMSSeconds.Text)

    End Sub

    ' SMS_2
    Private Sub sendsms2()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort2.Text, _
                     Settings.txtSMSBaudRate2.Text, _
                     Settings.txtSMSDataBits2.Text, _
                     Settings.txtSMSParity2.Text, _
                     Settings.txtSMSStopBits2.Text, _
                     Settings.txtSMSOutgoing2.Text, _
                     Settings.txtSMSError2.Text, _
                     Settings.txtSMSSecondsBetweenMessages2.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer2.Enabled = True
        ' Slot 2 pairs with smsTimer2 and the settings with suffix 2. The same
        ' seconds-to-milliseconds rule applies: "15" gives 15000.
        setinterval(smsTimer2, Settings.txtSMSSeconds2.Text)

    End Sub

    Private Sub receivesms2()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort2.Text, _
                     Settings.txtSMSBaudRate2.Text, _
                     Settings.txtSMSDataBits2.Text, _
                     Settings.txtSMSParity2.Text, _
                     Settings.txtSMSStopBits2.Text, _
                     Settings.txtSMSIncoming2.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer2.Enabled = True
        ' This re-arms smsTimer2 after receiving, with the same value sendsms2 uses.
        setinterval(smsTimer2, Settings.txtSMSSeconds2.Text)

    End Sub

    ' SMS_3

    Private Sub sendsms3()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort3.Text, _
                     Settings.txtSMSBaudRate3.Text, _
                     Settings.txtSMSDataBits3.Text, _
                     Settings.txtSMSParity3.Text, _
                     Settings.txtSMSStopBits3.Text, _
                     Settings.txtSMSOutgoing3.Text, _
                     Settings.txtSMSError3.Text, _
                     Settings.txtSMSSecondsBetweenMessages3.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer3.Enabled = True
        ' Slot 3 pairs with smsTimer3 and the settings with suffix 3.
        setinterval(smsTimer3, Settings.txtSMSSeconds3.Text)

    End Sub

    Private Sub receivesms3()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort3.Text, _
                     Settings.txtSMSBaudRate3.Text, _
                     Settings.txtSMSDataBits3.Text, _
                     Settings.txtSMSParity3.Text, _
                     Settings.txtSMSStopBits3.Text, _
                     Settings.txtSMSIncoming3.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer3.Enabled = True
        setinterval(smsTimer3, Settings.txtSMSSeconds3.Text)

    End Sub

    ' SMS_4

    Private Sub sendsms4()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort4.Text, _
                     Settings.txtSMSBaudRate4.Text, _
                     Settings.txtSMSDataBits4.Text, _
                     Settings.txtSMSParity4.Text, _
                     Settings.txtSMSStopBits4.Text, _
                     Settings.txtSMSOutgoing4.Text, _
                     Settings.txtSMSError4.Text, _
                     Settings.txtSMSSecondsBetweenMessages4.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer4.Enabled = True
        ' Slot 4 pairs with smsTimer4 and the settings with suffix 4.
        setinterval(smsTimer4, Settings.txtSMSSeconds4.Text)

    End Sub

    Private Sub receivesms4()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort4.Text, _
                     Settings.txtSMSBaudRate4.Text, _
                     Settings.txtSMSDataBits4.Text, _
                     Settings.txtSMSParity4.Text, _
                     Settings.txtSMSStopBits4.Text, _
                     Settings.txtSMSIncoming4.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer4.Enabled = True
        setinterval(smsTimer4, Settings.txtSMSSeconds4.Text)

    End Sub

    ' SMS_5

    Private Sub sendsms5()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort5.Text, _
                     Settings.txtSMSBaudRate5.Text, _
                     Settings.txtSMSDataBits5.Text, _
                     Settings.txtSMSParity5.Text, _
                     Settings.txtSMSStopBits5.Text, _
                     Settings.txtSMSOutgoing5.Text, _
                     Settings.txtSMSError5.Text, _
                     Settings.txtSMSSecondsBetweenMessages5.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer5.Enabled = True
        ' Slot 5 pairs with smsTimer5 and the settings with suffix 5.
        setinterval(smsTimer5, Settings.txtSMSSeconds5.Text)

    End Sub

    Private Sub receivesms5()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort5.Text, _
                     Settings.txtSMSBaudRate5.Text, _
                     Settings.txtSMSDataBits5.Text, _
                     Settings.txtSMSParity5.Text, _
                     Settings.txtSMSStopBits5.Text, _
                     Settings.txtSMSIncoming5.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer5.Enabled = True
        setinterval(smsTimer5, Settings.txtSMSSeconds5.Text)

    End Sub

    ' SMS_6
    Private Sub sendsms6()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort6.Text, _
                     Settings.txtSMSBaudRate6.Text, _
                     Settings.txtSMSDataBits6.Text, _
                     Settings.txtSMSParity6.Text, _
                     Settings.txtSMSStopBits6.Text, _
                     Settings.txtSMSOutgoing6.Text, _
                     Settings.txtSMSError6.Text, _
                     Settings.txtSMSSecondsBetweenMessages6.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer6.Enabled = True
        ' Slot 6 pairs with smsTimer6 and the settings with suffix 6.
        setinterval(smsTimer6, Settings.txtSMSSeconds6.Text)

    End Sub

    Private Sub receivesms6()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort6.Text, _
                     Settings.txtSMSBaudRate6.Text, _
                     Settings.txtSMSDataBits6.Text, _
                     Settings.txtSMSParity6.Text, _
                     Settings.txtSMSStopBits6.Text, _
                     Settings.txtSMSIncoming6.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer6.Enabled = True
        setinterval(smsTimer6, Settings.txtSMSSeconds6.Text)

    End Sub

    ' SMS_7
    Private Sub sendsms7()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort7.Text, _
                     Settings.txtSMSBaudRate7.Text, _
                     Settings.txtSMSDataBits7.Text, _
                     Settings.txtSMSParity7.Text, _
                     Settings.txtSMSStopBits7.Text, _
                     Settings.txtSMSOutgoing7.Text, _
                     Settings.txtSMSError7.Text, _
                     Settings.txtSMSSecondsBetweenMessages7.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer7.Enabled = True
        ' Slot 7 pairs with smsTimer7 and the settings with suffix 7.
        setinterval(smsTimer7, Settings.txtSMSSeconds7.Text)

    End Sub

    Private Sub receivesms7()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort7.Text, _
                     Settings.txtSMSBaudRate7.Text, _
                     Settings.txtSMSDataBits7.Text, _
                     Settings.txtSMSParity7.Text, _
                     Settings.txtSMSStopBits7.Text, _
                     Settings.txtSMSIncoming7.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer7.Enabled = True
        setinterval(smsTimer7, Settings.txtSMSSeconds7.Text)

    End Sub

    ' SMS_8
    Private Sub sendsms8()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort8.Text, _
                     Settings.txtSMSBaudRate8.Text, _
                     Settings.txtSMSDataBits8.Text, _
                     Settings.txtSMSParity8.Text, _
                     Settings.txtSMSStopBits8.Text, _
                     Settings.txtSMSOutgoing8.Text, _
                     Settings.txtSMSError8.Text, _
                     Settings.txtSMSSecondsBetweenMessages8.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer8.Enabled = True
        ' Slot 8 pairs with smsTimer8 and the settings with suffix 8.
        setinterval(smsTimer8, Settings.txtSMSSeconds8.Text)

    End Sub

    Private Sub receivesms8()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort8.Text, _
                     Settings.txtSMSBaudRate8.Text, _
                     Settings.txtSMSDataBits8.Text, _
                     Settings.txtSMSParity8.Text, _
                     Settings.txtSMSStopBits8.Text, _
                     Settings.txtSMSIncoming8.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer8.Enabled = True
        setinterval(smsTimer8, Settings.txtSMSSeconds8.Text)

    End Sub

#End Region

#End Region


End Class
End Namespace
