Imports Xunit

Public Class SettingsTests
    ' Only this test reads My.Settings, first inside the running program, so that the
    ' framework's save at shutdown is tied to that program.
    <Fact>
    Public Sub SettingsReadTheirDefaultsAndTheProgramSavesAChangeWhenItShutsDown()
        RemoveSavedSettings()
        Try
            TheProgram.Run(
                Sub(form)
                    Dim settings = Global._500_Rummy.My.Settings
                    Assert.Equal(250, settings.Speed)
                    Assert.Equal("Alex", settings.Player)
                    Assert.Equal("Robin", settings.Robot)
                    Assert.False(settings.Registered)
                    Assert.Equal(0, settings.NumRun)
                    Assert.Equal(0L, settings.NGWN)
                    Assert.Equal(0L, settings.NGWS)
                    Assert.Equal(0, settings.NumTimesPlayed)
                    settings.Speed = 100
                End Sub)
            Global._500_Rummy.My.Settings.Reload()
            Assert.Equal(100, Global._500_Rummy.My.Settings.Speed)
            Assert.Equal("Robin", Global._500_Rummy.My.Settings.Robot)
        Finally
            RemoveSavedSettings()
        End Try
    End Sub

    ' Mono keeps the test run's user.config in a folder named for the test assembly, one below a company folder.
    Private Shared Sub RemoveSavedSettings()
        Dim local = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        If Not IO.Directory.Exists(local) Then Return
        For Each company In IO.Directory.GetDirectories(local)
            For Each saved In IO.Directory.GetDirectories(company, "500Rummy.Tests_*")
                IO.Directory.Delete(saved, True)
            Next
        Next
    End Sub
End Class
