<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What every test shares: the program's own Settings default instance, fresh for each test, and
' a user's hand on the purchase prompt's OK.
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "filesender-test-" & Guid.NewGuid().ToString("N"))
    Protected Form As Form1
    Private ReadOnly PromptWatcher As New Timer With {.Interval = 100}
    Protected PromptsPressed As Integer

    Protected Sub New()
        Directory.CreateDirectory(Work)
        ' Every test starts with nothing stored by an earlier one.
        If GetAllSettings(Settings.AppName, "Settings") IsNot Nothing Then DeleteSetting(Settings.AppName)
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

    ' A folder under this test's own work folder, made empty.
    Protected Function Folder(ByVal name As String) As String
        Dim p As String = Path.Combine(Work, name)
        Directory.CreateDirectory(p)
        Return p
    End Function

    Protected Function OpenMainWindow() As Form1
        Form = New Form1
        Form.Show()
        Return Form
    End Function

    Private Sub PressPurchaseOK(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As System.Windows.Forms.Form In Application.OpenForms
            If f IsNot Form AndAlso f IsNot Setup AndAlso FindText(f, "www.vendor.example") Then
                PromptsPressed += 1
                f.DialogResult = DialogResult.OK
                Exit For
            End If
        Next
    End Sub

    Private Shared Function FindText(ByVal c As Control, ByVal text As String) As Boolean
        If c.Text IsNot Nothing AndAlso c.Text.Contains(text) Then Return True
        For Each child As Control In c.Controls
            If FindText(child, text) Then Return True
        Next
        Return False
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        PromptWatcher.Dispose()
        If Form IsNot Nothing Then Form.Dispose()
        My.MyProject.Forms.Settings = Nothing
        Directory.Delete(Work, True)
    End Sub
End Class
