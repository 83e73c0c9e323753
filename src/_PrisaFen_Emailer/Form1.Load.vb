' Initializes the form on load by setting each export and import counter box, for regular, FTP and
' SMS files, to zero, then hands off to startpage.
Imports System.Net.Sockets
Imports System.Data.OleDb
Imports System
Imports System.Timers
Imports System.IO.Ports
Imports System.Threading
Namespace _PrisaFen_Emailer
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtFilesExported.Text = "0"
        txtFilesNotExported.Text = "0"
        txtFilesImported.Text = "0"
        txtFTPFilesExported.Text = "0"
        txtFTPFilesImported.Text = "0"
        txtSMSFilesExported.Text = "0"
        txtSMSFilesImported.Text = "0"
        ' Called last, so every counter box already reads zero when startpage runs.
        startpage()
    End Sub

End Class
End Namespace
