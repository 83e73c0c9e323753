' Stand-in for the outside Utilities.FTP client library, which is not in the repository and that
' no registry serves: only the members Form1 calls.
Namespace Utilities.FTP

    Public Class FTPclient
        Public Sub New(ByVal hostname As String, ByVal username As String, ByVal password As String)
            Throw New NotImplementedException("FTP send and receive is not written yet")
        End Sub

        Public Function ListDirectory(ByVal directory As String) As List(Of String)
            Throw New NotImplementedException("FTP send and receive is not written yet")
        End Function

        Public Function ListDirectoryDetail(ByVal directory As String) As FTPdirectory
            Throw New NotImplementedException("FTP send and receive is not written yet")
        End Function

        Public Function Download(ByVal sourceFilename As String, ByVal localFilename As String, ByVal permitOverwrite As Boolean) As Boolean
            Throw New NotImplementedException("FTP send and receive is not written yet")
        End Function

        Public Function Upload(ByVal localFilename As String, ByVal targetFilename As String) As Boolean
            Throw New NotImplementedException("FTP send and receive is not written yet")
        End Function

        Public Function FtpDelete(ByVal filename As String) As Boolean
            Throw New NotImplementedException("FTP send and receive is not written yet")
        End Function
    End Class

    Public Class FTPdirectory
        Inherits List(Of FTPfileInfo)

        Public Function GetFiles(ByVal extension As String) As FTPdirectory
            Throw New NotImplementedException("FTP send and receive is not written yet")
        End Function
    End Class

    Public Class FTPfileInfo
        Public ReadOnly Property Filename As String
            Get
                Throw New NotImplementedException("FTP send and receive is not written yet")
            End Get
        End Property

        Public ReadOnly Property FullName As String
            Get
                Throw New NotImplementedException("FTP send and receive is not written yet")
            End Get
        End Property
    End Class

End Namespace
