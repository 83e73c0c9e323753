Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends each file at the top of the outgoing folder as one message. A file is in Internet
    ''' message format: header lines (To:, Cc:, Bcc:, From:, Subject:), a blank line, then the body.
    ''' A file that is not sent is logged, moved into the error folder and counted as not sent, and
    ''' the next file is tried.
    ''' </summary>
    Private Sub sendthemail(ByVal thisoutgoingdirectory As String, ByVal thiserrordirectory As String, ByVal thisusername As String, ByVal thispassword As String, ByVal thisserver As String, ByVal thisport As String, ByVal thisdeletefile As Boolean, ByVal thissaveemails As Boolean, ByVal thisaccount As String)
        addtolog("Sending email SMTP (" & thisaccount & ").....")
        For Each afile As System.IO.FileInfo In New System.IO.DirectoryInfo(thisoutgoingdirectory).GetFiles()
            Try
                Using message As System.Net.Mail.MailMessage = readmessage(afile.FullName, thisusername)
                    Dim client As New System.Net.Mail.SmtpClient(thisserver, CInt(thisport))
                    If thisusername <> "" Then client.Credentials = New System.Net.NetworkCredential(thisusername, thispassword)
                    client.Send(message)
                End Using
                txtFilesExported.Text = CInt(txtFilesExported.Text) + 1
                txtLastChecked.Text = Date.Now.ToString
                addtolog("File : " & afile.FullName & " Sent")
                If thissaveemails = True Then
                    Dim datefolder As String = System.IO.Path.Combine(thisoutgoingdirectory, Date.Today.ToString("yyyy-MM-dd"))
                    System.IO.Directory.CreateDirectory(datefolder)
                    afile.CopyTo(System.IO.Path.Combine(datefolder, afile.Name), True)
                End If
                If thisdeletefile = True Then afile.Delete()
            Catch ex As Exception
                addtolog(afile.Name & " : " & ex.Message)
                Try
                    movetofolder(afile, thiserrordirectory)
                Catch moveex As Exception
                    addtolog(moveex.Message)
                End Try
                txtFilesNotExported.Text = CInt(txtFilesNotExported.Text) + 1
            End Try
        Next
    End Sub

    ' Reads a message file: its header lines up to the first blank line, then the body. From is
    ' the username when the file names none.
    Private Function readmessage(ByVal thisfile As String, ByVal thisusername As String) As System.Net.Mail.MailMessage
        Dim message As New System.Net.Mail.MailMessage
        Dim lines As String() = System.IO.File.ReadAllLines(thisfile)
        Dim i As Integer = 0
        While i < lines.Length AndAlso lines(i).Trim <> ""
            Dim colon As Integer = lines(i).IndexOf(":")
            Dim value As String = If(colon > 0, lines(i).Substring(colon + 1).Trim, "")
            Select Case If(colon > 0, lines(i).Substring(0, colon).Trim.ToLower, "")
                Case "to" : message.To.Add(value)
                Case "cc" : message.CC.Add(value)
                Case "bcc" : message.Bcc.Add(value)
                Case "from" : message.From = New System.Net.Mail.MailAddress(value)
                Case "subject" : message.Subject = value
            End Select
            i += 1
        End While
        message.Body = String.Join(vbCrLf, lines, Math.Min(i + 1, lines.Length), Math.Max(lines.Length - i - 1, 0))
        If message.From Is Nothing Then message.From = New System.Net.Mail.MailAddress(thisusername)
        If message.To.Count + message.CC.Count + message.Bcc.Count = 0 Then Throw New FormatException("The message names no recipient")
        Return message
    End Function

    ' Moves the file into the folder, in place of one of the same name.
    Private Sub movetofolder(ByVal thisfile As System.IO.FileInfo, ByVal thisfolder As String)
        Dim target As String = System.IO.Path.Combine(thisfolder, thisfile.Name)
        If System.IO.File.Exists(target) Then System.IO.File.Delete(target)
        thisfile.MoveTo(target)
    End Sub

    ' Adds a line to the log and keeps it in view while the UI thread is busy.
    Private Sub addtolog(ByVal thistext As String)
        txtLog.Text = txtLog.Text & thistext & vbCrLf
        txtLog.Refresh()
        txtLog.SelectionStart = txtLog.Text.Length
        txtLog.ScrollToCaret()
    End Sub

End Class
End Namespace
