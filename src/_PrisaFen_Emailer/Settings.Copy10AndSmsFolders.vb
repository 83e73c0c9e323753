' Backs the Settings form with two kinds of click handlers. Button9 copies the POP3 controls that
' carry no suffix into the matching controls suffixed 10, reading the first set and overwriting
' the second. Every other handler browses for one SMS folder (outgoing, error or incoming) for one
' set, either the unsuffixed set or sets 2 through 10. These handlers share just three
' FolderBrowserDialog fields across all sets. Each one seeds its dialog's SelectedPath from its
' own text box, shows the dialog, and writes the chosen path back to that same box only on OK, so
' no handler depends on what an earlier call left in a shared dialog.
Namespace _PrisaFen_Emailer
Partial Public Class Settings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies straight across with no parsing or checks, and the fields are copied whether or not
    ''' chckPop3Enabled is ticked; the source controls are only read, never changed.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Copying the enabled flag as well means set 10 ends up switched on or off to match the
        ' source rather than keeping its own state.
        chckPop3Enabled10.Checked = chckPop3Enabled.Checked
        txtpop3UserName10.Text = txtpop3UserName.Text
        txtpop3Password10.Text = txtpop3Password.Text
        txtpop3Server10.Text = txtpop3Server.Text
        ' The port moves as raw text, so a blank or non-numeric value in the source arrives in set
        ' 10 exactly as typed.
        txtpop3Port10.Text = txtpop3Port.Text
        txtPop3Incoming10.Text = txtPop3Incoming.Text
        chckPop3DeleteMessage10.Checked = chckPop3DeleteMessage.Checked
        ' The forward flag and the forward address on the next line travel together, so after this
        ' handler set 10 forwards under the same condition and to the same address as the source.
        chckPop3ForwardMessage10.Checked = chckPop3ForwardMessage.Checked
        txtPop3ForwardEmail10.Text = txtPop3ForwardEmail.Text
        ' Seconds is copied as a string, not a number: "30" arrives as "30", and "abc" would
        ' arrive unchanged too.
        txtPop3Seconds10.Text = txtPop3Seconds.Text
        chckPop3Unread10.Checked = chckPop3Unread.Checked
        chckPop3SaveEmails10.Checked = chckPop3SaveEmails.Checked
    End Sub

    Private Sub btnSMSOutgoing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing.Click
        ' Seeding SelectedPath before ShowDialog matters because ten handlers share this dialog
        ' object, and it keeps the last folder picked; without this line, browsing here could open
        ' at a folder chosen for another set.
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing.Text
        ' Any result other than DialogResult.OK, such as Cancel, matches no case and leaves the
        ' box unchanged. Only a confirmed pick ever touches the text.
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    ''' <summary>
    ''' Same seed, show and write-on-OK order as the outgoing handler, against the error-folder
    ''' dialog and box; the nine other error handlers below differ only in which text box they read
    ''' and write.
    ''' </summary>
    Private Sub btnSMSError_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError.Click
        fbdSMSError.SelectedPath = txtSMSError.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    ''' <summary>
    ''' The suffix 2 on the method name does not wire anything; the Handles clause ties it to
    ''' btnSMSOutgoing2, so renaming that button means updating this clause. It reuses the
    ''' unsuffixed set's dialog but reads and writes txtSMSOutgoing2.
    ''' </summary>
    Private Sub btnSMSOutgoing_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing2.Click
        ' Example: if txtSMSOutgoing2 holds C:\Sms\Out2 and the last outgoing pick for any set was
        ' C:\Sms\Out, the dialog still opens at C:\Sms\Out2, because this line overwrites whatever
        ' the previous shared use left.
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing2.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing2.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError2.Click
        fbdSMSError.SelectedPath = txtSMSError2.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError2.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming2.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming2.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming2.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    ''' <summary>
    ''' Sets 3 through 10 repeat the same three-handler block; another set would follow the same
    ''' shape, three handlers reusing the three shared dialogs with their own text boxes.
    ''' </summary>
    Private Sub btnSMSOutgoing_Click3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing3.Click
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing3.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing3.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError3.Click
        fbdSMSError.SelectedPath = txtSMSError3.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError3.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming3.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming3.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming3.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSOutgoing_Click4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing4.Click
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing4.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing4.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError4.Click
        fbdSMSError.SelectedPath = txtSMSError4.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError4.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming4.Click
        ' Only the target box changes from set to set, and nothing but this line and the
        ' write-back below ties a button to its box, so pointing either at a different numbered
        ' box would seed or overwrite another set's folder.
        fbdSMSIncoming.SelectedPath = txtSMSIncoming4.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming4.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSOutgoing_Click5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing5.Click
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing5.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing5.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError5.Click
        fbdSMSError.SelectedPath = txtSMSError5.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError5.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming5.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming5.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming5.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSOutgoing_Click6(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing6.Click
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing6.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing6.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click6(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError6.Click
        fbdSMSError.SelectedPath = txtSMSError6.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError6.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click6(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming6.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming6.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming6.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSOutgoing_Click7(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing7.Click
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing7.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing7.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click7(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError7.Click
        fbdSMSError.SelectedPath = txtSMSError7.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError7.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click7(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming7.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming7.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming7.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSOutgoing_Click8(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing8.Click
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing8.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing8.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click8(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError8.Click
        fbdSMSError.SelectedPath = txtSMSError8.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError8.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click8(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming8.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming8.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming8.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSOutgoing_Click9(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing9.Click
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing9.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing9.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click9(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError9.Click
        fbdSMSError.SelectedPath = txtSMSError9.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError9.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click9(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming9.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming9.Text
        Select Case fbdSMSIncoming.ShowDialog()
            Case DialogResult.OK : txtSMSIncoming9.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

    ''' <summary>
    ''' Set 10 is also the target of Button9's POP3 copy, but that copy touches none of the SMS
    ''' folder boxes, so these three handlers are the only code here that changes set 10's folders.
    ''' </summary>
    Private Sub btnSMSOutgoing_Click10(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSOutgoing10.Click
        fbdSMSOutgoing.SelectedPath = txtSMSOutgoing10.Text
        Select Case fbdSMSOutgoing.ShowDialog()
            Case DialogResult.OK : txtSMSOutgoing10.Text = fbdSMSOutgoing.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSError_Click10(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSError10.Click
        fbdSMSError.SelectedPath = txtSMSError10.Text
        Select Case fbdSMSError.ShowDialog()
            Case DialogResult.OK : txtSMSError10.Text = fbdSMSError.SelectedPath
        End Select
    End Sub

    Private Sub btnSMSIncoming_Click10(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSIncoming10.Click
        fbdSMSIncoming.SelectedPath = txtSMSIncoming10.Text
        Select Case fbdSMSIncoming.ShowDialog()
            ' A confirmed pick replaces the box text outright; nothing here compares it with set
            ' 10's outgoing or error folder, so the same path can be chosen for more than one
            ' role.
            Case DialogResult.OK : txtSMSIncoming10.Text = fbdSMSIncoming.SelectedPath
        End Select
    End Sub

End Class
End Namespace
