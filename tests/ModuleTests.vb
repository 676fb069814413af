''' <summary>
''' Checks the RFC folder path under both names and that the default settings object is one shared,
''' synchronized instance that saves.
''' </summary>
Public Class ModuleTests
    <Fact>
    Public Sub RfcFolderIsOnTheCurrentDrive()
        ' Keeps the current directory's first two characters, so C:\work expects C:\TrfRfc.
        Dim expected = IO.Directory.GetCurrentDirectory().Substring(0, 2) & "\TrfRfc"
        Assert.Equal(expected, Module1.mPathRfc)
        Assert.Equal(expected, Module1.mstrPathRfc)
    End Sub

    <Fact>
    Public Sub SettingsAreOneSynchronizedObjectThatSaves()
        Dim settings = ManWeb.My.MySettings.Default
        ' Assert.Same compares references, so a second read must return the same object.
        Assert.Same(settings, ManWeb.My.MySettings.Default)
        Assert.True(settings.IsSynchronized)
        settings.Save()
    End Sub
End Class
