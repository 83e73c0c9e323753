Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends each file at the top of the outgoing folder as one text message through the modem on
    ''' SMSPort1: first line the phone number, the rest the text. A sent file leaves the folder; a
    ''' refused one (ERROR, no answer in time, no number) is logged and moved into the error folder.
    ''' </summary>
    Private Sub sendthesms(ByVal thisport As String, ByVal thisbaudrate As String, ByVal thisdatabits As String, ByVal thisparity As String, ByVal thisstopbits As String, ByVal thisoutgoingdirectory As String, ByVal thiserrordirectory As String, ByVal thissecondsbetween As String)
        Try
            addtolog("Sending SMS (" & thisport & ").....")
            openmodem(thisport, thisbaudrate, thisdatabits, thisparity, thisstopbits)
            Dim first As Boolean = True
            For Each afile As System.IO.FileInfo In New System.IO.DirectoryInfo(thisoutgoingdirectory).GetFiles()
                ' Thread.Sleep: the kernel32 Sleep declared in Form1.vb is a Windows DLL.
                If Not first Then System.Threading.Thread.Sleep(CInt(thissecondsbetween) * 1000)
                first = False
                Try
                    Dim lines As String() = System.IO.File.ReadAllLines(afile.FullName)
                    If lines.Length = 0 OrElse lines(0).Trim = "" Then Throw New FormatException("The message names no phone number")
                    SMSPort1.Write("AT+CMGS=""" & lines(0).Trim & """" & vbCr)
                    modemanswer("> ")
                    SMSPort1.Write(String.Join(vbLf, lines, 1, lines.Length - 1) & Chr(26))
                    If Not modemanswer("OK" & vbCrLf).Contains("+CMGS") Then Throw New Exception("The modem did not send the message")
                    afile.Delete()
                    txtSMSFilesExported.Text = CInt(txtSMSFilesExported.Text) + 1
                    txtLastChecked.Text = Date.Now.ToString
                    addtolog("SMS : " & afile.FullName & " Sent to " & lines(0).Trim)
                Catch ex As Exception
                    addtolog(afile.Name & " : " & ex.Message)
                    movetofolder(afile, thiserrordirectory)
                End Try
            Next
        Catch ex As Exception
            addtolog(ex.Message)
        Finally
            SMSPort1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes each message the modem holds into a file of its own in the incoming folder (first
    ''' line the sender, then the text) and deletes it from the modem.
    ''' </summary>
    Private Sub receivethesms(ByVal thisport As String, ByVal thisbaudrate As String, ByVal thisdatabits As String, ByVal thisparity As String, ByVal thisstopbits As String, ByVal thisincomingdirectory As String)
        Try
            addtolog("Receiving SMS (" & thisport & ").....")
            openmodem(thisport, thisbaudrate, thisdatabits, thisparity, thisstopbits)
            SMSPort1.Write("AT+CMGL=""ALL""" & vbCr)
            ' Each message is a +CMGL: index,"status","sender",... line, then its text lines.
            Dim listing As String() = modemanswer(vbCrLf & "OK" & vbCrLf).Split(New String() {vbCrLf}, StringSplitOptions.None)
            For i As Integer = 0 To listing.Length - 1
                Dim header As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(listing(i), "^\+CMGL:\s*(\d+),""[^""]*"",""([^""]*)""")
                If header.Success Then
                    Dim text As New List(Of String)
                    While i + 1 < listing.Length AndAlso Not listing(i + 1).StartsWith("+CMGL:") AndAlso listing(i + 1) <> "OK"
                        i += 1
                        text.Add(listing(i))
                    End While
                    While text.Count > 0 AndAlso text(text.Count - 1) = ""
                        text.RemoveAt(text.Count - 1)
                    End While
                    Dim smsfile As String = System.IO.Path.Combine(thisincomingdirectory, Date.Now.ToString("yyyyMMdd-HHmmss-") & Guid.NewGuid().ToString("N").Substring(0, 8) & ".txt")
                    System.IO.File.WriteAllText(smsfile, header.Groups(2).Value & vbCrLf & String.Join(vbCrLf, text) & vbCrLf)
                    txtSMSFilesImported.Text = CInt(txtSMSFilesImported.Text) + 1
                    txtLastChecked.Text = Date.Now.ToString
                    addtolog("SMS : from " & header.Groups(2).Value & " saved as " & smsfile)
                    SMSPort1.Write("AT+CMGD=" & header.Groups(1).Value & vbCr)
                    modemanswer("OK" & vbCrLf)
                End If
            Next
        Catch ex As Exception
            addtolog(ex.Message)
        Finally
            SMSPort1.Close()
        End Try
    End Sub

    ' Opens SMSPort1 with the slot's settings (parity and stop bits as the numbers of their enums)
    ' and puts the modem into text mode.
    Private Sub openmodem(ByVal thisport As String, ByVal thisbaudrate As String, ByVal thisdatabits As String, ByVal thisparity As String, ByVal thisstopbits As String)
        SMSPort1.PortName = thisport
        SMSPort1.BaudRate = CInt(thisbaudrate)
        SMSPort1.DataBits = CInt(thisdatabits)
        SMSPort1.Parity = CType(CInt(thisparity), System.IO.Ports.Parity)
        SMSPort1.StopBits = CType(CInt(thisstopbits), System.IO.Ports.StopBits)
        SMSPort1.ReadTimeout = 10000
        SMSPort1.Open()
        SMSPort1.Write("AT+CMGF=1" & vbCr)
        modemanswer("OK" & vbCrLf)
    End Sub

    ' Reads the modem's answer up to the given ending; an ERROR line, or no answer in time
    ' (TimeoutException), ends the command.
    Private Function modemanswer(ByVal thisending As String) As String
        Dim answer As String = ""
        Do
            answer &= ChrW(SMSPort1.ReadChar())
            If answer.EndsWith(vbCrLf) AndAlso System.Text.RegularExpressions.Regex.IsMatch(answer, "(^|\n)(\+CM[SE] )?ERROR[^\n]*\r\n$") Then Throw New Exception("Modem: " & answer.Trim)
        Loop Until answer.EndsWith(thisending)
        Return answer
    End Function

End Class
End Namespace
