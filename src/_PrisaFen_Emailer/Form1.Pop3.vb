Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Downloads the account's messages over POP3 and saves each as a .eml file in the incoming
    ''' folder (or its folder for today's date), forwards it and deletes it from the server where
    ''' those boxes are ticked. The UIDLs downloaded are kept, so "unread only" skips them next time.
    ''' </summary>
    Private Sub checkthemail(ByVal thisusername As String, ByVal thispassword As String, ByVal thisserver As String, ByVal thisport As String, ByVal thisforward As Boolean, ByVal thisforwardemail As String, ByVal thisunread As Boolean, ByVal thisincomingdirectory As String, ByVal thissaveemails As Boolean, ByVal thissmtpusername As String, ByVal thissmtppassword As String, ByVal thissmtpserver As String, ByVal thissmtpport As String, ByVal thisdeletemessage As Boolean)
        ' Latin-1 keeps every byte of a message as it is.
        Dim bytes As System.Text.Encoding = System.Text.Encoding.GetEncoding(28591)
        Dim uidlsection As String = "UIDL " & thisserver & " " & thisusername
        Using client As New System.Net.Sockets.TcpClient(thisserver, CInt(thisport))
            client.ReceiveTimeout = 60000
            Dim reader As New System.IO.StreamReader(client.GetStream(), bytes)
            Dim writer As New System.IO.StreamWriter(client.GetStream(), bytes) With {.NewLine = vbCrLf, .AutoFlush = True}
            pop3command(writer, reader, Nothing)
            pop3command(writer, reader, "USER " & thisusername)
            pop3command(writer, reader, "PASS " & thispassword)
            pop3command(writer, reader, "UIDL")
            For Each listing As String In pop3lines(reader)
                Dim number As String = listing.Split(" "c)(0)
                Dim uidl As String = listing.Split(" "c)(1)
                If thisunread = True AndAlso GetSetting(Settings.AppName, uidlsection, uidl, "") <> "" Then Continue For
                Try
                    pop3command(writer, reader, "RETR " & number)
                    Dim folder As String = If(thissaveemails, System.IO.Path.Combine(thisincomingdirectory, Date.Today.ToString("yyyy-MM-dd")), thisincomingdirectory)
                    System.IO.Directory.CreateDirectory(folder)
                    Dim emlfile As String = System.IO.Path.Combine(folder, Date.Now.ToString("yyyyMMdd-HHmmss-") & Guid.NewGuid().ToString("N").Substring(0, 8) & ".eml")
                    System.IO.File.WriteAllText(emlfile, String.Join(vbCrLf, pop3lines(reader)) & vbCrLf, bytes)
                    SaveSetting(Settings.AppName, uidlsection, uidl, Date.Now.ToString)
                    txtFilesImported.Text = CInt(txtFilesImported.Text) + 1
                    txtLastChecked.Text = Date.Now.ToString
                    addtolog("Email saved : " & emlfile)
                    If thisforward = True Then
                        Using forward As New System.Net.Mail.MailMessage(thissmtpusername, thisforwardemail)
                            forward.Subject = "Fwd: " & System.Text.RegularExpressions.Regex.Match(System.IO.File.ReadAllText(emlfile, bytes), "^Subject:[ \t]*(.*?)\r?$", System.Text.RegularExpressions.RegexOptions.Multiline).Groups(1).Value
                            forward.Body = ""
                            forward.Attachments.Add(New System.Net.Mail.Attachment(emlfile, "message/rfc822"))
                            Dim smtp As New System.Net.Mail.SmtpClient(thissmtpserver, CInt(thissmtpport))
                            If thissmtpusername <> "" Then smtp.Credentials = New System.Net.NetworkCredential(thissmtpusername, thissmtppassword)
                            smtp.Send(forward)
                        End Using
                        addtolog("Email forwarded to " & thisforwardemail)
                    End If
                    If thisdeletemessage = True Then pop3command(writer, reader, "DELE " & number)
                Catch ex As Exception
                    addtolog(ex.Message)
                End Try
            Next
            pop3command(writer, reader, "QUIT")
        End Using
    End Sub

    ' Sends a command (Nothing only reads the greeting) and returns the server's +OK answer; any
    ' other answer ends the check with the server's words.
    Private Function pop3command(ByVal writer As System.IO.StreamWriter, ByVal reader As System.IO.StreamReader, ByVal command As String) As String
        If command IsNot Nothing Then writer.WriteLine(command)
        Dim answer As String = reader.ReadLine()
        If answer Is Nothing OrElse Not answer.StartsWith("+OK") Then Throw New Exception("POP3 server: " & answer)
        Return answer
    End Function

    ' Reads a multi-line answer up to its closing ".", taking out the dot that stuffs a line.
    Private Function pop3lines(ByVal reader As System.IO.StreamReader) As List(Of String)
        Dim lines As New List(Of String)
        Dim line As String = reader.ReadLine()
        While line IsNot Nothing AndAlso line <> "."
            lines.Add(If(line.StartsWith("."), line.Substring(1), line))
            line = reader.ReadLine()
        End While
        Return lines
    End Function

End Class
End Namespace
