' A plain stand-in for a GSM modem on a serial port (a device, not to be had here). It answers the
' AT commands the program sends, on its standard input and output, which socat puts behind a
' pseudo-terminal: AT, AT+CMGF=1 (text mode only), AT+CMGS="number" (the text up to Ctrl-Z is
' appended to the outbox file), AT+CMGL="ALL" (lists the inbox file) and AT+CMGD=index (removes
' that message from the inbox file).
' Both files hold one message a line: the number, a tab, then the text with each line break
' written as \n. A removed message leaves an empty line, so the indexes of the others stay.
'   mono GsmModem.exe OUTBOX INBOX
Module GsmModem

    Private ReadOnly Output As Stream = Console.OpenStandardOutput()

    Sub Main(ByVal args As String())
        Dim input As Stream = Console.OpenStandardInput()
        Dim command As String = ""
        Do
            Dim c As Integer = input.ReadByte()
            If c < 0 Then Exit Do
            If c = 13 Then
                Answer(command.Trim(), args(0), args(1), input)
                command = ""
            ElseIf c <> 10 Then
                command &= ChrW(c)
            End If
        Loop
    End Sub

    Private Sub Answer(ByVal command As String, ByVal outbox As String, ByVal inbox As String, ByVal input As Stream)
        Dim upper As String = command.ToUpperInvariant()
        If upper = "" Then Return
        If upper = "AT" OrElse upper = "AT+CMGF=1" Then
            Send(vbCrLf & "OK" & vbCrLf)
        ElseIf upper.StartsWith("AT+CMGS=") AndAlso Text.RegularExpressions.Regex.IsMatch(command.Substring(8), "^""\+?[0-9]+""$") Then
            Send(vbCrLf & "> ")
            Dim message As String = ""
            Dim c As Integer = input.ReadByte()
            While c >= 0 AndAlso c <> 26
                message &= ChrW(c)
                c = input.ReadByte()
            End While
            File.AppendAllText(outbox, command.Substring(8).Trim(""""c) & vbTab & message.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Replace(vbLf, "\n") & vbLf)
            Send(vbCrLf & "+CMGS: " & File.ReadAllLines(outbox).Length & vbCrLf & vbCrLf & "OK" & vbCrLf)
        ElseIf upper = "AT+CMGL=""ALL""" Then
            Dim lines As String() = If(File.Exists(inbox), File.ReadAllLines(inbox), New String() {})
            For i As Integer = 0 To lines.Length - 1
                If lines(i).Contains(vbTab) Then
                    Dim parts As String() = lines(i).Split(New Char() {vbTab(0)}, 2)
                    Send("+CMGL: " & (i + 1) & ",""REC UNREAD"",""" & parts(0) & """,,""" & Date.Now.ToString("yy/MM/dd,HH:mm:ss") & """" & vbCrLf & parts(1).Replace("\n", vbCrLf) & vbCrLf)
                End If
            Next
            Send(vbCrLf & "OK" & vbCrLf)
        ElseIf upper.StartsWith("AT+CMGD=") AndAlso File.Exists(inbox) Then
            Dim lines As String() = File.ReadAllLines(inbox)
            Dim index As Integer = CInt(Val(command.Substring(8)))
            If index >= 1 AndAlso index <= lines.Length AndAlso lines(index - 1) <> "" Then
                lines(index - 1) = ""
                File.WriteAllLines(inbox, lines)
                Send(vbCrLf & "OK" & vbCrLf)
            Else
                Send(vbCrLf & "+CMS ERROR: 321" & vbCrLf)
            End If
        Else
            Send(vbCrLf & "ERROR" & vbCrLf)
        End If
    End Sub

    Private Sub Send(ByVal reply As String)
        Dim bytes As Byte() = Text.Encoding.GetEncoding(28591).GetBytes(reply)
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub

End Module
