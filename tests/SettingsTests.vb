''' <summary>
''' Checks that a fresh settings store returns empty or zero defaults, and that a saved path is read
''' back by a new settings instance.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub FreshStoreGivesDefaultsAndSavedValueComesBack()
        Assert.Equal("00:00:00", My.Settings.PlayTime)
        Assert.Equal("", My.Settings.FsPath)
        Assert.Equal("", My.Settings.FSEXE)
        Assert.Equal("", My.Settings.modpath)
        My.Settings.FsPath = "/games/farm"
        My.Settings.Save()
        Assert.Equal("/games/farm", New My.MySettings().FsPath)
    End Sub
End Class
