Namespace _PrisaFen_Emailer
Partial Public Class Settings
    Inherits System.Windows.Forms.Form

    ' Every text box and check box of the dialog is kept under this name (SaveSetting), by the
    ' control's name.
    Friend Const AppName As String = "PrisaFen File Sender"

    Public Sub New()
        InitializeComponent()
        ' The stored values are back before anything reads them; a value never stored keeps the
        ' designer's default.
        keepvalues(Me, False)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        keepvalues(Me, True)
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Close()
    End Sub

    ' Stores (save) or restores every text box and check box below parent, on all tabs.
    Private Sub keepvalues(ByVal parent As Control, ByVal save As Boolean)
        For Each c As Control In parent.Controls
            If TypeOf c Is CheckBox Then
                Dim box As CheckBox = CType(c, CheckBox)
                If save Then SaveSetting(AppName, "Settings", c.Name, box.Checked.ToString) Else box.Checked = CBool(GetSetting(AppName, "Settings", c.Name, box.Checked.ToString))
            ElseIf TypeOf c Is TextBox Then
                If save Then SaveSetting(AppName, "Settings", c.Name, c.Text) Else c.Text = GetSetting(AppName, "Settings", c.Name, c.Text)
            End If
            keepvalues(c, save)
        Next
    End Sub

End Class
End Namespace
