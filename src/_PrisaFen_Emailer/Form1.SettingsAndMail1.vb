' Handles the form's Settings and manual-check buttons and the timed POP3 and SMTP runs for
' account 1. btnSettings_Click parks all forty timers, shows Settings modally, then loads each
' seconds field into its timer's interval, using 10 minutes for any field that fails. checkmail
' and Sendmail follow one pattern: disable the buttons, push their own timer far out, do the work
' with values read straight from the Settings form, log any exception to txtLog, then re-enable
' the timer, re-arm it through setinterval and enable the buttons again. Settings is read live, so
' its controls must hold current values whenever these methods run.
Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Intervals are in milliseconds, and each seconds field is multiplied by 1000 before it is
    ''' assigned.
    ''' </summary>
    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click
        ' Each of the 40 timers is set to 10,000,000 ms, about 2 h 47 min, before the dialog
        ' opens, so polling is held off while the settings are edited.
        pop3Timer.Interval = 10000000
        smtpTimer.Interval = 10000000
        ftpTimer.Interval = 10000000
        pop3Timer2.Interval = 10000000
        smtpTimer2.Interval = 10000000
        ftpTimer2.Interval = 10000000
        pop3Timer3.Interval = 10000000
        smtpTimer3.Interval = 10000000
        ftpTimer3.Interval = 10000000
        pop3Timer4.Interval = 10000000
        smtpTimer4.Interval = 10000000
        ftpTimer4.Interval = 10000000
        pop3Timer5.Interval = 10000000
        smtpTimer5.Interval = 10000000
        ftpTimer5.Interval = 10000000
        pop3Timer6.Interval = 10000000
        smtpTimer6.Interval = 10000000
        ftpTimer6.Interval = 10000000
        pop3Timer7.Interval = 10000000
        smtpTimer7.Interval = 10000000
        ftpTimer7.Interval = 10000000
        pop3Timer8.Interval = 10000000
        smtpTimer8.Interval = 10000000
        ftpTimer8.Interval = 10000000
        pop3Timer9.Interval = 10000000
        smtpTimer9.Interval = 10000000
        ftpTimer9.Interval = 10000000
        pop3Timer10.Interval = 10000000
        smtpTimer10.Interval = 10000000
        ftpTimer10.Interval = 10000000
        smsTimer1.Interval = 10000000
        smsTimer2.Interval = 10000000
        smsTimer3.Interval = 10000000
        smsTimer4.Interval = 10000000
        smsTimer5.Interval = 10000000
        smsTimer6.Interval = 10000000
        smsTimer7.Interval = 10000000
        smsTimer8.Interval = 10000000
        smsTimer9.Interval = 10000000
        smsTimer10.Interval = 10000000

        ' ShowDialog is modal and blocks until Settings closes, so every field read below holds
        ' the values as the dialog left them.
        Settings.ShowDialog()
        ' Only the three account-1 timers are switched on here. The timers for accounts 2 to 10
        ' and the SMS timers keep whatever Enabled state they already had and only get a new
        ' interval.
        pop3Timer.Enabled = True
        smtpTimer.Enabled = True
        ftpTimer.Enabled = True
        Try
            ' CInt rounds to the nearest whole number, with halves going to the even one. "30"
            ' gives 30,000 ms, "2.5" gives 2,000 and "3.5" gives 4,000.
            pop3Timer.Interval = CInt(Settings.txtPop3Seconds.Text) * 1000
        Catch ex As Exception
            ' The 600,000 ms (10 minute) fallback applies to text CInt cannot convert, such as ""
            ' or "abc". It also applies to "0" or a negative number, which the Timer rejects, and
            ' to any value above 2,147,483 seconds, where the multiplication by 1000 overflows
            ' Integer.
            pop3Timer.Interval = 600000
        End Try
        Try
            smtpTimer.Interval = CInt(Settings.txtSMTPSeconds.Text) * 1000
        Catch ex As Exception
            smtpTimer.Interval = 600000
        End Try
        Try
            ftpTimer.Interval = CInt(Settings.txtFTPSeconds.Text) * 1000
        Catch ex As Exception
            ftpTimer.Interval = 600000
        End Try
        Try
            pop3Timer2.Interval = CInt(Settings.txtPop3Seconds2.Text) * 1000
        Catch ex As Exception
            pop3Timer2.Interval = 600000
        End Try
        Try
            smtpTimer2.Interval = CInt(Settings.txtSMTPSeconds2.Text) * 1000
        Catch ex As Exception
            smtpTimer2.Interval = 600000
        End Try
        Try
            ftpTimer2.Interval = CInt(Settings.txtFTPSeconds2.Text) * 1000
        Catch ex As Exception
            ftpTimer2.Interval = 600000
        End Try
        Try
            pop3Timer3.Interval = CInt(Settings.txtPop3Seconds3.Text) * 1000
        Catch ex As Exception
            pop3Timer3.Interval = 600000
        End Try
        Try
            smtpTimer3.Interval = CInt(Settings.txtSMTPSeconds3.Text) * 1000
        Catch ex As Exception
            smtpTimer3.Interval = 600000
        End Try
        Try
            ftpTimer3.Interval = CInt(Settings.txtFTPSeconds3.Text) * 1000
        Catch ex As Exception
            ftpTimer3.Interval = 600000
        End Try
        Try
            pop3Timer4.Interval = CInt(Settings.txtPop3Seconds4.Text) * 1000
        Catch ex As Exception
            pop3Timer4.Interval = 600000
        End Try
        Try
            smtpTimer4.Interval = CInt(Settings.txtSMTPSeconds4.Text) * 1000
        Catch ex As Exception
            smtpTimer4.Interval = 600000
        End Try
        Try
            ftpTimer4.Interval = CInt(Settings.txtFTPSeconds4.Text) * 1000
        Catch ex As Exception
            ftpTimer4.Interval = 600000
        End Try
        Try
            pop3Timer5.Interval = CInt(Settings.txtPop3Seconds5.Text) * 1000
        Catch ex As Exception
            pop3Timer5.Interval = 600000
        End Try
        Try
            smtpTimer5.Interval = CInt(Settings.txtSMTPSeconds5.Text) * 1000
        Catch ex As Exception
            smtpTimer5.Interval = 600000
        End Try
        Try
            ftpTimer5.Interval = CInt(Settings.txtFTPSeconds5.Text) * 1000
        Catch ex As Exception
            ftpTimer5.Interval = 600000
        End Try
        Try
            pop3Timer6.Interval = CInt(Settings.txtPop3Seconds6.Text) * 1000
        Catch ex As Exception
            pop3Timer6.Interval = 600000
        End Try
        Try
            smtpTimer6.Interval = CInt(Settings.txtSMTPSeconds6.Text) * 1000
        Catch ex As Exception
            smtpTimer6.Interval = 600000
        End Try
        Try
            ftpTimer6.Interval = CInt(Settings.txtFTPSeconds6.Text) * 1000
        Catch ex As Exception
            ftpTimer6.Interval = 600000
        End Try
        Try
            pop3Timer7.Interval = CInt(Settings.txtPop3Seconds7.Text) * 1000
        Catch ex As Exception
            pop3Timer7.Interval = 600000
        End Try
        Try
            smtpTimer7.Interval = CInt(Settings.txtSMTPSeconds7.Text) * 1000
        Catch ex As Exception
            smtpTimer7.Interval = 600000
        End Try
        Try
            ftpTimer7.Interval = CInt(Settings.txtFTPSeconds7.Text) * 1000
        Catch ex As Exception
            ftpTimer7.Interval = 600000
        End Try
        Try
            pop3Timer8.Interval = CInt(Settings.txtPop3Seconds8.Text) * 1000
        Catch ex As Exception
            pop3Timer8.Interval = 600000
        End Try
        Try
            smtpTimer8.Interval = CInt(Settings.txtSMTPSeconds8.Text) * 1000
        Catch ex As Exception
            smtpTimer8.Interval = 600000
        End Try
        Try
            ftpTimer8.Interval = CInt(Settings.txtFTPSeconds8.Text) * 1000
        Catch ex As Exception
            ftpTimer8.Interval = 600000
        End Try
        Try
            pop3Timer9.Interval = CInt(Settings.txtPop3Seconds9.Text) * 1000
        Catch ex As Exception
            pop3Timer9.Interval = 600000
        End Try
        Try
            smtpTimer9.Interval = CInt(Settings.txtSMTPSeconds9.Text) * 1000
        Catch ex As Exception
            smtpTimer9.Interval = 600000
        End Try
        Try
            ftpTimer9.Interval = CInt(Settings.txtFTPSeconds9.Text) * 1000
        Catch ex As Exception
            ftpTimer9.Interval = 600000
        End Try
        Try
            pop3Timer10.Interval = CInt(Settings.txtPop3Seconds10.Text) * 1000
        Catch ex As Exception
            pop3Timer10.Interval = 600000
        End Try
        Try
            smtpTimer10.Interval = CInt(Settings.txtSMTPSeconds10.Text) * 1000
        Catch ex As Exception
            smtpTimer10.Interval = 600000
        End Try
        Try
            ftpTimer10.Interval = CInt(Settings.txtFTPSeconds10.Text) * 1000
        Catch ex As Exception
            ftpTimer10.Interval = 600000
        End Try


        ' The SMS fields follow the same seconds-to-milliseconds rule and the same 10 minute
        ' fallback. The first field has no number suffix, matching txtPop3Seconds.
        Try
            smsTimer1.Interval = CInt(Settings.txtSMSSeconds.Text) * 1000
        Catch ex As Exception
            smsTimer1.Interval = 600000
        End Try
        Try
            smsTimer2.Interval = CInt(Settings.txtSMSSeconds2.Text) * 1000
        Catch ex As Exception
            smsTimer2.Interval = 600000
        End Try
        Try
            smsTimer3.Interval = CInt(Settings.txtSMSSeconds3.Text) * 1000
        Catch ex As Exception
            smsTimer3.Interval = 600000
        End Try
        Try
            smsTimer4.Interval = CInt(Settings.txtSMSSeconds4.Text) * 1000
        Catch ex As Exception
            smsTimer4.Interval = 600000
        End Try
        Try
            smsTimer5.Interval = CInt(Settings.txtSMSSeconds5.Text) * 1000
        Catch ex As Exception
            smsTimer5.Interval = 600000
        End Try
        Try
            smsTimer6.Interval = CInt(Settings.txtSMSSeconds6.Text) * 1000
        Catch ex As Exception
            smsTimer6.Interval = 600000
        End Try
        Try
            smsTimer7.Interval = CInt(Settings.txtSMSSeconds7.Text) * 1000
        Catch ex As Exception
            smsTimer7.Interval = 600000
        End Try
        Try
            smsTimer8.Interval = CInt(Settings.txtSMSSeconds8.Text) * 1000
        Catch ex As Exception
            smsTimer8.Interval = 600000
        End Try
        Try
            smsTimer9.Interval = CInt(Settings.txtSMSSeconds9.Text) * 1000
        Catch ex As Exception
            smsTimer9.Interval = 600000
        End Try
        Try
            smsTimer10.Interval = CInt(Settings.txtSMSSeconds10.Text) * 1000
        Catch ex As Exception
            smsTimer10.Interval = 600000
        End Try
        ' startpage runs only after every interval has been assigned, whether each came from its
        ' field or from the fallback.
        startpage()
    End Sub

    ''' <summary>
    ''' Re-arms a timer after its run from a seconds field, by the rule and with the 10 minute
    ''' fallback of btnSettings_Click, so a bad field never stops the run that calls this.
    ''' </summary>
    Private Sub setinterval(ByVal thistimer As System.Windows.Forms.Timer, ByVal thisseconds As String)
        Try
            thistimer.Interval = CInt(thisseconds) * 1000
        Catch ex As Exception
            thistimer.Interval = 600000
        End Try
    End Sub

    Private Sub btnManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManual.Click
        ' checkall is called directly. The per-account enabled-box checks that btnManualReceive
        ' makes are not done at this level.
        checkall()
    End Sub

    ''' <summary>
    ''' Polls, one after another, only the POP3 accounts whose enabled box is ticked in Settings.
    ''' </summary>
    Private Sub btnManualReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManualReceive.Click
        With Settings
            If .chckPop3Enabled.Checked = True Then checkmail()
            If .chckPop3Enabled2.Checked = True Then checkmail2()
            If .chckPop3Enabled3.Checked = True Then checkmail3()
            If .chckPop3Enabled4.Checked = True Then checkmail4()
            If .chckPop3Enabled5.Checked = True Then checkmail5()
            If .chckPop3Enabled6.Checked = True Then checkmail6()
            If .chckPop3Enabled7.Checked = True Then checkmail7()
            If .chckPop3Enabled8.Checked = True Then checkmail8()
            If .chckPop3Enabled9.Checked = True Then checkmail9()
            If .chckPop3Enabled10.Checked = True Then checkmail10()

        End With
    End Sub
    Private Sub checkmail()
        Try
            ' The buttons are disabled first, so the manual buttons cannot start a second run
            ' while this one is working.
            disablebuttons()
            ' 1,000,000,000 ms is about 11.6 days, so the timer does not tick again while this
            ' check runs. The real interval is put back after the Try, on both the success and the
            ' failure path.
            pop3Timer.Interval = 1000000000
            txtLog.Text = txtLog.Text & "Checking for email POP3 (1)....." + vbCrLf
            ' Refresh repaints the log at once instead of waiting for the message loop, so the
            ' line is visible before the mail work starts.
            txtLog.Refresh()
            ' Moving the caret to the end and scrolling to it keeps the newest log line in view.
            ' The same three steps follow every log write in this file.
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            ' Forwarding uses SMTP account 1's settings, as each POP3 account forwards through the
            ' SMTP account of its own number.
            checkthemail(Settings.txtpop3UserName.Text, Settings.txtpop3Password.Text, Settings.txtpop3Server.Text, Settings.txtpop3Port.Text, Settings.chckPop3ForwardMessage.Checked, Settings.txtPop3ForwardEmail.Text, Settings.chckPop3Unread.Checked, Settings.txtPop3Incoming.Text, Settings.chckPop3SaveEmails.Checked, Settings.txtSMTPUsername.Text, Settings.txtSMTPPassword.Text, Settings.txtSMTPServer.Text, Settings.txtSMTPPort.Text, Settings.chckPop3DeleteMessage.Checked)
        Catch ex As Exception
            ' A failure is only logged and is not rethrown, so control always reaches the re-arm
            ' and enablebuttons steps below.
            txtLog.Text = txtLog.Text & ex.Message + vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try

        ' This reads the seconds field again, so an edit made since the dialog closed takes effect
        ' here. A bad field gives the 10 minute fallback (setinterval).
        pop3Timer.Enabled = True
        setinterval(pop3Timer, Settings.txtPop3Seconds.Text)
        ' The buttons come back only after the timer is re-armed, on the success and failure paths
        ' alike.
        enablebuttons()
    End Sub
    Private Sub Sendmail()
        Try
            disablebuttons()
            ' As in checkmail, the timer is pushed about 11.6 days out, so it cannot tick again
            ' while the send is in progress.
            smtpTimer.Interval = 1000000000
            ' The last argument, "1", is the account number as a string. The other arguments are
            ' account 1's SMTP fields and check boxes from Settings.
            sendthemail(Settings.txtSMTPOutgoing.Text, Settings.txtSMTPError.Text, Settings.txtSMTPUsername.Text, Settings.txtSMTPPassword.Text, Settings.txtSMTPServer.Text, Settings.txtSMTPPort.Text, Settings.chckSMTPDeleteFile.Checked, Settings.chckSMTPSaveEmails.Checked, "1")
        Catch ex As Exception
            ' Send errors go to the same log, and the method then carries on to re-arm the timer.
            txtLog.Text = txtLog.Text & ex.Message + vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        ' The timer is re-armed from txtSMTPSeconds, as above.
        smtpTimer.Enabled = True
        setinterval(smtpTimer, Settings.txtSMTPSeconds.Text)
        ' As in checkmail, the buttons are re-enabled on every path, after the timer is re-armed.
        enablebuttons()
    End Sub

End Class
End Namespace
