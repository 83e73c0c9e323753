' Performs one scheduled pass for a numbered mail slot: Sendmail5 to Sendmail10 call the shared
' sendthemail with that slot's SMTP controls on Settings, and checkmail2 to checkmail9 call the
' shared checkthemail with that slot's POP3 controls. Every method here follows the same order. It
' disables the form's buttons, pushes its own numbered timer's interval far out, does the work
' inside a Try, and appends any exception message to the shared txtLog. After the Try, on success
' or failure alike, it enables the timer, applies the slot's configured seconds through
' setinterval, and re-enables the buttons.
Option Strict Off
Option Explicit On

Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sends mail for SMTP slot 5. The slot number is passed to sendthemail as the string "5", and
    ''' its timer and settings controls all carry the suffix 5.
    ''' </summary>
    Private Sub Sendmail5()


        Try

            ' Buttons go off first so the user cannot start another action while the send runs;
            ' enablebuttons at the end turns them back on.
            disablebuttons()

            ' 1,000,000,000 ms is about 11.6 days (1e9 / 86,400,000). This effectively stops the
            ' timer from ticking again for this slot while the send is still running. The real
            ' period is restored by setinterval after the Try.
            smtpTimer5.Interval = 1000000000

            ' The arguments are passed in this order: outgoing text, error text, username,
            ' password, server, port (still as text), the delete-file and save-emails check
            ' states, and the slot label.
            sendthemail(Settings.txtSMTPOutgoing5.Text, Settings.txtSMTPError5.Text, Settings.txtSMTPUsername5.Text, Settings.txtSMTPPassword5.Text, Settings.txtSMTPServer5.Text, Settings.txtSMTPPort5.Text, Settings.chckSMTPDeleteFile5.Checked, Settings.chckSMTPSaveEmails5.Checked, "5")

        Catch ex As Exception

            ' Only ex.Message is logged, with no stack trace or slot number. A failure in any slot
            ' therefore appears as a bare message line in the shared log.
            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            ' Refresh forces an immediate repaint. This is needed because the method keeps the UI
            ' thread busy and the new line would otherwise not show until it returns.
            txtLog.Refresh()

            ' Putting the caret at the end and then scrolling to it keeps the newest log line in
            ' view. Both steps are needed, because ScrollToCaret scrolls to wherever the caret
            ' currently is.
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        ' This sits outside the Try, so the slot keeps being rescheduled even when sendthemail
        ' throws. A failing slot will retry on its next tick instead of stopping.
        smtpTimer5.Enabled = True

        ' Converts seconds from the settings box to milliseconds, e.g. "30" gives 30,000. CInt
        ' rounds halves to even, so "2.5" gives 2. Text that is not a number, values above
        ' 2,147,483 (they overflow the Integer multiply) and a result of 0 or less give the 10
        ' minute fallback.
        setinterval(smtpTimer5, Settings.txtSMTPSeconds5.Text)

        ' Outside the Try as well, so the buttons come back whether or not the send failed.
        enablebuttons()



    End Sub

    ''' <summary>
    ''' Sends for slot 6, with the same steps as Sendmail5: it uses smtpTimer6 and the controls
    ''' ending in 6, and passes the label "6".
    ''' </summary>
    Private Sub Sendmail6()


        Try

            disablebuttons()

            ' This is the same roughly 11.6-day hold on the slot's timer, so the timer does not
            ' tick again while this slot's send is in progress.
            smtpTimer6.Interval = 1000000000

            sendthemail(Settings.txtSMTPOutgoing6.Text, Settings.txtSMTPError6.Text, Settings.txtSMTPUsername6.Text, Settings.txtSMTPPassword6.Text, Settings.txtSMTPServer6.Text, Settings.txtSMTPPort6.Text, Settings.chckSMTPDeleteFile6.Checked, Settings.chckSMTPSaveEmails6.Checked, "6")

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        ' The timer is enabled before its interval is set, so the long hold interval stays in
        ' force until setinterval replaces it on the next line.
        smtpTimer6.Enabled = True

        setinterval(smtpTimer6, Settings.txtSMTPSeconds6.Text)

        enablebuttons()



    End Sub

    ''' <summary>
    ''' Sends for slot 7, with the same sequence as Sendmail5, using smtpTimer7 and the label "7".
    ''' </summary>
    Private Sub Sendmail7()


        Try

            disablebuttons()

            smtpTimer7.Interval = 1000000000

            sendthemail(Settings.txtSMTPOutgoing7.Text, Settings.txtSMTPError7.Text, Settings.txtSMTPUsername7.Text, Settings.txtSMTPPassword7.Text, Settings.txtSMTPServer7.Text, Settings.txtSMTPPort7.Text, Settings.chckSMTPDeleteFile7.Checked, Settings.chckSMTPSaveEmails7.Checked, "7")

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        ' The timer is re-armed even after a logged exception, so slot 7 keeps retrying on its
        ' schedule.
        smtpTimer7.Enabled = True

        setinterval(smtpTimer7, Settings.txtSMTPSeconds7.Text)

        enablebuttons()



    End Sub

    ''' <summary>
    ''' Sends for slot 8, with the same sequence as Sendmail5, using smtpTimer8 and the label "8".
    ''' </summary>
    Private Sub Sendmail8()


        Try

            disablebuttons()

            smtpTimer8.Interval = 1000000000

            sendthemail(Settings.txtSMTPOutgoing8.Text, Settings.txtSMTPError8.Text, Settings.txtSMTPUsername8.Text, Settings.txtSMTPPassword8.Text, Settings.txtSMTPServer8.Text, Settings.txtSMTPPort8.Text, Settings.chckSMTPDeleteFile8.Checked, Settings.chckSMTPSaveEmails8.Checked, "8")

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        smtpTimer8.Enabled = True

        ' The period comes from txtSMTPSeconds8, so each slot can run on its own schedule
        ' independently of the others.
        setinterval(smtpTimer8, Settings.txtSMTPSeconds8.Text)

        enablebuttons()



    End Sub

    ''' <summary>
    ''' Sends for slot 9, with the same sequence as Sendmail5, using smtpTimer9 and the label "9".
    ''' </summary>
    Private Sub Sendmail9()


        Try

            disablebuttons()

            smtpTimer9.Interval = 1000000000

            sendthemail(Settings.txtSMTPOutgoing9.Text, Settings.txtSMTPError9.Text, Settings.txtSMTPUsername9.Text, Settings.txtSMTPPassword9.Text, Settings.txtSMTPServer9.Text, Settings.txtSMTPPort9.Text, Settings.chckSMTPDeleteFile9.Checked, Settings.chckSMTPSaveEmails9.Checked, "9")

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        ' This is reached whether or not the Try succeeded.
        smtpTimer9.Enabled = True

        setinterval(smtpTimer9, Settings.txtSMTPSeconds9.Text)

        enablebuttons()



    End Sub

    ''' <summary>
    ''' Sends for slot 10, with the same sequence as Sendmail5. The label is the two-character
    ''' string "10".
    ''' </summary>
    Private Sub Sendmail10()


        Try

            disablebuttons()

            smtpTimer10.Interval = 1000000000

            ' All nine arguments come from controls ending in 10, so a mistyped suffix would
            ' silently mix settings from two slots.
            sendthemail(Settings.txtSMTPOutgoing10.Text, Settings.txtSMTPError10.Text, Settings.txtSMTPUsername10.Text, Settings.txtSMTPPassword10.Text, Settings.txtSMTPServer10.Text, Settings.txtSMTPPort10.Text, Settings.chckSMTPDeleteFile10.Checked, Settings.chckSMTPSaveEmails10.Checked, "10")

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        smtpTimer10.Enabled = True

        setinterval(smtpTimer10, Settings.txtSMTPSeconds10.Text)

        enablebuttons()



    End Sub

    ''' <summary>
    ''' Polls POP3 slot 2. It follows the same hold, work, log and rearm order as the Sendmail
    ''' methods, but also writes a start line to the log before the check.
    ''' </summary>
    Private Sub checkmail2()

        Try

            disablebuttons()

            ' This is the same 1,000,000,000 ms hold (about 11.6 days), applied to pop3Timer2 so
            ' the timer does not tick again while the mailbox check runs.
            pop3Timer2.Interval = 1000000000


            ' The start line is written before checkthemail is called. If the check throws, the
            ' exception message therefore follows the line naming slot 2, which tells you which
            ' slot failed.
            txtLog.Text = txtLog.Text & "Checking for email POP3 (2)....." & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

            ' Besides the POP3 login, forward flag and address, unread flag, incoming text, save
            ' flag and delete flag, the call also receives the SMTP username, password, server and
            ' port of the same slot 2. The POP3 and SMTP settings of one slot number are therefore
            ' used together.
            checkthemail(Settings.txtpop3UserName2.Text, Settings.txtpop3Password2.Text, Settings.txtpop3Server2.Text, Settings.txtpop3Port2.Text, Settings.chckPop3ForwardMessage2.Checked, Settings.txtPop3ForwardEmail2.Text, Settings.chckPop3Unread2.Checked, Settings.txtPop3Incoming2.Text, Settings.chckPop3SaveEmails2.Checked, Settings.txtSMTPUsername2.Text, Settings.txtSMTPPassword2.Text, Settings.txtSMTPServer2.Text, Settings.txtSMTPPort2.Text, Settings.chckPop3DeleteMessage2.Checked)

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        ' This is enabled outside the Try, so polling resumes after a failed check.
        pop3Timer2.Enabled = True

        ' Same seconds-to-milliseconds rule and fallback as the SMTP methods: "60" gives 60,000.
        setinterval(pop3Timer2, Settings.txtPop3Seconds2.Text)

        enablebuttons()

    End Sub

    ''' <summary>
    ''' Polls POP3 slot 3, with the same sequence as checkmail2, using pop3Timer3 and the controls
    ''' ending in 3.
    ''' </summary>
    Private Sub checkmail3()

        Try

            disablebuttons()

            pop3Timer3.Interval = 1000000000

            txtLog.Text = txtLog.Text & "Checking for email POP3 (3)....." & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

            ' The SMTP credentials passed here are slot 3's, matching the POP3 slot number.
            checkthemail(Settings.txtpop3UserName3.Text, Settings.txtpop3Password3.Text, Settings.txtpop3Server3.Text, Settings.txtpop3Port3.Text, Settings.chckPop3ForwardMessage3.Checked, Settings.txtPop3ForwardEmail3.Text, Settings.chckPop3Unread3.Checked, Settings.txtPop3Incoming3.Text, Settings.chckPop3SaveEmails3.Checked, Settings.txtSMTPUsername3.Text, Settings.txtSMTPPassword3.Text, Settings.txtSMTPServer3.Text, Settings.txtSMTPPort3.Text, Settings.chckPop3DeleteMessage3.Checked)

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        pop3Timer3.Enabled = True

        setinterval(pop3Timer3, Settings.txtPop3Seconds3.Text)

        enablebuttons()

    End Sub

    ''' <summary>
    ''' Polls POP3 slot 4, with the same sequence as checkmail2, using pop3Timer4.
    ''' </summary>
    Private Sub checkmail4()

        Try

            disablebuttons()

            pop3Timer4.Interval = 1000000000

            txtLog.Text = txtLog.Text & "Checking for email POP3 (4)....." & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

            checkthemail(Settings.txtpop3UserName4.Text, Settings.txtpop3Password4.Text, Settings.txtpop3Server4.Text, Settings.txtpop3Port4.Text, Settings.chckPop3ForwardMessage4.Checked, Settings.txtPop3ForwardEmail4.Text, Settings.chckPop3Unread4.Checked, Settings.txtPop3Incoming4.Text, Settings.chckPop3SaveEmails4.Checked, Settings.txtSMTPUsername4.Text, Settings.txtSMTPPassword4.Text, Settings.txtSMTPServer4.Text, Settings.txtSMTPPort4.Text, Settings.chckPop3DeleteMessage4.Checked)

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        pop3Timer4.Enabled = True

        ' The interval comes from txtPop3Seconds4 and is applied after the timer is enabled.
        setinterval(pop3Timer4, Settings.txtPop3Seconds4.Text)

        enablebuttons()

    End Sub

    ''' <summary>
    ''' Polls POP3 slot 5, with the same sequence as checkmail2, using pop3Timer5. Slot 5 also has
    ''' Sendmail5, which runs on smtpTimer5, a separate timer, so the two schedules are independent.
    ''' </summary>
    Private Sub checkmail5()

        Try

            disablebuttons()

            pop3Timer5.Interval = 1000000000

            txtLog.Text = txtLog.Text & "Checking for email POP3 (5)....." & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

            checkthemail(Settings.txtpop3UserName5.Text, Settings.txtpop3Password5.Text, Settings.txtpop3Server5.Text, Settings.txtpop3Port5.Text, Settings.chckPop3ForwardMessage5.Checked, Settings.txtPop3ForwardEmail5.Text, Settings.chckPop3Unread5.Checked, Settings.txtPop3Incoming5.Text, Settings.chckPop3SaveEmails5.Checked, Settings.txtSMTPUsername5.Text, Settings.txtSMTPPassword5.Text, Settings.txtSMTPServer5.Text, Settings.txtSMTPPort5.Text, Settings.chckPop3DeleteMessage5.Checked)

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        pop3Timer5.Enabled = True

        setinterval(pop3Timer5, Settings.txtPop3Seconds5.Text)

        enablebuttons()

    End Sub

    ''' <summary>
    ''' Polls POP3 slot 6, with the same sequence as checkmail2, using pop3Timer6.
    ''' </summary>
    Private Sub checkmail6()

        Try

            disablebuttons()

            pop3Timer6.Interval = 1000000000

            txtLog.Text = txtLog.Text & "Checking for email POP3 (6)....." & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

            checkthemail(Settings.txtpop3UserName6.Text, Settings.txtpop3Password6.Text, Settings.txtpop3Server6.Text, Settings.txtpop3Port6.Text, Settings.chckPop3ForwardMessage6.Checked, Settings.txtPop3ForwardEmail6.Text, Settings.chckPop3Unread6.Checked, Settings.txtPop3Incoming6.Text, Settings.chckPop3SaveEmails6.Checked, Settings.txtSMTPUsername6.Text, Settings.txtSMTPPassword6.Text, Settings.txtSMTPServer6.Text, Settings.txtSMTPPort6.Text, Settings.chckPop3DeleteMessage6.Checked)

        Catch ex As Exception

            ' The exception text is appended without a slot number, but the "(6)" start line just
            ' above it in the log identifies the source.
            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        pop3Timer6.Enabled = True

        setinterval(pop3Timer6, Settings.txtPop3Seconds6.Text)

        enablebuttons()

    End Sub

    ''' <summary>
    ''' Polls POP3 slot 7, with the same sequence as checkmail2, using pop3Timer7.
    ''' </summary>
    Private Sub checkmail7()

        Try

            disablebuttons()

            pop3Timer7.Interval = 1000000000

            txtLog.Text = txtLog.Text & "Checking for email POP3 (7)....." & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

            checkthemail(Settings.txtpop3UserName7.Text, Settings.txtpop3Password7.Text, Settings.txtpop3Server7.Text, Settings.txtpop3Port7.Text, Settings.chckPop3ForwardMessage7.Checked, Settings.txtPop3ForwardEmail7.Text, Settings.chckPop3Unread7.Checked, Settings.txtPop3Incoming7.Text, Settings.chckPop3SaveEmails7.Checked, Settings.txtSMTPUsername7.Text, Settings.txtSMTPPassword7.Text, Settings.txtSMTPServer7.Text, Settings.txtSMTPPort7.Text, Settings.chckPop3DeleteMessage7.Checked)

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        pop3Timer7.Enabled = True

        setinterval(pop3Timer7, Settings.txtPop3Seconds7.Text)

        enablebuttons()

    End Sub

    ''' <summary>
    ''' Polls POP3 slot 8, with the same sequence as checkmail2, using pop3Timer8.
    ''' </summary>
    Private Sub checkmail8()

        Try

            disablebuttons()

            pop3Timer8.Interval = 1000000000

            txtLog.Text = txtLog.Text & "Checking for email POP3 (8)....." & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

            checkthemail(Settings.txtpop3UserName8.Text, Settings.txtpop3Password8.Text, Settings.txtpop3Server8.Text, Settings.txtpop3Port8.Text, Settings.chckPop3ForwardMessage8.Checked, Settings.txtPop3ForwardEmail8.Text, Settings.chckPop3Unread8.Checked, Settings.txtPop3Incoming8.Text, Settings.chckPop3SaveEmails8.Checked, Settings.txtSMTPUsername8.Text, Settings.txtSMTPPassword8.Text, Settings.txtSMTPServer8.Text, Settings.txtSMTPPort8.Text, Settings.chckPop3DeleteMessage8.Checked)

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        pop3Timer8.Enabled = True

        setinterval(pop3Timer8, Settings.txtPop3Seconds8.Text)

        ' The buttons come back last, after the timer has been rearmed.
        enablebuttons()

    End Sub

    ''' <summary>
    ''' Polls POP3 slot 9, with the same sequence as checkmail2, using pop3Timer9 and the controls
    ''' ending in 9.
    ''' </summary>
    Private Sub checkmail9()

        Try

            disablebuttons()

            pop3Timer9.Interval = 1000000000

            txtLog.Text = txtLog.Text & "Checking for email POP3 (9)....." & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

            checkthemail(Settings.txtpop3UserName9.Text, Settings.txtpop3Password9.Text, Settings.txtpop3Server9.Text, Settings.txtpop3Port9.Text, Settings.chckPop3ForwardMessage9.Checked, Settings.txtPop3ForwardEmail9.Text, Settings.chckPop3Unread9.Checked, Settings.txtPop3Incoming9.Text, Settings.chckPop3SaveEmails9.Checked, Settings.txtSMTPUsername9.Text, Settings.txtSMTPPassword9.Text, Settings.txtSMTPServer9.Text, Settings.txtSMTPPort9.Text, Settings.chckPop3DeleteMessage9.Checked)

        Catch ex As Exception

            txtLog.Text = txtLog.Text & ex.Message & vbNewLine

            txtLog.Refresh()

            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try


        ' As in every method here, rearming happens after the Try, so slot 9 keeps polling whether
        ' or not the check succeeded.
        pop3Timer9.Enabled = True

        setinterval(pop3Timer9, Settings.txtPop3Seconds9.Text)

        enablebuttons()

    End Sub

End Class
End Namespace
