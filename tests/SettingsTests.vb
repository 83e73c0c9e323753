''' <summary>
''' Checks the Settings dialog: values saved by btnSave come back in a new instance, Button9 copies
''' POP3 account 1 into profile 10, Return hides it, and a saved check-immediately reaches Form1 at
''' the next start.
''' </summary>
Public Class SettingsTests
    Inherits ProgramTest

    <Fact>
    Public Sub SavedValuesAreInTheNextSettings()
        ' Using disposes the first dialog before the second is built, so the second can only show
        ' what btnSave stored.
        Using first As New Settings
            first.Show()
            first.txtSMSPort10.Text = "/tmp/modem10"
            first.chckFTPReceiveEnabled7.Checked = True
            first.btnSave.PerformClick()
        End Using
        Using again As New Settings
            Assert.Equal("/tmp/modem10", again.txtSMSPort10.Text)
            Assert.True(again.chckFTPReceiveEnabled7.Checked)
            Assert.False(again.chckFTPReceiveEnabled6.Checked)
            ' Never typed, so 57600 is the dialog's default.
            Assert.Equal("57600", again.txtSMSBaudRate10.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyFromPop3OneFillsTheLastProfile()
        Setup.Show()
        Setup.chckPop3Enabled.Checked = True
        Setup.txtpop3Server.Text = "pop.example.test"
        Setup.TabControl1.SelectedTab = Setup.tabPop3
        Setup.TabControl2.SelectedTab = Setup.TabPage10
        Setup.Button9.PerformClick()
        Assert.True(Setup.chckPop3Enabled10.Checked)
        Assert.Equal("pop.example.test", Setup.txtpop3Server10.Text)
        Assert.Equal("", Setup.txtpop3Server9.Text)
    End Sub

    <Fact>
    Public Sub ReturnClosesTheDialog()
        Setup.Show()
        Setup.btnReturn.PerformClick()
        Assert.False(Setup.Visible)
    End Sub

    <Fact>
    Public Sub SavedCheckImmediatelyRunsAccountOneAtTheNextStart()
        Setup.chckStartup.Checked = True
        Setup.chckPop3Enabled.Checked = True
        Setup.txtPop3Seconds.Text = "600"
        Setup.Show()
        Setup.btnSave.PerformClick()
        ' Dropping the default instance makes Form1 use a fresh Settings, so the startup check can
        ' only come from stored values.
        My.MyProject.Forms.Settings = Nothing
        OpenMainWindow()
        Assert.Contains("Checking for email POP3 (1).....", Form.txtLog.Text)
    End Sub
End Class
