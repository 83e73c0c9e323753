''' <summary>
''' Drives Form1's manual SMS button and smsTimer1 for slot 1, whose port is a path under Servers;
''' sent messages end up as lines in sms-outbox.txt and incoming ones are read from lines in
''' sms-inbox.txt. Each test calls SetUpSlotOne, writes message files or the inbox, ticks send or
''' receive, then checks the files, the counters and the timer interval.
''' </summary>
Public Class SmsTests
    Inherits ProgramTest

    Private ReadOnly Outgoing As String = Folder("sms-out")
    Private ReadOnly Errors As String = Folder("sms-error")
    Private ReadOnly Incoming As String = Folder("sms-in")
    Private ReadOnly Outbox As String = Path.Combine(Servers, "sms-outbox.txt")
    Private ReadOnly Inbox As String = Path.Combine(Servers, "sms-inbox.txt")

    ' Slot 1 on the modem stand-in, with the dialog's defaults for the line settings.
    Private Sub SetUpSlotOne()
        ' Both files are removed so each test sees only its own messages; the error test needs the
        ' outbox never to appear.
        File.Delete(Outbox)
        File.Delete(Inbox)
        Setup.txtSMSPort.Text = Path.Combine(Servers, "modem")
        Setup.txtSMSOutgoing.Text = Outgoing
        Setup.txtSMSError.Text = Errors
        Setup.txtSMSIncoming.Text = Incoming
        ' A 1-second pause between messages, which the two-message test checks as a run of at
        ' least 1000 ms.
        Setup.txtSMSSecondsBetweenMessages.Text = "1"
    End Sub

    <Fact>
    Public Sub ManualSmsSendsEveryMessageFile()
        SetUpSlotOne()
        WriteFiles(Outgoing, "a.txt", "+447000001" & vbCrLf & "Hello" & vbCrLf & "there", "b.txt", "+447000002" & vbCrLf & "Second")
        Setup.chckSMSSendEnabled.Checked = True
        Dim clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        OpenMainWindow().btnManualSMS.PerformClick()

        ' A message file holds the number on its first line and the text below; each sent one is a
        ' line of number, tab and text with breaks written as \n, so Hello and there become
        ' Hello\nthere. Sorting removes send order from the check.
        Assert.Equal({"+447000001" & vbTab & "Hello\nthere", "+447000002" & vbTab & "Second"}, File.ReadAllLines(Outbox).OrderBy(Function(l) l))
        Assert.Equal("2", Form.txtSMSFilesExported.Text)
        Assert.Empty(Names(Outgoing))
        Assert.True(clock.ElapsedMilliseconds >= 1000)
    End Sub

    <Fact>
    Public Sub SmsTimerSendsForItsEnabledSlot()
        SetUpSlotOne()
        WriteFiles(Outgoing, "a.txt", "+447000001" & vbCrLf & "On time")
        Setup.chckSMSSendEnabled.Checked = True
        OpenMainWindow()
        Dim clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        ' Pumps the message loop for up to 10 s so smsTimer1 can fire, stopping as soon as the
        ' counter leaves 0.
        While Form.txtSMSFilesExported.Text = "0" AndAlso clock.ElapsedMilliseconds < 10000
            Application.DoEvents()
        End While

        Assert.Equal({"+447000001" & vbTab & "On time"}, File.ReadAllLines(Outbox))
        Assert.Equal(600000, Form.smsTimer1.Interval)
    End Sub

    <Fact>
    Public Sub ManualSmsReceivesEveryMessageAndDeletesItFromTheModem()
        SetUpSlotOne()
        File.WriteAllText(Inbox, "+447000003" & vbTab & "First in" & vbLf & "+447000004" & vbTab & "Two\nlines" & vbLf)
        Setup.chckSMSReceiveEnabled.Checked = True
        OpenMainWindow().btnManualSMS.PerformClick()

        Dim texts As String() = Directory.GetFiles(Incoming).Select(AddressOf File.ReadAllText).OrderBy(Function(t) t).ToArray()
        Assert.Equal({"+447000003" & vbCrLf & "First in" & vbCrLf, "+447000004" & vbCrLf & "Two" & vbCrLf & "lines" & vbCrLf}, texts)
        Assert.Equal("2", Form.txtSMSFilesImported.Text)
        ' Deleting empties each inbox line; an empty file also passes, as ReadAllLines then yields
        ' no lines.
        Assert.All(File.ReadAllLines(Inbox), Sub(line) Assert.Equal("", line))
    End Sub

    <Fact>
    Public Sub MessageWithoutNumberOrRefusedGoesToTheErrorFolder()
        SetUpSlotOne()
        ' a.txt has an empty number line and b.txt a number the modem refuses; both land in Errors
        ' and nothing reaches the outbox.
        WriteFiles(Outgoing, "a.txt", "" & vbCrLf & "No number", "b.txt", "not a number" & vbCrLf & "Refused")
        Setup.chckSMSSendEnabled.Checked = True
        OpenMainWindow().btnManualSMS.PerformClick()

        Assert.Equal({"a.txt", "b.txt"}, Names(Errors))
        Assert.Contains("ERROR", Form.txtLog.Text)
        Assert.Empty(Names(Outgoing))
        Assert.False(File.Exists(Outbox))
        Assert.Equal("0", Form.txtSMSFilesExported.Text)
    End Sub

    <Fact>
    Public Sub UnusableSecondsFieldStillReArmsTheTimer()
        SetUpSlotOne()
        WriteFiles(Outgoing, "a.txt", "+447000001" & vbCrLf & "Hello")
        Setup.chckSMSSendEnabled.Checked = True
        Setup.txtSMSSeconds.Text = "soon"
        OpenMainWindow().btnManualSMS.PerformClick()

        Assert.Equal("1", Form.txtSMSFilesExported.Text)
        Assert.Equal(600000, Form.smsTimer1.Interval)
    End Sub
End Class
