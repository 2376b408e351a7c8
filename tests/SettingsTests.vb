''' <summary>
''' Checks that My.Settings is the same synchronized object as MySettings.Default, and that Save
''' followed by Reload completes without throwing.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsIsTheSynchronizedInstanceAndSavesAndReloads()
        Dim settings = Global.My.Settings
        Assert.Same(Global.My.MySettings.Default, settings)
        Assert.True(settings.IsSynchronized)
        settings.Save()
        settings.Reload()
    End Sub
End Class
