' Replacement for the outside Utilities.FTP client library, which is not in the repository and
' that no registry serves. It holds only the members Form1 calls and does the real transfers with
' the framework's FtpWebRequest (binary mode, passive). A server name may carry a port, as in
' 127.0.0.1:2121.
Namespace Utilities.FTP

    Public Class FTPclient
        Private ReadOnly _hostname As String
        Private ReadOnly _credentials As System.Net.NetworkCredential

        Public Sub New(ByVal hostname As String, ByVal username As String, ByVal password As String)
            _hostname = If(hostname.StartsWith("ftp://", StringComparison.OrdinalIgnoreCase), hostname, "ftp://" & hostname).TrimEnd("/"c)
            _credentials = New System.Net.NetworkCredential(username, password)
        End Sub

        ' File and folder names in the directory (NLST).
        Public Function ListDirectory(ByVal directory As String) As List(Of String)
            Return New List(Of String)(GetText(directory, System.Net.WebRequestMethods.Ftp.ListDirectory).Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries))
        End Function

        ' The directory's entries with their kind (LIST, in the Unix form FTP servers send).
        Public Function ListDirectoryDetail(ByVal directory As String) As FTPdirectory
            Dim folder As String = If(directory.EndsWith("/"), directory, directory & "/")
            Dim result As New FTPdirectory
            For Each line As String In GetText(directory, System.Net.WebRequestMethods.Ftp.ListDirectoryDetails).Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                Dim m As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(line, "^([-dl])\S*\s+\S+\s+\S+\s+\S+\s+\d+\s+\S+\s+\S+\s+\S+\s(.+)$")
                If m.Success Then result.Add(New FTPfileInfo(m.Groups(2).Value, folder, m.Groups(1).Value = "d"))
            Next
            Return result
        End Function

        Public Function Download(ByVal sourceFilename As String, ByVal localFilename As String, ByVal permitOverwrite As Boolean) As Boolean
            If Not permitOverwrite AndAlso System.IO.File.Exists(localFilename) Then Throw New ApplicationException("File " & localFilename & " already exists")
            Using response As System.Net.WebResponse = Request(sourceFilename, System.Net.WebRequestMethods.Ftp.DownloadFile).GetResponse(),
                  source As System.IO.Stream = response.GetResponseStream(),
                  target As New System.IO.FileStream(localFilename, System.IO.FileMode.Create)
                source.CopyTo(target)
            End Using
            Return True
        End Function

        Public Function Upload(ByVal localFilename As String, ByVal targetFilename As String) As Boolean
            Dim ftp As System.Net.FtpWebRequest = Request(targetFilename, System.Net.WebRequestMethods.Ftp.UploadFile)
            Using source As New System.IO.FileStream(localFilename, System.IO.FileMode.Open, System.IO.FileAccess.Read), target As System.IO.Stream = ftp.GetRequestStream()
                source.CopyTo(target)
            End Using
            ftp.GetResponse().Close()
            Return True
        End Function

        Public Function FtpDelete(ByVal filename As String) As Boolean
            Request(filename, System.Net.WebRequestMethods.Ftp.DeleteFile).GetResponse().Close()
            Return True
        End Function

        Private Function Request(ByVal path As String, ByVal method As String) As System.Net.FtpWebRequest
            Dim ftp As System.Net.FtpWebRequest = CType(System.Net.WebRequest.Create(_hostname & "/" & path.Replace("\", "/").TrimStart("/"c)), System.Net.FtpWebRequest)
            ftp.Method = method
            ftp.Credentials = _credentials
            ftp.UseBinary = True
            ftp.UsePassive = True
            ftp.KeepAlive = False
            Return ftp
        End Function

        Private Function GetText(ByVal directory As String, ByVal method As String) As String
            Using response As System.Net.WebResponse = Request(directory, method).GetResponse(), reader As New System.IO.StreamReader(response.GetResponseStream())
                Return reader.ReadToEnd()
            End Using
        End Function
    End Class

    Public Class FTPdirectory
        Inherits List(Of FTPfileInfo)

        ' Only the files (no folders), with the given extension ("" for every file).
        Public Function GetFiles(ByVal extension As String) As FTPdirectory
            Dim result As New FTPdirectory
            For Each entry As FTPfileInfo In Me
                If Not entry.IsDirectory AndAlso (extension = "" OrElse entry.Filename.EndsWith("." & extension.TrimStart("."c), StringComparison.OrdinalIgnoreCase)) Then result.Add(entry)
            Next
            Return result
        End Function
    End Class

    Public Class FTPfileInfo
        Public ReadOnly Filename As String
        Public ReadOnly FullName As String
        Friend ReadOnly IsDirectory As Boolean

        Friend Sub New(ByVal name As String, ByVal folder As String, ByVal directory As Boolean)
            Filename = name
            FullName = folder & name
            IsDirectory = directory
        End Sub
    End Class

End Namespace
