''' <summary>
''' Checks that a save followed by a reload keeps the default password and a changed flag.
''' </summary>
Public Class SettingsTests
    Inherits Ablauf

    <Fact>
    Public Sub SaveThenReloadKeepsThePassword()
        Settings.dm = True
        Settings.Save()
        Settings.Reload()
        Assert.Equal("netdino", Settings.ndpassword)
        Assert.True(Settings.dm)
    End Sub

End Class
