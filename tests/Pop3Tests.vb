Public Class Pop3Tests
    Inherits ProgramTest

    Private ReadOnly Incoming As String = Folder("mail-in")
    ''' <summary>
    ''' Folder empties both mailbox folders for each test, so only SetUpAccountOne's two messages
    ''' are ever listed.
    ''' </summary>
    Private ReadOnly NewMail As String = Folder(Path.Combine(Servers, "mail", "new"))
    Private ReadOnly ReadMail As String = Folder(Path.Combine(Servers, "mail", "cur"))

    ' Two messages wait on the server for account 1.
    Private Sub SetUpAccountOne(ByVal password As String)
        ' The second body starts with a dot, which POP3 byte-stuffs on the wire; the save test
        ' checks it comes back with a single dot.
        WriteFiles(NewMail, "1.a", "To: me@example.test" & vbCrLf & "Subject: First" & vbCrLf & vbCrLf & "Body one" & vbCrLf,
                            "2.b", "To: me@example.test" & vbCrLf & "Subject: Second" & vbCrLf & vbCrLf & ".dotted line" & vbCrLf)
        Setup.chckPop3Enabled.Checked = True
        Setup.txtpop3Server.Text = "127.0.0.1"
        Setup.txtpop3Port.Text = "1110"
        Setup.txtpop3UserName.Text = "me"
        Setup.txtpop3Password.Text = password
        Setup.txtPop3Incoming.Text = Incoming
        Setup.txtPop3Seconds.Text = "600"
    End Sub

    ''' <summary>
    ''' Texts of every message left in the mailbox, from either folder, whichever one it sits in.
    ''' </summary>
    Private Function OnServer() As String()
        Return Directory.GetFiles(NewMail).Concat(Directory.GetFiles(ReadMail)).Select(AddressOf File.ReadAllText).ToArray()
    End Function

    <Fact>
    Public Sub ReceiveSavesEveryMessageIntoTheDateFolderAndDeletesIt()
        SetUpAccountOne("secret")
        Setup.chckPop3SaveEmails.Checked = True
        Setup.chckPop3DeleteMessage.Checked = True
        OpenMainWindow().btnManualReceive.PerformClick()

        ' With saving on, messages land as .eml files in a subfolder of Incoming named by today's
        ' date as yyyy-MM-dd.
        Dim saved As String() = Directory.GetFiles(Path.Combine(Incoming, Date.Today.ToString("yyyy-MM-dd")), "*.eml")
        Dim texts As String = String.Join("|", saved.Select(AddressOf File.ReadAllText))
        Assert.Equal(2, saved.Length)
        Assert.Contains("Subject: First", texts)
        Assert.Contains(vbCrLf & ".dotted line", texts)
        Assert.Equal("2", Form.txtFilesImported.Text)
        Assert.Empty(OnServer())
    End Sub

    <Fact>
    Public Sub UnreadOnlySkipsWhatWasDownloadedBefore()
        SetUpAccountOne("secret")
        Setup.chckPop3Unread.Checked = True
        OpenMainWindow().btnManualReceive.PerformClick()
        ' Deleting is off, so both messages stay on the server; the second click must skip them,
        ' leaving two files and a count of 2, not 4.
        Form.btnManualReceive.PerformClick()

        Assert.Equal(2, Names(Incoming).Length)
        Assert.Equal("2", Form.txtFilesImported.Text)
        Assert.Equal(2, OnServer().Length)
    End Sub

    <Fact>
    Public Sub ForwardSendsEachMessageOnThroughSmtp()
        SetUpAccountOne("secret")
        Setup.chckPop3ForwardMessage.Checked = True
        Setup.txtPop3ForwardEmail.Text = "boss@example.test"
        Setup.txtSMTPServer.Text = "127.0.0.1"
        Setup.txtSMTPPort.Text = "2525"
        Setup.txtSMTPUsername.Text = "me@example.test"
        OpenMainWindow().btnManualReceive.PerformClick()

        ' Forwarded copies go out through the SMTP server on 2525, which delivers into this same
        ' mailbox, so the To header tells them apart from the originals.
        Dim forwarded As String() = OnServer().Where(Function(m) m.Contains("To: boss@example.test")).ToArray()
        Assert.Equal(2, forwarded.Length)
        Assert.Contains(forwarded, Function(m) m.Contains("Subject: Fwd: Second") AndAlso m.Contains("message/rfc822"))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsLoggedAndSavesNothing()
        SetUpAccountOne("wrong")
        OpenMainWindow().btnManualReceive.PerformClick()

        Assert.Contains("-ERR", Form.txtLog.Text)
        Assert.Empty(Names(Incoming))
        Assert.Equal("0", Form.txtFilesImported.Text)
    End Sub

    <Fact>
    Public Sub UnusableSecondsFieldStillReArmsTheTimersAndTheButtons()
        SetUpAccountOne("secret")
        Setup.txtPop3Seconds.Text = ""
        Setup.Show()
        Setup.TabControl1.SelectedTab = Setup.tabPop3
        Setup.TabControl2.SelectedTab = Setup.TabPage10
        ' Button9 on profile 10's tab copies account 1 into profile 10, so a second account reads
        ' the same mailbox.
        Setup.Button9.PerformClick()
        Setup.txtPop3Seconds10.Text = "0"
        OpenMainWindow().btnManualReceive.PerformClick()

        ' Both accounts fetch the same two undeleted messages, 2 + 2 = 4; neither the empty field
        ' nor 0 stops the timers being set again, each at 600000 ms.
        Assert.Equal("4", Form.txtFilesImported.Text)
        Assert.Equal(600000, Form.pop3Timer.Interval)
        Assert.Equal(600000, Form.pop3Timer10.Interval)
        Assert.True(Form.btnQuit.Enabled)
    End Sub
End Class
