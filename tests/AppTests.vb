''' <summary>
''' Runs My.Application's protected framework steps through reflection, then checks that a changed
''' setting survives shutdown and a reload, and that the main form's grid shows My.Settings.
''' </summary>
Public Class AppTests

    ' Runs one of My.Application's own steps, as the application framework does.
    Private Shared Sub Raise(ByVal stepName As String)
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod(stepName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(My.Application, Nothing)
    End Sub

    <Fact>
    Public Sub ChangedSettingIsSavedAtShutdownAndComesBack()
        ' A new GUID differs from any earlier stored value, so the assertion cannot pass by
        ' chance.
        Dim fresh = Guid.NewGuid().ToString()
        My.MySettings.Default.Server = fresh
        Raise("OnShutdown")
        ' Reload rereads the stored values, so the check sees what shutdown kept.
        My.MySettings.Default.Reload()
        Assert.Equal(fresh, My.MySettings.Default.Server)
    End Sub

    <Fact>
    Public Sub MainFormShowsTheSettingsInItsGrid()
        Raise("OnCreateMainForm")
        Dim form = My.Application.ApplicationContext.MainForm
        form.Show()
        ' Single throws unless exactly one PropertyGrid is a direct child of the form.
        Assert.Same(My.Settings, form.Controls.OfType(Of PropertyGrid)().Single().SelectedObject)
        form.Close()
    End Sub
End Class
