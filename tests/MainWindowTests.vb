''' <summary>
''' Checks what a user meets on opening Form1: every counter at zero, the Clear Log and Quit
''' buttons, and that check-at-startup runs POP3 account 1 at once. Settings must be put on Setup
''' before OpenMainWindow, because the window acts on them while it opens.
''' </summary>
Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub OpensWithEveryCounterAtZero()
        OpenMainWindow()
        For Each name As String In {"txtFilesImported", "txtFilesExported", "txtFilesNotExported", "txtFTPFilesExported", "txtFTPFilesImported", "txtSMSFilesExported", "txtSMSFilesImported"}
            Assert.Equal("0", Form.Controls(name).Text)
        Next
    End Sub

    <Fact>
    Public Sub ClearLogEmptiesTheLog()
        OpenMainWindow()
        Form.txtLog.Text = "something logged" & vbCrLf
        Form.btnClearLog.PerformClick()
        Assert.Equal("", Form.txtLog.Text)
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        OpenMainWindow()
        Form.btnQuit.PerformClick()
        ' Either outcome passes, whether Quit disposes the window or only hides it.
        Assert.True(Form.IsDisposed OrElse Not Form.Visible)
    End Sub

    <Fact>
    Public Sub CheckImmediatelyOnLoadRunsEveryEnabledAccount()
        Setup.chckStartup.Checked = True
        Setup.chckPop3Enabled.Checked = True
        Setup.txtPop3Seconds.Text = "600"
        OpenMainWindow()
        Assert.Contains("Checking for email POP3 (1).....", Form.txtLog.Text)
    End Sub
End Class
