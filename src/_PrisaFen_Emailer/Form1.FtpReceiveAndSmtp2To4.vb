Imports System.IO
Imports System.Data.OleDb
Imports System.ComponentModel

Imports Utilities.FTP
Imports Utilities

Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub receivetheftp(ByVal thisusername As String, ByVal thispassword As String, ByVal thisserver As String, ByVal thisport As String, ByVal thisincomingdirectory As String, ByVal thisdownloaddirectory As String, ByVal thisdeletefiles As Boolean, ByVal thisisbinary As Boolean)
        ' Dir returns an empty string when c:\plus.txt does not exist. In that case a modal box
        ' appears on every poll, and the download waits until it is closed.
        If Dir("c:\plus.txt") = "" Then MsgBox("Checking FTP. Visit www.vendor.example to buy a version without these prompts.")

        Try

            'try and add a / backslash for download directory
            Dim ftpplusdownload As String = "/"
            Try
                ' Tests the last character of the directory. An empty or Nothing value throws
                ' here, and the Catch then leaves the suffix empty so nothing is appended. For
                ' example, "/outbox" becomes "/outbox/", while "/outbox/" is kept as is.
                If ((thisdownloaddirectory.Substring(thisdownloaddirectory.Trim.Length - 1) = "/") Or (thisdownloaddirectory.Substring(thisdownloaddirectory.Trim.Length - 1) = "\")) Then ftpplusdownload = ""
            Catch ex As Exception
                ftpplusdownload = ""
            End Try

            'add directory to ftp variable
            thisdownloaddirectory = thisdownloaddirectory & ftpplusdownload

            'new ftp client object
            Dim client As New Utilities.FTP.FTPclient(thisserver & ":" & thisport, thisusername, thispassword)

            'simple file list
            client.ListDirectory(thisdownloaddirectory)

            'build file list
            Dim listing As FTPdirectory = client.ListDirectoryDetail(thisdownloaddirectory)

            'get only the files
            Dim files As FTPdirectory = listing.GetFiles("")

            'add a backslash to the incoming directory if not existing in the text box
            Dim ftpplus As String = "\"
            Try
                ' Same rule for the local folder. A trailing "/" or "\" is kept; otherwise "\" is
                ' added, so "C:\in" and "a.txt" give "C:\in\a.txt".
                If ((thisincomingdirectory.Substring(thisincomingdirectory.Trim.Length - 1) = "/") Or (thisincomingdirectory.Substring(thisincomingdirectory.Trim.Length - 1) = "\")) Then ftpplus = ""
            Catch ex As Exception
                ftpplus = ""
            End Try

            If thisisbinary = True Then

            End If

            For Each file As Utilities.FTP.FTPfileInfo In files
                ' Each file has its own Try, so one failed download or delete is logged and the
                ' remaining files are still processed.
                Try

                    'debug text
                    txtLog.Text = txtLog.Text + file.Filename + vbCrLf

                    ' Refresh repaints the box straight away, so each name shows while the loop is
                    ' still running rather than only when it ends.
                    txtLog.Refresh()
                    txtLog.SelectionStart = txtLog.Text.Length
                    txtLog.ScrollToCaret()

                    Dim localpath As String = thisincomingdirectory & ftpplus & file.Filename
                    ' The file name comes from the server listing, so it is checked before
                    ' anything is written. A name that resolves outside the incoming folder throws
                    ' into the per-file Catch, which logs it and moves on without downloading,
                    ' counting or deleting that file.
                    If Not IsInsideFolder(thisincomingdirectory, localpath) Then
                        Throw New IOException(file.Filename + " does not resolve inside the incoming folder and was not downloaded")
                    End If

                    client.Download(file.FullName, localpath, True)
                    txtLog.Text = txtLog.Text + file.Filename + "Downloaded " + vbCrLf

                    txtLog.Refresh()
                    txtLog.SelectionStart = txtLog.Text.Length
                    txtLog.ScrollToCaret()
                    txtLastChecked.Text = DateTime.Now.ToString
                    ' Counted only after Download returned without throwing. The label must hold
                    ' an integer. If CInt throws, the Catch runs and the delete below is skipped,
                    ' even though the file is already saved locally.
                    txtFTPFilesImported.Text = CInt(txtFTPFilesImported.Text) + 1

                    ' Server deletion happens only after the download and count succeeded, so a
                    ' file whose download fails stays on the server for the next poll.
                    If thisdeletefiles = True Then
                        client.FtpDelete(file.FullName)
                        txtLog.Text = txtLog.Text + file.Filename + "Deleted " + vbCrLf
                    End If

                Catch ex As Exception
                    txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                    txtLog.Refresh()
                    txtLog.SelectionStart = txtLog.Text.Length
                    txtLog.ScrollToCaret()
                End Try
            Next



        Catch ex As Exception

            ' Failures before the loop, such as connecting or listing the directory, end this poll
            ' for the server. They are only logged, so the caller still restores its timer.
            txtLog.Text = txtLog.Text + ex.Message + vbCrLf

            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

        End Try


    End Sub

    ''' <summary>
    ''' Returns True only when target resolves to a path strictly below folder. Both sides go
    ''' through Path.GetFullPath, so ".." and relative parts are resolved first. For example, folder
    ''' "C:\in" with target "C:\in\..\out\a.txt" gives "C:\out\a.txt", which fails. An empty or
    ''' Nothing folder is taken as the current directory.
    ''' </summary>
    Private Function IsInsideFolder(ByVal folder As String, ByVal target As String) As Boolean
        Dim baseFull As String = Path.GetFullPath(If(String.IsNullOrEmpty(folder), ".", folder))
        ' The base must end in a separator, otherwise "C:\in" would also pass the prefix test for
        ' "C:\incoming\a.txt".
        If Not (baseFull.EndsWith(Path.DirectorySeparatorChar.ToString()) OrElse baseFull.EndsWith(Path.AltDirectorySeparatorChar.ToString())) Then
            baseFull = baseFull & Path.DirectorySeparatorChar
        End If
        Dim targetFull As String = Path.GetFullPath(target)
        ' Case is ignored, as in Windows paths, and the length test rejects a target that is the
        ' folder itself.
        Return targetFull.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase) AndAlso targetFull.Length > baseFull.Length
    End Function

    ''' <summary>
    ''' Polls server slot 1 only when its checkbox is ticked; otherwise the timer is left as it is.
    ''' While polling, the interval is raised to 10,000,000 ms, about 2.8 hours, so the timer does
    ''' not fire again in the middle of a transfer.
    ''' </summary>
    Private Sub receiveftp()
        If Settings.chckFTPReceiveEnabled.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (1)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername.Text, Settings.txtFTPPassword.Text, Settings.txtFTPServername.Text, Settings.txtFTPPort.Text, Settings.txtFTPIncoming.Text, Settings.txtFTPServerDownload.Text, Settings.chckFTPDeleteIncoming.Checked, Settings.chckFTPBinary.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            ' Buttons are re-enabled before the interval is reset.
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer.Enabled = True
            ' Restores the chosen period in seconds, so "60" gives 60,000 ms. Text that is not a
            ' whole number, 0, or above 2,147,483 seconds so that the multiply overflows Integer,
            ' gives the 10 minute fallback instead.
            setinterval(ftpTimer, Settings.txtFTPSeconds.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same steps as receiveftp, using the settings and timer of server slot 2. Slots 3 to 10 below
    ''' follow the same pattern.
    ''' </summary>
    Private Sub receiveftp2()
        If Settings.chckFTPReceiveEnabled2.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer2.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (2)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername2.Text, Settings.txtFTPPassword2.Text, Settings.txtFTPServername2.Text, Settings.txtFTPPort2.Text, Settings.txtFTPIncoming2.Text, Settings.txtFTPServerDownload2.Text, Settings.chckFTPDeleteIncoming2.Checked, Settings.chckFTPBinary2.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer2.Enabled = True
            setinterval(ftpTimer2, Settings.txtFTPSeconds2.Text)
        End If
    End Sub
    Private Sub receiveftp3()
        If Settings.chckFTPReceiveEnabled3.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer3.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (3)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername3.Text, Settings.txtFTPPassword3.Text, Settings.txtFTPServername3.Text, Settings.txtFTPPort3.Text, Settings.txtFTPIncoming3.Text, Settings.txtFTPServerDownload3.Text, Settings.chckFTPDeleteIncoming3.Checked, Settings.chckFTPBinary3.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer3.Enabled = True
            setinterval(ftpTimer3, Settings.txtFTPSeconds3.Text)
        End If
    End Sub
    Private Sub receiveftp4()
        If Settings.chckFTPReceiveEnabled4.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer4.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (4)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername4.Text, Settings.txtFTPPassword4.Text, Settings.txtFTPServername4.Text, Settings.txtFTPPort4.Text, Settings.txtFTPIncoming4.Text, Settings.txtFTPServerDownload4.Text, Settings.chckFTPDeleteIncoming4.Checked, Settings.chckFTPBinary4.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer4.Enabled = True
            setinterval(ftpTimer4, Settings.txtFTPSeconds4.Text)
        End If
    End Sub
    Private Sub receiveftp5()
        If Settings.chckFTPReceiveEnabled5.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer5.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (5)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername5.Text, Settings.txtFTPPassword5.Text, Settings.txtFTPServername5.Text, Settings.txtFTPPort5.Text, Settings.txtFTPIncoming5.Text, Settings.txtFTPServerDownload5.Text, Settings.chckFTPDeleteIncoming5.Checked, Settings.chckFTPBinary5.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer5.Enabled = True
            setinterval(ftpTimer5, Settings.txtFTPSeconds5.Text)
        End If
    End Sub
    Private Sub receiveftp6()
        If Settings.chckFTPReceiveEnabled6.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer6.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (6)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername6.Text, Settings.txtFTPPassword6.Text, Settings.txtFTPServername6.Text, Settings.txtFTPPort6.Text, Settings.txtFTPIncoming6.Text, Settings.txtFTPServerDownload6.Text, Settings.chckFTPDeleteIncoming6.Checked, Settings.chckFTPBinary6.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer6.Enabled = True
            setinterval(ftpTimer6, Settings.txtFTPSeconds6.Text)
        End If
    End Sub
    Private Sub receiveftp7()
        If Settings.chckFTPReceiveEnabled7.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer7.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (7)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername7.Text, Settings.txtFTPPassword7.Text, Settings.txtFTPServername7.Text, Settings.txtFTPPort7.Text, Settings.txtFTPIncoming7.Text, Settings.txtFTPServerDownload7.Text, Settings.chckFTPDeleteIncoming7.Checked, Settings.chckFTPBinary7.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer7.Enabled = True
            setinterval(ftpTimer7, Settings.txtFTPSeconds7.Text)
        End If
    End Sub
    Private Sub receiveftp8()
        If Settings.chckFTPReceiveEnabled8.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer8.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (8)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername8.Text, Settings.txtFTPPassword8.Text, Settings.txtFTPServername8.Text, Settings.txtFTPPort8.Text, Settings.txtFTPIncoming8.Text, Settings.txtFTPServerDownload8.Text, Settings.chckFTPDeleteIncoming8.Checked, Settings.chckFTPBinary8.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer8.Enabled = True
            setinterval(ftpTimer8, Settings.txtFTPSeconds8.Text)
        End If
    End Sub
    Private Sub receiveftp9()
        If Settings.chckFTPReceiveEnabled9.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer9.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (9)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername9.Text, Settings.txtFTPPassword9.Text, Settings.txtFTPServername9.Text, Settings.txtFTPPort9.Text, Settings.txtFTPIncoming9.Text, Settings.txtFTPServerDownload9.Text, Settings.chckFTPDeleteIncoming9.Checked, Settings.chckFTPBinary9.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer9.Enabled = True
            setinterval(ftpTimer9, Settings.txtFTPSeconds9.Text)
        End If
    End Sub
    Private Sub receiveftp10()
        If Settings.chckFTPReceiveEnabled10.Checked = True Then
            Try
                disablebuttons()
                'stop the timer being enabled while we process the imports - ie make it silly big
                ftpTimer10.Interval = 10000000
                txtLog.Text = txtLog.Text + "Receiving FTP Files (10)....." + vbCrLf
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()

                receivetheftp(Settings.txtFTPUsername10.Text, Settings.txtFTPPassword10.Text, Settings.txtFTPServername10.Text, Settings.txtFTPPort10.Text, Settings.txtFTPIncoming10.Text, Settings.txtFTPServerDownload10.Text, Settings.chckFTPDeleteIncoming10.Checked, Settings.chckFTPBinary10.Checked)
            Catch ex As Exception
                txtLog.Text = txtLog.Text + ex.Message + vbCrLf
                txtLog.Refresh()
                txtLog.SelectionStart = txtLog.Text.Length
                txtLog.ScrollToCaret()
            End Try
            enablebuttons()
            'reset timer back to originaly chosen interval
            ftpTimer10.Enabled = True
            setinterval(ftpTimer10, Settings.txtFTPSeconds10.Text)
        End If
    End Sub

    ''' <summary>
    ''' Sends queued mail for slot 2, with no enabled check in this method. The interval is raised
    ''' to 1,000,000,000 ms, about 11.6 days, so the timer cannot fire again during the run.
    ''' </summary>
    Private Sub Sendmail2()
        Try
            disablebuttons()
            'stop the timer being enabled while we process the imports - ie make it silly big
            smtpTimer2.Interval = 1000000000

            sendthemail(Settings.txtSMTPOutgoing2.Text, Settings.txtSMTPError2.Text, Settings.txtSMTPUsername2.Text, Settings.txtSMTPPassword2.Text, Settings.txtSMTPServer2.Text, Settings.txtSMTPPort2.Text, Settings.chckSMTPDeleteFile2.Checked, Settings.chckSMTPSaveEmails2.Checked, "2")

        Catch ex As Exception
            txtLog.Text = txtLog.Text + ex.Message + vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

        End Try
        ' The interval is restored after the Try. A non-numeric, zero or overflowing seconds value
        ' gives the 10 minute fallback, and enablebuttons below still runs.
        smtpTimer2.Enabled = True
        'timer goes on forever
        setinterval(smtpTimer2, Settings.txtSMTPSeconds2.Text)
        enablebuttons()
    End Sub


    ''' <summary>
    ''' Same steps as Sendmail2 for slot 3, with "3" passed to sendthemail.
    ''' </summary>
    Private Sub Sendmail3()
        Try
            disablebuttons()
            'stop the timer being enabled while we process the imports - ie make it silly big
            smtpTimer3.Interval = 1000000000

            sendthemail(Settings.txtSMTPOutgoing3.Text, Settings.txtSMTPError3.Text, Settings.txtSMTPUsername3.Text, Settings.txtSMTPPassword3.Text, Settings.txtSMTPServer3.Text, Settings.txtSMTPPort3.Text, Settings.chckSMTPDeleteFile3.Checked, Settings.chckSMTPSaveEmails3.Checked, "3")

        Catch ex As Exception
            txtLog.Text = txtLog.Text + ex.Message + vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

        End Try
        smtpTimer3.Enabled = True
        'timer goes on forever
        setinterval(smtpTimer3, Settings.txtSMTPSeconds3.Text)
        enablebuttons()
    End Sub

    ''' <summary>
    ''' Same steps as Sendmail2 for slot 4, with "4" passed to sendthemail.
    ''' </summary>
    Private Sub Sendmail4()
        Try
            disablebuttons()
            'stop the timer being enabled while we process the imports - ie make it silly big
            smtpTimer4.Interval = 1000000000

            sendthemail(Settings.txtSMTPOutgoing4.Text, Settings.txtSMTPError4.Text, Settings.txtSMTPUsername4.Text, Settings.txtSMTPPassword4.Text, Settings.txtSMTPServer4.Text, Settings.txtSMTPPort4.Text, Settings.chckSMTPDeleteFile4.Checked, Settings.chckSMTPSaveEmails4.Checked, "4")

        Catch ex As Exception
            txtLog.Text = txtLog.Text + ex.Message + vbCrLf
            txtLog.Refresh()
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()

        End Try
        smtpTimer4.Enabled = True
        'timer goes on forever
        setinterval(smtpTimer4, Settings.txtSMTPSeconds4.Text)
        enablebuttons()
    End Sub

End Class
End Namespace
