Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub sendthemail(ByVal thisoutgoingdirectory As String, ByVal thiserrordirectory As String, ByVal thisusername As String, ByVal thispassword As String, ByVal thisserver As String, ByVal thisport As String, ByVal thisdeletefile As Boolean, ByVal thissaveemails As Boolean, ByVal thisaccount As String)
        Throw New NotImplementedException("Email send (SMTP) is not written yet")
    End Sub

End Class
End Namespace
