Imports Xunit

Public Class SettingsTests

    <Fact>
    Public Sub SettingsIsOneSynchronizedInstanceThatSaves()
        ' My.Settings must be the very object held by MySettings.Default and return that same
        ' object on every access.
        Assert.Same(My.MySettings.Default, My.Settings)
        Assert.Same(My.Settings, My.Settings)
        Assert.True(My.Settings.IsSynchronized)
        My.Settings.Save()
    End Sub

End Class
