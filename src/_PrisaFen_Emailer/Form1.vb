' Declares the designer-managed half of a Windows Forms window that holds the form's components.
' These are numbered timers grouped as POP3, SMTP, FTP and SMS, a serial port, buttons and count
' labels, plus two string fields. Other partial parts of the class can use these components by
' name. Disposal releases the designer container before the base form.
Namespace _PrisaFen_Emailer
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Globals"

    ''' <summary>
    ''' Win32 Sleep suspends the calling thread for the given milliseconds; when called from a Forms
    ''' timer tick that thread is the UI thread, so the window stops repainting and taking input
    ''' meanwhile.
    ''' </summary>
    Private Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Integer)
#End Region

    ''' <summary>
    ''' Initialized at declaration, so code reading these fields never sees Nothing before they are
    ''' first assigned.
    ''' </summary>
    Private Vendor_ID As String = ""
    Private Contract_Code As String = ""

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind Tick handlers; Forms timers raise Tick on the UI
    ''' thread, so these handlers never run concurrently with one another.
    ''' </summary>
    Friend WithEvents pop3Timer3 As System.Windows.Forms.Timer
    Friend WithEvents pop3Timer4 As System.Windows.Forms.Timer
    Friend WithEvents pop3Timer5 As System.Windows.Forms.Timer
    Friend WithEvents pop3Timer6 As System.Windows.Forms.Timer
    Friend WithEvents pop3Timer7 As System.Windows.Forms.Timer
    Friend WithEvents pop3Timer8 As System.Windows.Forms.Timer
    Friend WithEvents pop3Timer9 As System.Windows.Forms.Timer
    Friend WithEvents pop3Timer10 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer2 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer3 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer4 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer5 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer6 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer7 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer8 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer9 As System.Windows.Forms.Timer
    Friend WithEvents smtpTimer10 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer2 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer3 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer4 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer5 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer6 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer7 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer8 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer9 As System.Windows.Forms.Timer
    Friend WithEvents ftpTimer10 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Unlike the timers, SerialPort raises its DataReceived and error events on a secondary
    ''' thread, so handlers that update labels must marshal back to the UI thread.
    ''' </summary>
    Friend WithEvents SMSPort1 As System.IO.Ports.SerialPort
    Friend WithEvents smsTimer1 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer2 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer3 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer4 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer5 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer6 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer7 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer8 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer9 As System.Windows.Forms.Timer
    Friend WithEvents smsTimer10 As System.Windows.Forms.Timer
    Friend WithEvents btnManualSMS As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSMSFilesExported As System.Windows.Forms.Label
    Friend WithEvents txtFTPFilesExported As System.Windows.Forms.Label
    Friend WithEvents txtSMSFilesImported As System.Windows.Forms.Label
    Friend WithEvents txtFTPFilesImported As System.Windows.Forms.Label
    Friend WithEvents btnClearLog As System.Windows.Forms.Button

    ''' <summary>
    ''' InitializeComponent must run first so every WithEvents field is assigned before any handler
    ''' can fire.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base form releases its resources even if disposing the
        ' container throws.
        Try
            ' disposing is False when called from the finalizer, where other managed objects must
            ' not be touched, so the container is released only on explicit disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
