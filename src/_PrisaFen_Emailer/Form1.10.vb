Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub checkthemail(ByVal thisusername As String, ByVal thispassword As String, ByVal thisserver As String, ByVal thisport As String, ByVal thisforward As Boolean, ByVal thisforwardemail As String, ByVal thisunread As Boolean, ByVal thisincomingdirectory As String, ByVal thissaveemails As Boolean, ByVal thissmtpusername As String, ByVal thissmtppassword As String, ByVal thissmtpserver As String, ByVal thissmtpport As String, ByVal thisdeletemessage As Boolean)
        Throw New NotImplementedException("Email receive (POP3) is not written yet")
    End Sub

End Class
End Namespace
