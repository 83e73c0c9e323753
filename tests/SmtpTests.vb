Public Class SmtpTests
    Inherits ProgramTest

    Private ReadOnly Outgoing As String = Folder("mail-out")
    Private ReadOnly Errors As String = Folder("mail-error")
    Private ReadOnly Arrived As String = Folder(Path.Combine(Servers, "mail", "new"))

    Private Sub SetUpAccountOne()
        Setup.chckSMTPEnabled.Checked = True
        Setup.txtSMTPServer.Text = "127.0.0.1"
        Setup.txtSMTPPort.Text = "2525"
        Setup.txtSMTPUsername.Text = "sender@example.test"
        Setup.txtSMTPPassword.Text = "secret"
        Setup.txtSMTPOutgoing.Text = Outgoing
        Setup.txtSMTPError.Text = Errors
        ' With deleting and saving both on, each sent file leaves Outgoing for a subfolder named
        ' by today's date as yyyy-MM-dd.
        Setup.chckSMTPDeleteFile.Checked = True
        Setup.chckSMTPSaveEmails.Checked = True
        Setup.txtSMTPSeconds.Text = "600"
    End Sub

    <Fact>
    Public Sub ManualEmailSendDeliversEveryMessageFile()
        WriteFiles(Outgoing, "one.txt", "To: first@example.test" & vbCrLf & "Subject: First" & vbCrLf & vbCrLf & "Body one",
                             "two.txt", "To: second@example.test" & vbCrLf & "Cc: copy@example.test" & vbCrLf & "Subject: Second" & vbCrLf & vbCrLf & "Body two")
        SetUpAccountOne()
        OpenMainWindow().btnManualSend.PerformClick()

        Dim received As String = String.Join("|", Array.ConvertAll(Directory.GetFiles(Arrived), AddressOf File.ReadAllText))
        Assert.Equal(2, Directory.GetFiles(Arrived).Length)
        Assert.Contains("To: first@example.test", received)
        Assert.Contains("Subject: Second", received)
        ' The From header comes from the account's user name, as no message file has one.
        Assert.Contains("From: sender@example.test", received)
        Assert.Equal("2", Form.txtFilesExported.Text)
        Assert.Equal("0", Form.txtFilesNotExported.Text)
        Assert.Equal({"one.txt", "two.txt"}, Names(Path.Combine(Outgoing, Date.Today.ToString("yyyy-MM-dd"))))
        Assert.Empty(Names(Outgoing))
        Assert.Contains("SMTP (1)", Form.txtLog.Text)
    End Sub

    <Fact>
    Public Sub MessageWithoutRecipientGoesToTheErrorFolder()
        ' a.txt has no To header, so it goes to Errors and counts as not exported while b.txt is
        ' still sent.
        WriteFiles(Outgoing, "a.txt", "Subject: Nobody" & vbCrLf & vbCrLf & "Body",
                             "b.txt", "To: first@example.test" & vbCrLf & "Subject: Fine" & vbCrLf & vbCrLf & "Body")
        SetUpAccountOne()
        OpenMainWindow().btnManualSend.PerformClick()

        Assert.Equal({"a.txt"}, Names(Errors))
        Assert.Empty(Names(Outgoing))
        Assert.Equal("1", Form.txtFilesNotExported.Text)
        Assert.Equal("1", Form.txtFilesExported.Text)
        Assert.Single(Directory.GetFiles(Arrived))
    End Sub

    <Fact>
    Public Sub UnusableSecondsFieldStillReArmsTheTimersAndTheButtons()
        WriteFiles(Outgoing, "one.txt", "To: first@example.test" & vbCrLf & "Subject: First" & vbCrLf & vbCrLf & "Body one")
        SetUpAccountOne()
        ' Account 1 gets a non-number and account 5 an empty field with an empty outbox; the run
        ' still sends the one file, and both timers end at 600000 ms with Quit enabled again.
        Setup.txtSMTPSeconds.Text = "ten"
        Setup.chckSMTPEnabled5.Checked = True
        Setup.txtSMTPOutgoing5.Text = Folder("mail-out5")
        Setup.txtSMTPSeconds5.Text = ""
        OpenMainWindow().btnManualSend.PerformClick()

        Assert.Single(Directory.GetFiles(Arrived))
        Assert.Equal(600000, Form.smtpTimer.Interval)
        Assert.Equal(600000, Form.smtpTimer5.Interval)
        Assert.True(Form.btnQuit.Enabled)
    End Sub
End Class
