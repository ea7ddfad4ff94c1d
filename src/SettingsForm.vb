''' <summary>
''' On load, puts the application settings into the property grid for editing.
''' </summary>
Public Class SettingsForm

    Private Sub SettingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = My.Settings
    End Sub
End Class
