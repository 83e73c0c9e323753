Public Class FtpTests
    Inherits ProgramTest

    Private ReadOnly Outgoing As String = Folder("ftp-out")
    Private ReadOnly Incoming As String = Folder("ftp-in")
    Private ReadOnly Upload As String = Folder(Path.Combine(Servers, "ftp", "upload"))
    Private ReadOnly Download As String = Folder(Path.Combine(Servers, "ftp", "download"))

    ''' <summary>
    ''' Both delete options are on, so a successful run must empty the local outgoing folder and the
    ''' server's download folder. The password is a parameter so that one test can log in with the
    ''' wrong one.
    ''' </summary>
    Private Sub SetUpProfileOne(ByVal password As String)
        Setup.chckFTPSendEnabled.Checked = True
        Setup.chckFTPReceiveEnabled.Checked = True
        Setup.txtFTPServername.Text = "127.0.0.1"
        Setup.txtFTPPort.Text = "2121"
        Setup.txtFTPUsername.Text = "test"
        Setup.txtFTPPassword.Text = password
        Setup.txtFTPOutgoing.Text = Outgoing
        Setup.txtFTPServerUpload.Text = "/upload"
        Setup.txtFTPIncoming.Text = Incoming
        Setup.txtFTPServerDownload.Text = "/download"
        Setup.chckFTPDeleteOutgoing.Checked = True
        Setup.chckFTPDeleteIncoming.Checked = True
        Setup.txtFTPSeconds.Text = "600"
    End Sub

    <Fact>
    Public Sub ManualFtpMovesFilesBothWays()
        WriteFiles(Outgoing, "a.txt", "first out", "b.txt", "second out")
        WriteFiles(Download, "c.txt", "first in", "d.txt", "second in")
        SetUpProfileOne("secret")
        OpenMainWindow().btnManualFTP.PerformClick()

        ' A successful run uploads each outgoing file unchanged, and each download lands in the
        ' incoming folder.
        Assert.Equal({"a.txt", "b.txt"}, Names(Upload))
        Assert.Equal("second out", File.ReadAllText(Path.Combine(Upload, "b.txt")))
        Assert.Empty(Names(Outgoing))
        Assert.Equal({"c.txt", "d.txt"}, Names(Incoming))
        Assert.Equal("first in", File.ReadAllText(Path.Combine(Incoming, "c.txt")))
        Assert.Empty(Names(Download))
        Assert.Equal("2", Form.txtFTPFilesExported.Text)
        Assert.Equal("2", Form.txtFTPFilesImported.Text)
        Assert.Equal(2, PromptsPressed)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsLoggedAndNoLocalFileIsLost()
        WriteFiles(Outgoing, "a.txt", "first out")
        WriteFiles(Download, "c.txt", "first in")
        SetUpProfileOne("wrong")
        OpenMainWindow().btnManualFTP.PerformClick()

        ' 530 is the FTP reply for a failed login. The test expects it in the log, expects every
        ' file to stay where it was, and expects both counters to stay at zero.
        Assert.Contains("530", Form.txtLog.Text)
        Assert.Equal({"a.txt"}, Names(Outgoing))
        Assert.Empty(Names(Upload))
        Assert.Equal({"c.txt"}, Names(Download))
        Assert.Equal("0", Form.txtFTPFilesExported.Text)
        Assert.Equal("0", Form.txtFTPFilesImported.Text)
    End Sub

    <Fact>
    Public Sub UnusableSecondsFieldStillReArmsTheTimerAndTheButtons()
        SetUpProfileOne("secret")
        Setup.txtFTPSeconds.Text = ""
        OpenMainWindow().btnManualFTP.PerformClick()

        ' The expected 600000 ms is 600 seconds, although the seconds box was left empty.
        Assert.Equal(600000, Form.ftpTimer.Interval)
        Assert.True(Form.btnQuit.Enabled)
    End Sub
End Class
