Namespace _PrisaFen_Emailer
Partial Public Class Settings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the shared fbdIncoming without first setting SelectedPath from the box, so the dialog
    ''' starts at whatever folder that instance last held, which may belong to any of the ten
    ''' profiles.
    ''' </summary>
    Private Sub btnIncoming_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            ' On OK, only profile 1's POP3 incoming box is written. Any other dialog result leaves
            ' its text as it was.
            txtPop3Incoming.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks profile 1's SMTP outgoing folder through the shared fbdOutgoing. It skips the seeding
    ''' step, so the dialog opens wherever fbdOutgoing was last left.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Picks profile 1's error folder through fbdError with no seeding beforehand, so the starting
    ''' folder is the last path fbdError held.
    ''' </summary>
    Private Sub btnFBDError_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Fills profile 1's FTP outgoing box from the shared fbdFTPOutgoing. That dialog opens at
    ''' whichever path it held after its previous use.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' The same unseeded pattern, here for profile 1's FTP incoming box through fbdFTPIncoming.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    Private Sub tabftp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabftp.Click

    End Sub

    ''' <summary>
    ''' Every folder picker below runs the same three steps. It seeds the dialog with the box's
    ''' current text, shows it, and writes back only on OK. Each kind of folder has one dialog
    ''' instance that all ten profiles share. The seeding step keeps a profile's dialog from opening
    ''' at the folder last chosen for another profile.
    ''' </summary>
    Private Sub btnIncoming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming.Click
        ' An empty box leaves no folder preselected when the dialog opens.
        fbdIncoming.SelectedPath = txtPop3Incoming.Text
        ' Only DialogResult.OK writes the folder back. Cancel or closing the window leaves the box
        ' with its old text.
        ' After a cancel, SelectedPath still holds this box's text. That is harmless because the
        ' next button reseeds it before showing.
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            ' On OK the box takes the dialog's final folder. This replaces the seeded text even
            ' when the user confirms the same folder again.
            txtPop3Incoming.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 2's picker. The suffix 2 on the button and the box ties it to the second profile,
    ''' while profile 1's controls carry no suffix.
    ''' </summary>
    Private Sub btnIncoming2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming2.Click
        ' This is the same fbdIncoming instance that profile 1's button uses. Reseeding here
        ' replaces whatever path an earlier profile left in it.
        fbdIncoming.SelectedPath = txtPop3Incoming2.Text
        ' ShowDialog is modal, so the form cannot open another picker until this call returns.
        ' That is what lets one dialog instance serve ten boxes without two of them reading
        ' SelectedPath at once.
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            ' Only this box is written back, so the nine other incoming boxes stay as they were
            ' even though they share the dialog.
            txtPop3Incoming2.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Example: if profile 2 has just chosen C:\Mail\In2 and txtPop3Incoming3 holds C:\Mail\In3,
    ''' the seed below makes the dialog open at In3 rather than In2.
    ''' </summary>
    Private Sub btnIncoming3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming3.Click
        ' Whatever the box holds, including hand-typed text that is not a folder, is handed to
        ' SelectedPath as it stands. Nothing is trimmed or checked here.
        fbdIncoming.SelectedPath = txtPop3Incoming3.Text
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            txtPop3Incoming3.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 4. The seed must stay ahead of ShowDialog, or the dialog would open at the folder
    ''' the previous profile picked.
    ''' </summary>
    Private Sub btnIncoming4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming4.Click
        fbdIncoming.SelectedPath = txtPop3Incoming4.Text
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            txtPop3Incoming4.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Button4's copy also writes txtPop3Incoming5. Right after such a copy, this picker therefore
    ''' opens at profile 1's incoming folder.
    ''' </summary>
    Private Sub btnIncoming5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming5.Click
        fbdIncoming.SelectedPath = txtPop3Incoming5.Text
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            txtPop3Incoming5.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 6. After Button5 copies profile 1's folder into this box, a pick here changes
    ''' profile 6 alone and leaves profile 1's box untouched.
    ''' </summary>
    Private Sub btnIncoming6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming6.Click
        fbdIncoming.SelectedPath = txtPop3Incoming6.Text
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            txtPop3Incoming6.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 7. Button6's copy and this picker both write txtPop3Incoming7, and whichever runs
    ''' last decides the folder.
    ''' </summary>
    Private Sub btnIncoming7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming7.Click
        fbdIncoming.SelectedPath = txtPop3Incoming7.Text
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            txtPop3Incoming7.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 8. The seed comes from txtPop3Incoming8, which Button7 may have filled from profile
    ''' 1.
    ''' </summary>
    Private Sub btnIncoming8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming8.Click
        fbdIncoming.SelectedPath = txtPop3Incoming8.Text
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            txtPop3Incoming8.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 9. Button8 is the copy handler that can overwrite this box with profile 1's folder.
    ''' </summary>
    Private Sub btnIncoming9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming9.Click
        fbdIncoming.SelectedPath = txtPop3Incoming9.Text
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            txtPop3Incoming9.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' None of the copy handlers below write to txtPop3Incoming10, so apart from typing, this
    ''' picker is how profile 10's incoming folder gets set.
    ''' </summary>
    Private Sub btnIncoming10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIncoming10.Click
        fbdIncoming.SelectedPath = txtPop3Incoming10.Text
        If fbdIncoming.ShowDialog() = DialogResult.OK Then
            txtPop3Incoming10.Text = fbdIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Outgoing folders share fbdOutgoing across all ten profiles, in the same way the incoming
    ''' folders share fbdIncoming.
    ''' </summary>
    Private Sub btnFBDOutgoing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing.Click
        ' The SMTP outgoing boxes are not among the fields the POP3 copy handlers write. Each
        ' profile's outgoing folder is therefore set here or by hand, independently of profile 1.
        fbdOutgoing.SelectedPath = txtSMTPOutgoing.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Example: after profile 1 picks D:\Out1, a click here with txtSMTPOutgoing2 holding D:\Out2
    ''' reseeds fbdOutgoing to D:\Out2 before the dialog appears.
    ''' </summary>
    Private Sub btnFBDOutgoing2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing2.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing2.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            ' Writing back only to txtSMTPOutgoing2 keeps profile 1's outgoing folder unchanged,
            ' although both went through the same dialog instance.
            txtSMTPOutgoing2.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 3's outgoing folder. It uses the same seed, show and write-on-OK order as the other
    ''' pickers.
    ''' </summary>
    Private Sub btnFBDOutgoing3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing3.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing3.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing3.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 4. A cancel here leaves fbdOutgoing.SelectedPath equal to this box's text, which the
    ''' next outgoing button overwrites with its own seed.
    ''' </summary>
    Private Sub btnFBDOutgoing4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing4.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing4.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing4.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 5's outgoing folder is picked here.
    ''' </summary>
    Private Sub btnFBDOutgoing5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing5.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing5.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing5.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 6. No other handler here writes txtSMTPOutgoing6.
    ''' </summary>
    Private Sub btnFBDOutgoing6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing6.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing6.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing6.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 7's outgoing folder.
    ''' </summary>
    Private Sub btnFBDOutgoing7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing7.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing7.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing7.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 8's outgoing folder.
    ''' </summary>
    Private Sub btnFBDOutgoing8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing8.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing8.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing8.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 9's outgoing folder.
    ''' </summary>
    Private Sub btnFBDOutgoing9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing9.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing9.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing9.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 10. This is the last of the ten outgoing pickers that share fbdOutgoing.
    ''' </summary>
    Private Sub btnFBDOutgoing10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDOutgoing10.Click
        fbdOutgoing.SelectedPath = txtSMTPOutgoing10.Text
        If fbdOutgoing.ShowDialog() = DialogResult.OK Then
            txtSMTPOutgoing10.Text = fbdOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to btnFBDError, not the method name. The error-folder
    ''' dialog fbdError is shared by all ten profiles.
    ''' </summary>
    Private Sub btnFBDError_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError.Click
        ' Error folders, like outgoing folders, are left alone by the POP3 copy handlers. Profile
        ' 1's error folder changes here or by typing, and copying it to other profiles requires
        ' doing so by hand.
        fbdError.SelectedPath = txtSMTPError.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Example: with profile 1's error folder at E:\Err1 and txtSMTPError2 holding E:\Err2, the
    ''' dialog opens at E:\Err2 because the seed replaces the path fbdError kept.
    ''' </summary>
    Private Sub btnFBDError2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError2.Click
        fbdError.SelectedPath = txtSMTPError2.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError2.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 3's error folder.
    ''' </summary>
    Private Sub btnFBDError3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError3.Click
        fbdError.SelectedPath = txtSMTPError3.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError3.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 4's error folder.
    ''' </summary>
    Private Sub btnFBDError4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError4.Click
        fbdError.SelectedPath = txtSMTPError4.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError4.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 5's error folder.
    ''' </summary>
    Private Sub btnFBDError5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError5.Click
        fbdError.SelectedPath = txtSMTPError5.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError5.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 6's error folder.
    ''' </summary>
    Private Sub btnFBDError6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError6.Click
        fbdError.SelectedPath = txtSMTPError6.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError6.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 7's error folder.
    ''' </summary>
    Private Sub btnFBDError7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError7.Click
        fbdError.SelectedPath = txtSMTPError7.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError7.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 8's error folder.
    ''' </summary>
    Private Sub btnFBDError8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError8.Click
        fbdError.SelectedPath = txtSMTPError8.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError8.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 9's error folder.
    ''' </summary>
    Private Sub btnFBDError9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError9.Click
        fbdError.SelectedPath = txtSMTPError9.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError9.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 10's error folder, the last of the ten boxes that fbdError serves.
    ''' </summary>
    Private Sub btnFBDError10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFBDError10.Click
        fbdError.SelectedPath = txtSMTPError10.Text
        If fbdError.ShowDialog() = DialogResult.OK Then
            txtSMTPError10.Text = fbdError.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' FTP outgoing folders share fbdFTPOutgoing across all ten profiles, so each button reseeds it
    ''' from its own box.
    ''' </summary>
    Private Sub btnFTPOutgoing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing.Click
        ' The FTP folders also fall outside the POP3 copy, so each profile's FTP outgoing folder
        ' is kept and chosen on its own.
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 2. Reseeding from txtFTPOutgoing2 stops profile 1's last FTP outgoing pick from
    ''' showing up as the starting folder.
    ''' </summary>
    Private Sub btnFTPOutgoing2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing2.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing2.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing2.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 3's FTP outgoing folder.
    ''' </summary>
    Private Sub btnFTPOutgoing3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing3.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing3.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing3.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 4's FTP outgoing folder.
    ''' </summary>
    Private Sub btnFTPOutgoing4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing4.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing4.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing4.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 5's FTP outgoing folder.
    ''' </summary>
    Private Sub btnFTPOutgoing5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing5.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing5.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing5.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 6's FTP outgoing folder.
    ''' </summary>
    Private Sub btnFTPOutgoing6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing6.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing6.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing6.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 7's FTP outgoing folder.
    ''' </summary>
    Private Sub btnFTPOutgoing7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing7.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing7.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing7.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 8's FTP outgoing folder.
    ''' </summary>
    Private Sub btnFTPOutgoing8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing8.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing8.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing8.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 9's FTP outgoing folder.
    ''' </summary>
    Private Sub btnFTPOutgoing9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing9.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing9.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing9.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 10's FTP outgoing folder.
    ''' </summary>
    Private Sub btnFTPOutgoing10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPOutgoing10.Click
        fbdFTPOutgoing.SelectedPath = txtFTPOutgoing10.Text
        If fbdFTPOutgoing.ShowDialog() = DialogResult.OK Then
            txtFTPOutgoing10.Text = fbdFTPOutgoing.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' FTP incoming folders share fbdFTPIncoming across all ten profiles, so each button reseeds it
    ''' from its own box.
    ''' </summary>
    Private Sub btnFTPIncoming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming.Click
        ' FTP incoming folders are kept per profile in the same way. The copy handlers never write
        ' them, so each one changes only through its own picker or by typing.
        fbdFTPIncoming.SelectedPath = txtFTPIncoming.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 2. The seed comes from txtFTPIncoming2, so the dialog does not open at the folder
    ''' profile 1 picked last.
    ''' </summary>
    Private Sub btnFTPIncoming2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming2.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming2.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming2.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 3's FTP incoming folder.
    ''' </summary>
    Private Sub btnFTPIncoming3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming3.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming3.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming3.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 4's FTP incoming folder.
    ''' </summary>
    Private Sub btnFTPIncoming4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming4.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming4.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming4.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 5's FTP incoming folder.
    ''' </summary>
    Private Sub btnFTPIncoming5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming5.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming5.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming5.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 6's FTP incoming folder.
    ''' </summary>
    Private Sub btnFTPIncoming6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming6.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming6.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming6.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 7's FTP incoming folder.
    ''' </summary>
    Private Sub btnFTPIncoming7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming7.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming7.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming7.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 8's FTP incoming folder.
    ''' </summary>
    Private Sub btnFTPIncoming8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming8.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming8.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming8.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 9's FTP incoming folder.
    ''' </summary>
    Private Sub btnFTPIncoming9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming9.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming9.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming9.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Profile 10's FTP incoming folder, the last box that shares fbdFTPIncoming.
    ''' </summary>
    Private Sub btnFTPIncoming10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTPIncoming10.Click
        fbdFTPIncoming.SelectedPath = txtFTPIncoming10.Text
        If fbdFTPIncoming.ShowDialog() = DialogResult.OK Then
            txtFTPIncoming10.Text = fbdFTPIncoming.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Copies profile 1's POP3 settings into profile 2. Every listed field is overwritten, password
    ''' included, and nothing is merged, so a blank field in profile 1 blanks the same field in
    ''' profile 2. Profile 2's SMTP and FTP folders are not touched. The copy happens once, and
    ''' later edits to profile 1 are not carried over.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Assigning Checked raises CheckedChanged on the target when the value actually changes,
        ' and assigning Text raises TextChanged the same way. Any handlers on profile 2's controls
        ' therefore run during the copy.
        chckPop3Enabled2.Checked = chckPop3Enabled.Checked
        ' Username, password and server are copied one after another, so after the copy profile 2
        ' holds the same account details as profile 1.
        txtpop3UserName2.Text = txtpop3UserName.Text
        ' The password is copied in plain text from one box to the other.
        txtpop3Password2.Text = txtpop3Password.Text
        ' Because the enabled box was copied first, a CheckedChanged handler on chckPop3Enabled2
        ' would run while profile 2's username, server and later fields still held their old
        ' values.
        txtpop3Server2.Text = txtpop3Server.Text
        ' Port and polling seconds are copied as raw text with no number check. Whatever profile 1
        ' holds, even an empty or non-numeric value, lands in profile 2 unchanged.
        txtpop3Port2.Text = txtpop3Port.Text
        ' After the copy, both profiles point at the same incoming folder.
        txtPop3Incoming2.Text = txtPop3Incoming.Text
        ' The delete-message checkbox copies its state exactly, so profile 2 ends up with the same
        ' setting as profile 1 whether it was ticked or not.
        chckPop3DeleteMessage2.Checked = chckPop3DeleteMessage.Checked
        ' The forward box is set before the forward address. A CheckedChanged handler on
        ' chckPop3ForwardMessage2 would therefore still see profile 2's old address.
        chckPop3ForwardMessage2.Checked = chckPop3ForwardMessage.Checked
        ' The forward address is copied even when forwarding is off. It then takes effect if
        ' profile 2's forward box is ticked later.
        txtPop3ForwardEmail2.Text = txtPop3ForwardEmail.Text
        txtPop3Seconds2.Text = txtPop3Seconds.Text
        ' Nothing here rolls back the copy. If a change handler raised an error partway through,
        ' the fields already assigned would keep their new values.
        chckPop3Unread2.Checked = chckPop3Unread.Checked
        chckPop3SaveEmails2.Checked = chckPop3SaveEmails.Checked
    End Sub

    ''' <summary>
    ''' Button numbers run one behind the profile numbers: Button2 fills profile 3, Button3 fills
    ''' profile 4, and so on up to Button8, which fills profile 9. Apart from the target profile,
    ''' the steps match Button1's copy exactly.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The source is always profile 1, never profile 2. Even after profile 2 has been edited,
        ' Button2 gives profile 3 profile 1's current values.
        chckPop3Enabled3.Checked = chckPop3Enabled.Checked
        txtpop3UserName3.Text = txtpop3UserName.Text
        txtpop3Password3.Text = txtpop3Password.Text
        txtpop3Server3.Text = txtpop3Server.Text
        txtpop3Port3.Text = txtpop3Port.Text
        ' After this line profile 3's incoming box matches profile 1's, so btnIncoming3 seeds its
        ' picker with profile 1's folder until that box is changed.
        txtPop3Incoming3.Text = txtPop3Incoming.Text
        chckPop3DeleteMessage3.Checked = chckPop3DeleteMessage.Checked
        ' As in Button1's copy, the forward checkbox is set before the forward address below.
        chckPop3ForwardMessage3.Checked = chckPop3ForwardMessage.Checked
        txtPop3ForwardEmail3.Text = txtPop3ForwardEmail.Text
        txtPop3Seconds3.Text = txtPop3Seconds.Text
        chckPop3Unread3.Checked = chckPop3Unread.Checked
        chckPop3SaveEmails3.Checked = chckPop3SaveEmails.Checked
    End Sub

    ''' <summary>
    ''' Fills profile 4 from profile 1, overwriting every listed field as above.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Pressing Button3 again gives the same result, since each press simply overwrites profile
        ' 4 with whatever profile 1 holds at that moment.
        chckPop3Enabled4.Checked = chckPop3Enabled.Checked
        txtpop3UserName4.Text = txtpop3UserName.Text
        txtpop3Password4.Text = txtpop3Password.Text
        txtpop3Server4.Text = txtpop3Server.Text
        txtpop3Port4.Text = txtpop3Port.Text
        ' Profile 4's incoming folder now equals profile 1's. Profile 4's SMTP, error and FTP
        ' folders keep their old values.
        txtPop3Incoming4.Text = txtPop3Incoming.Text
        chckPop3DeleteMessage4.Checked = chckPop3DeleteMessage.Checked
        chckPop3ForwardMessage4.Checked = chckPop3ForwardMessage.Checked
        txtPop3ForwardEmail4.Text = txtPop3ForwardEmail.Text
        txtPop3Seconds4.Text = txtPop3Seconds.Text
        chckPop3Unread4.Checked = chckPop3Unread.Checked
        chckPop3SaveEmails4.Checked = chckPop3SaveEmails.Checked
    End Sub

    ''' <summary>
    ''' Fills profile 5 from profile 1, overwriting every listed field as above.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Example: with profile 1's server box holding S and its port box holding 110, Button4
        ' sets profile 5's server box to S and its port box to the text 110, and profile 5's
        ' earlier values are lost.
        chckPop3Enabled5.Checked = chckPop3Enabled.Checked
        txtpop3UserName5.Text = txtpop3UserName.Text
        txtpop3Password5.Text = txtpop3Password.Text
        txtpop3Server5.Text = txtpop3Server.Text
        txtpop3Port5.Text = txtpop3Port.Text
        ' After this assignment, btnIncoming5 seeds fbdIncoming from a path that is now identical
        ' to profile 1's.
        txtPop3Incoming5.Text = txtPop3Incoming.Text
        chckPop3DeleteMessage5.Checked = chckPop3DeleteMessage.Checked
        chckPop3ForwardMessage5.Checked = chckPop3ForwardMessage.Checked
        txtPop3ForwardEmail5.Text = txtPop3ForwardEmail.Text
        txtPop3Seconds5.Text = txtPop3Seconds.Text
        chckPop3Unread5.Checked = chckPop3Unread.Checked
        chckPop3SaveEmails5.Checked = chckPop3SaveEmails.Checked
    End Sub

    ''' <summary>
    ''' Fills profile 6 from profile 1, overwriting every listed field as above.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Profile 6 is filled in the same field order as the other copies, starting with the
        ' enabled checkbox and ending with the save-emails checkbox.
        chckPop3Enabled6.Checked = chckPop3Enabled.Checked
        txtpop3UserName6.Text = txtpop3UserName.Text
        txtpop3Password6.Text = txtpop3Password.Text
        txtpop3Server6.Text = txtpop3Server.Text
        txtpop3Port6.Text = txtpop3Port.Text
        ' Profiles 1 and 6 share an incoming folder from here on, until one of their pickers
        ' changes it.
        txtPop3Incoming6.Text = txtPop3Incoming.Text
        chckPop3DeleteMessage6.Checked = chckPop3DeleteMessage.Checked
        chckPop3ForwardMessage6.Checked = chckPop3ForwardMessage.Checked
        txtPop3ForwardEmail6.Text = txtPop3ForwardEmail.Text
        txtPop3Seconds6.Text = txtPop3Seconds.Text
        chckPop3Unread6.Checked = chckPop3Unread.Checked
        chckPop3SaveEmails6.Checked = chckPop3SaveEmails.Checked
    End Sub

    ''' <summary>
    ''' Fills profile 7 from profile 1, overwriting every listed field as above.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Profile 7 receives profile 1's values. Profile 7's SMTP, error and FTP folders are left
        ' as they were.
        chckPop3Enabled7.Checked = chckPop3Enabled.Checked
        txtpop3UserName7.Text = txtpop3UserName.Text
        txtpop3Password7.Text = txtpop3Password.Text
        txtpop3Server7.Text = txtpop3Server.Text
        txtpop3Port7.Text = txtpop3Port.Text
        txtPop3Incoming7.Text = txtPop3Incoming.Text
        chckPop3DeleteMessage7.Checked = chckPop3DeleteMessage.Checked
        chckPop3ForwardMessage7.Checked = chckPop3ForwardMessage.Checked
        ' The forward address is copied even when chckPop3ForwardMessage is unticked.
        txtPop3ForwardEmail7.Text = txtPop3ForwardEmail.Text
        txtPop3Seconds7.Text = txtPop3Seconds.Text
        chckPop3Unread7.Checked = chckPop3Unread.Checked
        chckPop3SaveEmails7.Checked = chckPop3SaveEmails.Checked
    End Sub


    ''' <summary>
    ''' Fills profile 8 from profile 1, overwriting every listed field as above.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Button7 overwrites profile 8 from profile 1. A blank field in profile 1 blanks the
        ' matching field in profile 8.
        chckPop3Enabled8.Checked = chckPop3Enabled.Checked
        txtpop3UserName8.Text = txtpop3UserName.Text
        txtpop3Password8.Text = txtpop3Password.Text
        txtpop3Server8.Text = txtpop3Server.Text
        txtpop3Port8.Text = txtpop3Port.Text
        ' Profile 8's incoming box now points at profile 1's folder.
        txtPop3Incoming8.Text = txtPop3Incoming.Text
        chckPop3DeleteMessage8.Checked = chckPop3DeleteMessage.Checked
        chckPop3ForwardMessage8.Checked = chckPop3ForwardMessage.Checked
        txtPop3ForwardEmail8.Text = txtPop3ForwardEmail.Text
        txtPop3Seconds8.Text = txtPop3Seconds.Text
        chckPop3Unread8.Checked = chckPop3Unread.Checked
        chckPop3SaveEmails8.Checked = chckPop3SaveEmails.Checked
    End Sub

    ''' <summary>
    ''' Fills profile 9 from profile 1, overwriting every listed field as above.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Button8 overwrites profile 9 from profile 1, using the same twelve assignments in the
        ' same order as the other copy handlers.
        chckPop3Enabled9.Checked = chckPop3Enabled.Checked
        txtpop3UserName9.Text = txtpop3UserName.Text
        txtpop3Password9.Text = txtpop3Password.Text
        txtpop3Server9.Text = txtpop3Server.Text
        txtpop3Port9.Text = txtpop3Port.Text
        ' After this line profile 9's incoming folder equals profile 1's, and btnIncoming9 seeds
        ' its picker from it.
        txtPop3Incoming9.Text = txtPop3Incoming.Text
        chckPop3DeleteMessage9.Checked = chckPop3DeleteMessage.Checked
        chckPop3ForwardMessage9.Checked = chckPop3ForwardMessage.Checked
        txtPop3ForwardEmail9.Text = txtPop3ForwardEmail.Text
        txtPop3Seconds9.Text = txtPop3Seconds.Text
        chckPop3Unread9.Checked = chckPop3Unread.Checked
        ' Save-emails is the last field copied, so any handler on chckPop3SaveEmails9 sees all of
        ' profile 9's other fields already updated.
        chckPop3SaveEmails9.Checked = chckPop3SaveEmails.Checked
    End Sub

End Class
End Namespace
