''' <summary>
''' Checks that My.MySettings.Default returns the same synchronized instance on each read, and that
''' Save then Reload complete without throwing.
''' </summary>
Public Class MySettingsTests
    <Xunit.Fact>
    Public Sub DefaultIsOneSynchronizedInstanceThatSavesAndReloads()
        Dim settings = My.MySettings.Default
        ' Assert.Same compares references, so two distinct but equal settings objects would fail.
        Xunit.Assert.Same(settings, My.MySettings.Default)
        Xunit.Assert.True(settings.IsSynchronized)
        settings.Save()
        settings.Reload()
    End Sub
End Class
