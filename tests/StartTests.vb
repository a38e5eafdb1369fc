''' <summary>
''' Runs the application with no arguments, closes the first open form whenever the message loop
''' goes idle, then asserts the settings-saving event fired before Run returned.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SettingsAreSavedWhenTheMainFormCloses()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        AddHandler Application.Idle, Sub() If Application.OpenForms.Count > 0 Then Application.OpenForms(0).Close()
        My.Application.Run(New String() {})
        Assert.True(saved)
    End Sub
End Class
