<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What every test shares: the program's own Settings default instance, fresh for each test, and
' a user's hand on the purchase prompt's OK.
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "filesender-test-" & Guid.NewGuid().ToString("N"))
    Protected Form As Form1
    ' Where tests/servers keeps the test servers' data.
    Protected Shared ReadOnly Servers As String = Environment.GetEnvironmentVariable("FILESENDER_SERVERS")
    Private ReadOnly PromptWatcher As New Timer With {.Interval = 100}
    Protected PromptsPressed As Integer

    Protected Sub New()
        Directory.CreateDirectory(Work)
        ' Every test starts with nothing stored by an earlier one.
        Try
            DeleteSetting(Settings.AppName)
        Catch ex As ArgumentException
            ' nothing stored yet
        End Try
        My.MyProject.Forms.Settings = Nothing
        AddHandler PromptWatcher.Tick, AddressOf PressPurchaseOK
        PromptWatcher.Start()
    End Sub

    ' The Settings dialog as Form1 reads it (My.Forms keeps one per thread).
    Protected ReadOnly Property Setup As Settings
        Get
            Return My.MyProject.Forms.Settings
        End Get
    End Property

    ' A folder (under this test's own work folder unless rooted), made empty; a server's folder
    ' itself stays, as the server may use it as another user.
    Protected Function Folder(ByVal name As String) As String
        Dim p As String = Path.Combine(Work, name)
        Directory.CreateDirectory(p)
        For Each f As String In Directory.GetFiles(p)
            File.Delete(f)
        Next
        For Each d As String In Directory.GetDirectories(p)
            Directory.Delete(d, True)
        Next
        Return p
    End Function

    ' Writes the files, by name and text, into the folder.
    Protected Shared Sub WriteFiles(ByVal folder As String, ParamArray nameAndText() As String)
        For i As Integer = 0 To nameAndText.Length - 1 Step 2
            File.WriteAllText(Path.Combine(folder, nameAndText(i)), nameAndText(i + 1))
        Next
    End Sub

    ' The names of the files in the folder, sorted.
    Protected Shared Function Names(ByVal folder As String) As String()
        Dim result As String() = Array.ConvertAll(Directory.GetFiles(folder), AddressOf Path.GetFileName)
        Array.Sort(result)
        Return result
    End Function

    Protected Function OpenMainWindow() As Form1
        Form = New Form1
        Form.Show()
        Return Form
    End Function

    ' The purchase prompt is the one window the program opens besides its own two: press its OK.
    Private Sub PressPurchaseOK(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As System.Windows.Forms.Form In Application.OpenForms
            If f IsNot Form AndAlso Not TypeOf f Is Settings AndAlso f.Visible Then
                For Each b As Control In f.Controls
                    If b.Text = "OK" Then
                        PromptsPressed += 1
                        CType(b, Button).PerformClick()
                        Exit Sub
                    End If
                Next
            End If
        Next
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        PromptWatcher.Dispose()
        If Form IsNot Nothing Then Form.Dispose()
        My.MyProject.Forms.Settings = Nothing
        Directory.Delete(Work, True)
    End Sub
End Class
