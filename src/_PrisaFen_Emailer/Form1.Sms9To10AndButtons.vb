Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "SMS 9 and 10"
    ' SMS_9
    Private Sub sendsms9()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort9.Text, _
                     Settings.txtSMSBaudRate9.Text, _
                     Settings.txtSMSDataBits9.Text, _
                     Settings.txtSMSParity9.Text, _
                     Settings.txtSMSStopBits9.Text, _
                     Settings.txtSMSOutgoing9.Text, _
                     Settings.txtSMSError9.Text, _
                     Settings.txtSMSSecondsBetweenMessages9.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer9.Enabled = True
        setinterval(smsTimer9, Settings.txtSMSSeconds9.Text)

    End Sub

    Private Sub receivesms9()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort9.Text, _
                     Settings.txtSMSBaudRate9.Text, _
                     Settings.txtSMSDataBits9.Text, _
                     Settings.txtSMSParity9.Text, _
                     Settings.txtSMSStopBits9.Text, _
                     Settings.txtSMSIncoming9.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer9.Enabled = True
        setinterval(smsTimer9, Settings.txtSMSSeconds9.Text)

    End Sub

    ' SMS_10
    Private Sub sendsms10()

        'Run sendthesms with the settings entered in the settings form
        sendthesms(Settings.txtSMSPort10.Text, _
                     Settings.txtSMSBaudRate10.Text, _
                     Settings.txtSMSDataBits10.Text, _
                     Settings.txtSMSParity10.Text, _
                     Settings.txtSMSStopBits10.Text, _
                     Settings.txtSMSOutgoing10.Text, _
                     Settings.txtSMSError10.Text, _
                     Settings.txtSMSSecondsBetweenMessages10.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer10.Enabled = True
        setinterval(smsTimer10, Settings.txtSMSSeconds10.Text)

    End Sub

    Private Sub receivesms10()

        'Run receivethesms with the settings entered in the settings form
        receivethesms(Settings.txtSMSPort10.Text, _
                     Settings.txtSMSBaudRate10.Text, _
                     Settings.txtSMSDataBits10.Text, _
                     Settings.txtSMSParity10.Text, _
                     Settings.txtSMSStopBits10.Text, _
                     Settings.txtSMSIncoming10.Text)
        'Start the sms timer, enable the timer and set the interval to the one entered in the settings form
        smsTimer10.Enabled = True
        setinterval(smsTimer10, Settings.txtSMSSeconds10.Text)

    End Sub

#End Region

#Region "SMS Timers"
    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer1.Tick
        If Settings.chckSMSSendEnabled.Checked = True Then
            sendsms()
        End If
        If Settings.chckSMSReceiveEnabled.Checked = True Then
            receivesms()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer2.Tick
        If Settings.chckSMSSendEnabled2.Checked = True Then
            sendsms2()
        End If
        If Settings.chckSMSReceiveEnabled2.Checked = True Then
            receivesms2()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer3.Tick
        If Settings.chckSMSSendEnabled3.Checked = True Then
            sendsms3()
        End If
        If Settings.chckSMSReceiveEnabled3.Checked = True Then
            receivesms3()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer4.Tick
        If Settings.chckSMSSendEnabled4.Checked = True Then
            sendsms4()
        End If
        If Settings.chckSMSReceiveEnabled4.Checked = True Then
            receivesms4()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer5.Tick
        If Settings.chckSMSSendEnabled5.Checked = True Then
            sendsms5()
        End If
        If Settings.chckSMSReceiveEnabled5.Checked = True Then
            receivesms5()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer6.Tick
        If Settings.chckSMSSendEnabled6.Checked = True Then
            sendsms6()
        End If
        If Settings.chckSMSReceiveEnabled6.Checked = True Then
            receivesms6()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer7_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer7.Tick
        If Settings.chckSMSSendEnabled7.Checked = True Then
            sendsms7()
        End If
        If Settings.chckSMSReceiveEnabled7.Checked = True Then
            receivesms7()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer8_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer8.Tick
        If Settings.chckSMSSendEnabled8.Checked = True Then
            sendsms8()
        End If
        If Settings.chckSMSReceiveEnabled8.Checked = True Then
            receivesms8()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer9_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer9.Tick
        If Settings.chckSMSSendEnabled9.Checked = True Then
            sendsms9()
        End If
        If Settings.chckSMSReceiveEnabled9.Checked = True Then
            receivesms9()
        End If
    End Sub

    ' SMS timer tick, calls the send and receive sms subs that are enabled in the settings form
    Private Sub smsTimer10_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles smsTimer10.Tick
        If Settings.chckSMSSendEnabled10.Checked = True Then
            sendsms10()
        End If
        If Settings.chckSMSReceiveEnabled10.Checked = True Then
            receivesms10()
        End If
    End Sub

#End Region

#Region "Buttons"
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    Private Sub btnClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLog.Click
        txtLog.Text = ""
    End Sub

    ' Manual Send/Receive: the Manual Email Send, Manual Email Receive, Manual FTP and Manual SMS
    ' buttons' work, one after the other, each for its enabled accounts.
    Private Sub checkall()
        btnManualSend_Click(btnManualSend, EventArgs.Empty)
        btnManualReceive_Click(btnManualReceive, EventArgs.Empty)
        btnManualFTP_Click(btnManualFTP, EventArgs.Empty)
        btnManualSMS_Click(btnManualSMS, EventArgs.Empty)
    End Sub

    ' Runs everything enabled at once when "Check Immediately on program load" is ticked.
    Private Sub startpage()
        If Settings.chckStartup.Checked = True Then checkall()
    End Sub
#End Region

End Class
End Namespace
