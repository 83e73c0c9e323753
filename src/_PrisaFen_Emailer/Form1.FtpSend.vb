' Provides the manual FTP and SMTP triggers and the upload side of ten independent FTP slots. Each
' sendftpN reads its own slot's server, port, credentials, folders and flags from the Settings
' form, passes them to sendtheftp, then re-enables the buttons and re-arms its own timer.
' sendtheftp uploads every file in the local outgoing folder one at a time, can delete each file
' once it is uploaded, and appends progress and errors to txtLog. All of this runs synchronously
' on the UI thread, so a manual click returns only after every enabled slot has finished.
Imports System.Math
Imports System.Threading
Imports System.IO
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Drawing.Printing

Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the slots in a fixed order, 1 to 10, with each slot's send before its receive. Each
    ''' sendftpN repeats the enabled check itself, so it can also be called directly and stay gated.
    ''' </summary>
    Private Sub btnManualFTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManualFTP.Click
        If Settings.chckFTPSendEnabled.Checked Then sendftp()
        If Settings.chckFTPReceiveEnabled.Checked Then receiveftp()
        If Settings.chckFTPSendEnabled2.Checked Then sendftp2()
        If Settings.chckFTPReceiveEnabled2.Checked Then receiveftp2()
        If Settings.chckFTPSendEnabled3.Checked Then sendftp3()
        If Settings.chckFTPReceiveEnabled3.Checked Then receiveftp3()
        If Settings.chckFTPSendEnabled4.Checked Then sendftp4()
        If Settings.chckFTPReceiveEnabled4.Checked Then receiveftp4()
        If Settings.chckFTPSendEnabled5.Checked Then sendftp5()
        If Settings.chckFTPReceiveEnabled5.Checked Then receiveftp5()
        If Settings.chckFTPSendEnabled6.Checked Then sendftp6()
        If Settings.chckFTPReceiveEnabled6.Checked Then receiveftp6()
        If Settings.chckFTPSendEnabled7.Checked Then sendftp7()
        If Settings.chckFTPReceiveEnabled7.Checked Then receiveftp7()
        If Settings.chckFTPSendEnabled8.Checked Then sendftp8()
        If Settings.chckFTPReceiveEnabled8.Checked Then receiveftp8()
        If Settings.chckFTPSendEnabled9.Checked Then sendftp9()
        If Settings.chckFTPReceiveEnabled9.Checked Then receiveftp9()
        If Settings.chckFTPSendEnabled10.Checked Then sendftp10()
        If Settings.chckFTPReceiveEnabled10.Checked Then receiveftp10()
    End Sub

    ''' <summary>
    ''' Calls each enabled SMTP slot in turn, 1 to 10, one after another on the calling thread.
    ''' </summary>
    Private Sub btnManualSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManualSend.Click
        If Settings.chckSMTPEnabled.Checked Then Sendmail()
        If Settings.chckSMTPEnabled2.Checked Then Sendmail2()
        If Settings.chckSMTPEnabled3.Checked Then Sendmail3()
        If Settings.chckSMTPEnabled4.Checked Then Sendmail4()
        If Settings.chckSMTPEnabled5.Checked Then Sendmail5()
        If Settings.chckSMTPEnabled6.Checked Then Sendmail6()
        If Settings.chckSMTPEnabled7.Checked Then Sendmail7()
        If Settings.chckSMTPEnabled8.Checked Then Sendmail8()
        If Settings.chckSMTPEnabled9.Checked Then Sendmail9()
        If Settings.chckSMTPEnabled10.Checked Then Sendmail10()
    End Sub

    ''' <summary>
    ''' Shared worker for all ten send slots. Each file has its own Try, so a failure on one file is
    ''' logged and the loop moves on to the next file.
    ''' </summary>
    Private Sub sendtheftp(ByVal thisusername As String, ByVal thispassword As String, ByVal thisserver As String, ByVal thisport As String, ByVal thisoutgoingdirectory As String, ByVal thisuploaddirectory As String, ByVal thisdeletefiles As Boolean, ByVal thisisbinary As Boolean)
        ' Shows this prompt before every send run unless the marker file at that fixed path
        ' exists.
        If Dir("c:\plus.txt") = "" Then MsgBox("Sending FTP. Visit www.vendor.example to buy a version without these prompts.")
        ' A missing or unreadable outgoing folder throws here, outside the per-file Try, so the
        ' exception reaches the caller's Catch and nothing is sent.
        Dim di As DirectoryInfo = New DirectoryInfo(thisoutgoingdirectory)
        Dim afile As FileInfo
        ' GetFiles with "*.*" returns only the top-level files of the folder; files in subfolders
        ' are not uploaded.
        For Each afile In di.GetFiles("*.*")
            Try
                ' The Refresh, SelectionStart and ScrollToCaret sequence, repeated throughout,
                ' repaints the log and scrolls it to the end so the newest line stays visible
                ' while the UI thread is busy.
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
                txtLog.Text = txtLog.Text & afile.FullName & vbCrLf
                ' A new client is built for each file, with the server and port joined as
                ' "server:port".
                Dim ftp As New Utilities.FTP.FTPclient(thisserver & ":" & thisport, thisusername, thispassword)
                Dim separator As String = "/"
                Try
                    ' A trailing "/" or "\" on the remote directory means no extra separator is
                    ' added. For an empty directory, Substring gets -1 and throws, which the Catch
                    ' below handles.
                    If thisuploaddirectory.Substring(thisuploaddirectory.Trim.Length - 1) = "/" Or thisuploaddirectory.Substring(thisuploaddirectory.Trim.Length - 1) = "\" Then
                        separator = ""
                    End If
                Catch ex As Exception
                    ' Any failure in this check leaves the separator empty, so the file name is
                    ' used without a prefix.
                    separator = ""
                End Try
                ' For example "/out/" plus a.txt gives "/out/a.txt", "/out" gives "/out/a.txt",
                ' and an empty directory gives just "a.txt".
                ftp.Upload(afile.FullName, thisuploaddirectory & separator & afile.Name)
                ' This line is reached only if Upload returned without throwing, so it confirms
                ' that file's transfer.
                txtLog.Text = txtLog.Text & "File : " & afile.FullName & " Uploaded" & vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
                ' The delete comes after the upload succeeds, so a failed upload always leaves the
                ' local file for the next run.
                If thisdeletefiles = True Then
                    File.Delete(afile.FullName)
                    txtLog.Text = txtLog.Text & "File : " & afile.FullName & " Deleted" & vbCrLf
                    txtLog.Refresh()
                    txtLog.SelectionStart = txtLog.Text.Length
                    txtLog.ScrollToCaret()
                End If
                ' The timestamp and the counter are updated only for files that got this far. CInt
                ' needs the counter box to hold a number; otherwise the exception goes to the
                ' Catch below and is logged.
                txtLastChecked.Text = Date.Now.ToString
                txtFTPFilesExported.Text = CInt(txtFTPFilesExported.Text) + 1
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            Catch ex As Exception
                txtLog.Text = txtLog.Text & ex.Message & vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Slot 1 send. The Try wraps the whole run, so enablebuttons and the timer re-arm below always
    ''' happen, even after an error.
    ''' </summary>
    Private Sub sendftp()
        ' Timer-driven or manual calls do nothing unless the slot is enabled, and then the buttons
        ' and the timer are left untouched.
        If Not Settings.chckFTPSendEnabled.Checked Then Exit Sub
        Try
            disablebuttons()
            ' 10000000 ms is about 2.8 hours, which pushes the timer's next tick far beyond any
            ' normal run while the upload blocks; setinterval restores the configured period
            ' afterwards.
            ftpTimer.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (1)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername.Text, Settings.txtFTPPassword.Text, Settings.txtFTPServername.Text, Settings.txtFTPPort.Text, Settings.txtFTPOutgoing.Text, Settings.txtFTPServerUpload.Text, Settings.chckFTPDeleteOutgoing.Checked, Settings.chckFTPBinary.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        ' Buttons come back before the timer is re-armed.
        enablebuttons()
        ftpTimer.Enabled = True
        ' The interval is seconds times 1000, so 300 gives 300000 ms. The value must be from 1 to
        ' 2147483: zero or less is rejected by Timer.Interval, and larger values overflow the
        ' Integer product. Either failure, or non-numeric text, gives the 10 minute fallback.
        setinterval(ftpTimer, Settings.txtFTPSeconds.Text)
    End Sub

    ''' <summary>
    ''' Slot 2, the same flow as sendftp, using the controls and timer ending in 2.
    ''' </summary>
    Private Sub sendftp2()
        If Not Settings.chckFTPSendEnabled2.Checked Then Exit Sub
        Try
            disablebuttons()
            ' The same 2.8 hour hold as slot 1, here on ftpTimer2 only; other slots' timers keep
            ' running.
            ftpTimer2.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (2)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername2.Text, Settings.txtFTPPassword2.Text, Settings.txtFTPServername2.Text, Settings.txtFTPPort2.Text, Settings.txtFTPOutgoing2.Text, Settings.txtFTPServerUpload2.Text, Settings.chckFTPDeleteOutgoing2.Checked, Settings.chckFTPBinary2.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer2.Enabled = True
        ' Slot 2's configured seconds replace the hold value.
        setinterval(ftpTimer2, Settings.txtFTPSeconds2.Text)
    End Sub
    ''' <summary>
    ''' Slot 3, the same flow with the controls and timer ending in 3.
    ''' </summary>
    Private Sub sendftp3()
        If Not Settings.chckFTPSendEnabled3.Checked Then Exit Sub
        Try
            disablebuttons()
            ftpTimer3.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (3)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername3.Text, Settings.txtFTPPassword3.Text, Settings.txtFTPServername3.Text, Settings.txtFTPPort3.Text, Settings.txtFTPOutgoing3.Text, Settings.txtFTPServerUpload3.Text, Settings.chckFTPDeleteOutgoing3.Checked, Settings.chckFTPBinary3.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer3.Enabled = True
        ' Slot 3 re-arms from txtFTPSeconds3, with the same parsing and fallback as slot 1.
        setinterval(ftpTimer3, Settings.txtFTPSeconds3.Text)
    End Sub
    ''' <summary>
    ''' Slot 4, the same flow with the controls and timer ending in 4.
    ''' </summary>
    Private Sub sendftp4()
        If Not Settings.chckFTPSendEnabled4.Checked Then Exit Sub
        Try
            disablebuttons()
            ftpTimer4.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (4)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername4.Text, Settings.txtFTPPassword4.Text, Settings.txtFTPServername4.Text, Settings.txtFTPPort4.Text, Settings.txtFTPOutgoing4.Text, Settings.txtFTPServerUpload4.Text, Settings.chckFTPDeleteOutgoing4.Checked, Settings.chckFTPBinary4.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer4.Enabled = True
        ' Slot 4 re-arms from txtFTPSeconds4.
        setinterval(ftpTimer4, Settings.txtFTPSeconds4.Text)
    End Sub
    ''' <summary>
    ''' Slot 5, the same flow with the controls and timer ending in 5.
    ''' </summary>
    Private Sub sendftp5()
        If Not Settings.chckFTPSendEnabled5.Checked Then Exit Sub
        Try
            disablebuttons()
            ftpTimer5.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (5)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername5.Text, Settings.txtFTPPassword5.Text, Settings.txtFTPServername5.Text, Settings.txtFTPPort5.Text, Settings.txtFTPOutgoing5.Text, Settings.txtFTPServerUpload5.Text, Settings.chckFTPDeleteOutgoing5.Checked, Settings.chckFTPBinary5.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer5.Enabled = True
        ' Slot 5 re-arms from txtFTPSeconds5.
        setinterval(ftpTimer5, Settings.txtFTPSeconds5.Text)
    End Sub
    ''' <summary>
    ''' Slot 6, the same flow with the controls and timer ending in 6.
    ''' </summary>
    Private Sub sendftp6()
        If Not Settings.chckFTPSendEnabled6.Checked Then Exit Sub
        Try
            disablebuttons()
            ftpTimer6.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (6)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername6.Text, Settings.txtFTPPassword6.Text, Settings.txtFTPServername6.Text, Settings.txtFTPPort6.Text, Settings.txtFTPOutgoing6.Text, Settings.txtFTPServerUpload6.Text, Settings.chckFTPDeleteOutgoing6.Checked, Settings.chckFTPBinary6.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer6.Enabled = True
        ' Slot 6 re-arms from txtFTPSeconds6.
        setinterval(ftpTimer6, Settings.txtFTPSeconds6.Text)
    End Sub
    ''' <summary>
    ''' Slot 7, the same flow with the controls and timer ending in 7.
    ''' </summary>
    Private Sub sendftp7()
        If Not Settings.chckFTPSendEnabled7.Checked Then Exit Sub
        Try
            disablebuttons()
            ftpTimer7.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (7)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername7.Text, Settings.txtFTPPassword7.Text, Settings.txtFTPServername7.Text, Settings.txtFTPPort7.Text, Settings.txtFTPOutgoing7.Text, Settings.txtFTPServerUpload7.Text, Settings.chckFTPDeleteOutgoing7.Checked, Settings.chckFTPBinary7.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer7.Enabled = True
        ' Slot 7 re-arms from txtFTPSeconds7.
        setinterval(ftpTimer7, Settings.txtFTPSeconds7.Text)
    End Sub
    ''' <summary>
    ''' Slot 8, the same flow with the controls and timer ending in 8.
    ''' </summary>
    Private Sub sendftp8()
        If Not Settings.chckFTPSendEnabled8.Checked Then Exit Sub
        Try
            disablebuttons()
            ftpTimer8.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (8)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername8.Text, Settings.txtFTPPassword8.Text, Settings.txtFTPServername8.Text, Settings.txtFTPPort8.Text, Settings.txtFTPOutgoing8.Text, Settings.txtFTPServerUpload8.Text, Settings.chckFTPDeleteOutgoing8.Checked, Settings.chckFTPBinary8.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer8.Enabled = True
        ' Slot 8 re-arms from txtFTPSeconds8.
        setinterval(ftpTimer8, Settings.txtFTPSeconds8.Text)
    End Sub
    ''' <summary>
    ''' Slot 9, the same flow with the controls and timer ending in 9.
    ''' </summary>
    Private Sub sendftp9()
        If Not Settings.chckFTPSendEnabled9.Checked Then Exit Sub
        Try
            disablebuttons()
            ftpTimer9.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (9)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            sendtheftp(Settings.txtFTPUsername9.Text, Settings.txtFTPPassword9.Text, Settings.txtFTPServername9.Text, Settings.txtFTPPort9.Text, Settings.txtFTPOutgoing9.Text, Settings.txtFTPServerUpload9.Text, Settings.chckFTPDeleteOutgoing9.Checked, Settings.chckFTPBinary9.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer9.Enabled = True
        ' Slot 9 re-arms from txtFTPSeconds9.
        setinterval(ftpTimer9, Settings.txtFTPSeconds9.Text)
    End Sub
    ''' <summary>
    ''' Slot 10, the last slot, the same flow with the controls and timer ending in 10.
    ''' </summary>
    Private Sub sendftp10()
        If Not Settings.chckFTPSendEnabled10.Checked Then Exit Sub
        Try
            disablebuttons()
            ftpTimer10.Interval = 10000000
            txtLog.Text = txtLog.Text & "Sending FTP Files (10)....." & vbCrLf
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
            ' As in every slot, the binary flag is passed through to sendtheftp together with the
            ' delete flag.
            sendtheftp(Settings.txtFTPUsername10.Text, Settings.txtFTPPassword10.Text, Settings.txtFTPServername10.Text, Settings.txtFTPPort10.Text, Settings.txtFTPOutgoing10.Text, Settings.txtFTPServerUpload10.Text, Settings.chckFTPDeleteOutgoing10.Checked, Settings.chckFTPBinary10.Checked)
        Catch ex As Exception
            txtLog.Text = txtLog.Text & ex.Message & vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        End Try
        enablebuttons()
        ftpTimer10.Enabled = True
        ' Slot 10 re-arms from txtFTPSeconds10, with the same range and the same 10 minute
        ' fallback as slot 1.
        setinterval(ftpTimer10, Settings.txtFTPSeconds10.Text)
    End Sub


End Class
End Namespace
