Public Class SettingsTests

    <Fact>
    Public Sub UserSettingsSavedAtShutdownComeBack()
        Dim value As String = "user-" & Guid.NewGuid().ToString()
        Free_Password_Safe_v2._4.My.Settings.strUsername = value
        ' The shutdown that My.Application raises at exit runs the settings' auto-save handler.
        GetType(WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Free_Password_Safe_v2._4.My.Application, Nothing)
        Assert.Equal(value, New Free_Password_Safe_v2._4.My.MySettings().strUsername)
    End Sub

End Class
