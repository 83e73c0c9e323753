Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub sendthesms(ByVal thisport As String, ByVal thisbaudrate As String, ByVal thisdatabits As String, ByVal thisparity As String, ByVal thisstopbits As String, ByVal thisoutgoingdirectory As String, ByVal thiserrordirectory As String, ByVal thissecondsbetween As String)
        Throw New NotImplementedException("SMS send is not written yet")
    End Sub

    Private Sub receivethesms(ByVal thisport As String, ByVal thisbaudrate As String, ByVal thisdatabits As String, ByVal thisparity As String, ByVal thisstopbits As String, ByVal thisincomingdirectory As String)
        Throw New NotImplementedException("SMS receive is not written yet")
    End Sub

End Class
End Namespace
