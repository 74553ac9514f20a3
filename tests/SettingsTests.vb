''' <summary>
''' Runs the application with one setting changed, closes its first form once idle, then reloads
''' settings to check both changed and untouched values persisted.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub ChangedSettingIsSavedWhenTheApplicationShutsDown()
        My.Settings.CalID = "test-calendar"
        ' Closing the first open form once the message loop goes idle ends the run without user
        ' input.
        Dim closeMainForm As EventHandler = Sub() My.Application.OpenForms(0).Close()
        AddHandler Application.Idle, closeMainForm
        My.Application.Run(New String() {})
        RemoveHandler Application.Idle, closeMainForm

        Dim reloaded As New My.MySettings()
        Assert.Equal("test-calendar", reloaded.CalID)
        ' TZ is never assigned here, so this expects its default value to have been written.
        Assert.Equal("America%2FToronto", reloaded.TZ)
    End Sub
End Class
